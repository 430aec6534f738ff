-- Stand-in for SQL Server's AdventureWorks database: the schema and a small seed for MariaDB,
-- loaded afresh by stubs/start.sh. SQL Server's schema Production is a MariaDB database; the
-- login's catalog AdventureWorks holds only SCOPE_IDENTITY(). Types follow AdventureWorksDataSet:
-- bit as BOOLEAN, money as DECIMAL(19,4), datetime as DATETIME(6), uniqueidentifier as UUID.
-- No foreign keys: InnoDB would index them, and a query could then return rows in that index's
-- order instead of the key order in which SQL Server's clustered tables give them.
DROP DATABASE IF EXISTS Production;
DROP DATABASE IF EXISTS AdventureWorks;
CREATE DATABASE Production CHARACTER SET utf8mb4;
CREATE DATABASE AdventureWorks CHARACTER SET utf8mb4;
CREATE USER IF NOT EXISTS 'testAW'@'localhost' IDENTIFIED BY 'testAW';
GRANT ALL ON Production.* TO 'testAW'@'localhost';
GRANT ALL ON AdventureWorks.* TO 'testAW'@'localhost';

CREATE FUNCTION AdventureWorks.SCOPE_IDENTITY() RETURNS BIGINT NOT DETERMINISTIC RETURN LAST_INSERT_ID();

CREATE TABLE Production.ProductCategory (
  ProductCategoryID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Name NVARCHAR(50) NOT NULL,
  rowguid UUID NOT NULL,
  ModifiedDate DATETIME(6) NOT NULL
);

CREATE TABLE Production.ProductSubcategory (
  ProductSubcategoryID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  ProductCategoryID INT NOT NULL,
  Name NVARCHAR(50) NOT NULL,
  rowguid UUID NOT NULL,
  ModifiedDate DATETIME(6) NOT NULL
);

CREATE TABLE Production.Product (
  ProductID INT NOT NULL AUTO_INCREMENT PRIMARY KEY,
  Name NVARCHAR(50) NOT NULL,
  ProductNumber NVARCHAR(25) NOT NULL,
  MakeFlag BOOLEAN NOT NULL,
  FinishedGoodsFlag BOOLEAN NOT NULL,
  Color NVARCHAR(15) NULL,
  SafetyStockLevel SMALLINT NOT NULL,
  ReorderPoint SMALLINT NOT NULL,
  StandardCost DECIMAL(19,4) NOT NULL,
  ListPrice DECIMAL(19,4) NOT NULL,
  Size NVARCHAR(5) NULL,
  SizeUnitMeasureCode NCHAR(3) NULL,
  WeightUnitMeasureCode NCHAR(3) NULL,
  Weight DECIMAL(8,2) NULL,
  DaysToManufacture INT NOT NULL,
  ProductLine NCHAR(2) NULL,
  Class NCHAR(2) NULL,
  Style NCHAR(2) NULL,
  ProductSubcategoryID INT NULL,
  ProductModelID INT NULL,
  SellStartDate DATETIME(6) NOT NULL,
  SellEndDate DATETIME(6) NULL,
  DiscontinuedDate DATETIME(6) NULL,
  rowguid UUID NOT NULL,
  ModifiedDate DATETIME(6) NOT NULL
);

INSERT INTO Production.ProductCategory (Name, rowguid, ModifiedDate) VALUES
  ('Bikes', 'cfbda25c-df71-47a7-b81b-64ee161aa37c', '2008-04-30 00:00:00'),
  ('Components', 'c657828d-d808-4aba-91a3-af2ce02300e9', '2008-04-30 00:00:00');

INSERT INTO Production.ProductSubcategory (ProductCategoryID, Name, rowguid, ModifiedDate) VALUES
  (1, 'Mountain Bikes', '2d364ade-264a-433c-b092-4fcbf3804e01', '2008-04-30 00:00:00'),
  (1, 'Road Bikes', '000310c0-bcc8-42c4-b0c3-45ae611af06b', '2008-04-30 00:00:00'),
  (2, 'Handlebars', '3ef2c725-7135-4c85-9ae6-ae9a3bdd9283', '2008-04-30 00:00:00');

INSERT INTO Production.Product (Name, ProductNumber, MakeFlag, FinishedGoodsFlag, Color,
  SafetyStockLevel, ReorderPoint, StandardCost, ListPrice, Size, SizeUnitMeasureCode,
  WeightUnitMeasureCode, Weight, DaysToManufacture, ProductLine, Class, Style,
  ProductSubcategoryID, ProductModelID, SellStartDate, SellEndDate, DiscontinuedDate, rowguid,
  ModifiedDate) VALUES
  ('Adjustable Race', 'AR-5381', 0, 0, NULL, 1000, 750, 0, 0, NULL, NULL, NULL, NULL, 0, NULL,
   NULL, NULL, NULL, NULL, '2008-04-30 00:00:00', NULL, NULL, '694215b7-08f7-4c0d-acb1-d734ba44c0c8',
   '2014-02-08 10:01:36'),
  ('Mountain-100 Silver, 38', 'BK-M82S-38', 1, 1, 'Silver', 100, 75, 1912.1544, 3399.99, '38',
   'CM', 'LB', 20.35, 4, 'M', 'H', 'U', 1, 19, '2011-05-31 00:00:00', '2012-05-29 00:00:00', NULL,
   'b49e5b25-f4e1-4b13-9b3f-5e4d8b8a2f01', '2014-02-08 10:01:36'),
  ('Road-150 Red, 62', 'BK-R93R-62', 1, 1, 'Red', 100, 75, 2171.2942, 3578.27, '62', 'CM', 'LB',
   15.00, 4, 'R', 'H', 'U', 2, 25, '2011-05-31 00:00:00', NULL, NULL,
   '43dd68d6-14a4-461f-9069-55309d90ea7e', '2014-02-08 10:01:36'),
  ('HL Road Handlebars', 'HB-R956', 1, 1, NULL, 500, 375, 53.3999, 120.27, NULL, NULL, NULL, NULL,
   1, 'R', 'H', NULL, 3, 75, '2013-05-30 00:00:00', NULL, NULL,
   '3ce3a1a7-2a2e-4d23-9a4e-1c3d1b5e8f02', '2014-02-08 10:01:36'),
  ('Mountain-200 Black, 42', 'BK-M68B-42', 1, 1, 'Black', 100, 75, 1251.9813, 2294.99, '42', 'CM',
   'LB', 23.77, 4, 'M', 'H', 'U', 1, 20, '2012-05-30 00:00:00', NULL, '2013-05-29 00:00:00',
   '6ec47ec9-c041-4dda-b686-2125d539c5b6', '2014-02-08 10:01:36');

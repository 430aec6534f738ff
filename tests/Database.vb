' Test helper shared by both test projects: loads the seed afresh through stubs/start.sh (which
' also starts the SQL Server stand-in if it is not running) and reads the database through it.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

Public Module Database

    Public Const ConnectionString As String = "Data Source=localhost;Initial Catalog=AdventureWorks;User ID=testAW;Password=testAW"

    Public Sub Reseed()
        Dim folder As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.File.Exists(IO.Path.Combine(folder, "stubs", "start.sh"))
            folder = IO.Path.GetDirectoryName(folder.TrimEnd(IO.Path.DirectorySeparatorChar))
        Loop
        Using start As Process = Process.Start(New ProcessStartInfo("bash", """" & IO.Path.Combine(folder, "stubs", "start.sh") & """") With {.UseShellExecute = False})
            start.WaitForExit()
            If start.ExitCode <> 0 Then Throw New InvalidOperationException("stubs/start.sh failed")
        End Using
    End Sub

    ' The first value of a query whose values are passed as @p0, @p1 ...
    Public Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using connection As New SqlClient.SqlConnection(ConnectionString), command As New SqlClient.SqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            Return command.ExecuteScalar()
        End Using
    End Function
End Module

' The tests' own way to the database that App.config names, apart from the code under test.
' 002_projektAccess1's tests compile this file through a link.
Module Db

    Private Function Open() As DbConnection
        Dim setting = ConfigurationManager.ConnectionStrings("ShkollaConnectionString")
        Dim connection = DbProviderFactories.GetFactory(setting.ProviderName).CreateConnection()
        connection.ConnectionString = setting.ConnectionString
        connection.Open()
        Return connection
    End Function

    ' Runs sql, with values as the parameters @p0, @p1, ...
    Sub Execute(sql As String, ParamArray values() As Object)
        Using connection = Open(), command = connection.CreateCommand()
            command.CommandText = sql
            For i = 0 To values.Length - 1
                Dim parameter = command.CreateParameter()
                parameter.ParameterName = "@p" & i
                parameter.Value = values(i)
                command.Parameters.Add(parameter)
            Next
            command.ExecuteNonQuery()
        End Using
    End Sub

    ' Makes the table from the schema file where it is missing, and stores two students in it.
    Sub Reset()
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql")))
        Execute("DELETE FROM nxenesit")
        Execute("INSERT INTO nxenesit VALUES (@p0, @p1, @p2, @p3)", 1, "Arta", 8.5, #3/1/2008#)
        Execute("INSERT INTO nxenesit VALUES (@p0, @p1, @p2, @p3)", 2, "Blerim", 9.25, #11/20/2007#)
    End Sub

    ' The rows stored now, by Kodi.
    Function Stored() As DataRow()
        Using connection = Open(), command = connection.CreateCommand()
            command.CommandText = "SELECT * FROM nxenesit ORDER BY Kodi"
            Dim table As New DataTable()
            table.Load(command.ExecuteReader())
            Return table.Select()
        End Using
    End Function
End Module

Imports System.Configuration
Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Starts the built programs as a user does and reads their databases back.</summary>
Module Programs
    ''' <summary>Runs project/bin/Configuration/net48/exe under Mono and returns its output.</summary>
    Function Run(project As String, exe As String, Optional input As String = "") As String
        ' BaseDirectory ends with a separator. Trimming it lets GetDirectoryName return the real
        ' parent instead of the same folder.
        Dim root = AppDomain.CurrentDomain.BaseDirectory.TrimEnd(Path.DirectorySeparatorChar)
        ' The parent of the test output folder is taken as the build configuration. For example,
        ' .../bin/Debug/net48 gives Debug.
        Dim configuration = Path.GetFileName(Path.GetDirectoryName(root))
        ' Walks up from the test output until it reaches the folder that holds the solution, which
        ' is where the project paths are relative to.
        While Not File.Exists(Path.Combine(root, "Recipes.sln"))
            root = Path.GetDirectoryName(root)
        End While
        ' The path is quoted so that spaces in it reach mono as a single argument.
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(root, project, "bin", configuration, "net48", exe) & """") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using program = Process.Start(start)
            program.StandardInput.Write(input)
            ' Closing standard input gives the program end of input after the supplied text, so
            ' later reads return immediately.
            program.StandardInput.Close()
            ' Standard error is read asynchronously while standard output is read to its end, so
            ' neither pipe can fill up and stall the program.
            Dim errors = program.StandardError.ReadToEndAsync()
            Dim output = program.StandardOutput.ReadToEnd()
            program.WaitForExit()
            ' The failure message includes both streams, so a failing run shows what the program
            ' printed.
            Assert.True(program.ExitCode = 0, exe & " failed: " & output & errors.Result)
            Return output
        End Using
    End Function

    ''' <summary>Each row of a query, its columns joined by "|".</summary>
    Function Rows(database As String, sql As String) As List(Of String)
        Dim result As New List(Of String)
        ' Takes the server settings from the MariaDB connection string and replaces only the
        ' database name, so one entry serves every program.
        Dim builder As New MySqlConnectionStringBuilder(ConfigurationManager.ConnectionStrings("MariaDB").ConnectionString) With {.Database = database}
        Using connection As New MySqlConnection(builder.ConnectionString), command As New MySqlCommand(sql, connection)
            connection.Open()
            Using reader = command.ExecuteReader()
                While reader.Read()
                    ' VB array bounds are upper indexes, so this array holds FieldCount values.
                    Dim columns(reader.FieldCount - 1) As Object
                    reader.GetValues(columns)
                    ' String.Join writes a null or DBNull column as an empty field.
                    result.Add(String.Join("|", columns))
                End While
            End Using
        End Using
        Return result
    End Function
End Module

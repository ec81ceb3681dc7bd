''' <summary>
''' What the tests share: the program's default forms, the stand-in world database loaded anew by
''' stubs/start-world.sh, and reads of that database.
''' </summary>
Module World
    Const Connection As String = "server=127.0.0.1;Port=3306;user id=root;SslMode=none;database=world"

    ReadOnly Property Forms As Trinity_Full_SET_Maker.My.MyProject.MyForms
        Get
            Return Trinity_Full_SET_Maker.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' Closes the forms and drops unsaved settings, so each test starts as the program does, then
    ''' starts the database if it is down and loads world.sql into it again.
    ''' </summary>
    Sub Reset()
        Forms.Form1 = Nothing
        Forms.Form2 = Nothing
        Forms.Form3 = Nothing
        Forms.Form4 = Nothing
        Forms.Form5 = Nothing
        Forms.Form6 = Nothing
        Trinity_Full_SET_Maker.My.MySettings.Default.Reload()
        Dim dir = AppDomain.CurrentDomain.BaseDirectory
        Do Until IO.File.Exists(IO.Path.Combine(dir, "stubs", "start-world.sh"))
            dir = IO.Path.GetDirectoryName(dir.TrimEnd("/"c))
        Loop
        Dim start = Diagnostics.Process.Start("sh", IO.Path.Combine(dir, "stubs", "start-world.sh"))
        start.WaitForExit()
        Assert.Equal(0, start.ExitCode)
    End Sub

    ''' <summary>Reset, then Form3's Create Tables And Insert Base Items, as a user starts.</summary>
    Sub ResetWithTables()
        Reset()
        Forms.Form3.Show()
        Forms.Form3.Button4.PerformClick()
        Forms.Form3.Hide()
    End Sub

    Sub Execute(sql As String)
        Using conn As New MySqlConnection(Connection)
            conn.Open()
            Call New MySqlCommand(sql, conn).ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The rows as text: fields joined by ",", rows by ";".</summary>
    Function Dump(sql As String) As String
        Dim table As New DataTable
        Using adapter As New MySqlDataAdapter(sql, Connection)
            adapter.Fill(table)
        End Using
        Return String.Join(";", table.Rows.Cast(Of DataRow).Select(Function(row) String.Join(",", row.ItemArray)))
    End Function

    ''' <summary>One column of a grid as text, rows joined by ",".</summary>
    Function Column(grid As DataGridView, name As String) As String
        Return String.Join(",", grid.Rows.Cast(Of DataGridViewRow).Select(Function(row) row.Cells(name).Value))
    End Function
End Module

' A form that searches a MySQL item table, shows the matching rows in a grid, and copies them into
' a work table. The checkboxes switch the optional filter inputs on and off. Button1 builds a
' SELECT from those filters, while Button3 takes SQL typed by the user. Either one stores its
' query in searchQuery and fills the grid. Button2 reuses that stored query to empty the work
' table, refill it, and then overwrite every row's description. Connection settings are read from
' Form2's controls on each click, and table names come from Form3's controls.
Imports MySql.Data.MySqlClient

Public Class Form6

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        ' The box's enabled state follows the same checkbox that Button1_Click checks before
        ' adding the item level filter.
        If CheckBox2.Checked = True Then searchitemlevel.Enabled = True Else searchitemlevel.Enabled = False
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then searchdescription.Enabled = True Else searchdescription.Enabled = False
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            searchentrystart.Enabled = True
            searchentryend.Enabled = True
        Else
            searchentrystart.Enabled = False
            searchentryend.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' This holds the last query run by Button1 or Button3. Button2 embeds it in its REPLACE INTO,
    ''' so a search has to run before the copy.
    ''' </summary>
    Private searchQuery As String
    Private conn As MySqlConnection
    ''' <summary>
    ''' The command and reader fields are reused by each statement in Button2_Click.
    ''' </summary>
    Dim command As MySqlCommand
    Dim reader As MySqlDataReader


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim da As New MySqlDataAdapter
        Dim dt As DataTable
        ' The string is rebuilt from Form2's text boxes on every click, so edits there apply to
        ' the next search.
        Dim ConnectionString As String = "server=" & Form2.hostname.Text & ";Port=" & Form2.portid.Text & "; user id=" & Form2.hostuser.Text & "; password=" & Form2.ascentpass.Text & ";SslMode = Preferred; database=" & Form2.databasename.Text & ""
        Dim MyConnexion As New MySqlConnection(ConnectionString)

        ' The name filter is always included. Empty text gives like '%%', which matches every
        ' non-null name.
        Dim thissearchname = " name like '%" & MySqlHelper.EscapeString(searchname.Text) & "%'"

        Dim thissearchitemlevel As String
        ' For example, with name "axe" and item level 10 checked, the clauses so far read " name
        ' like '%axe%'And itemlevel = '10'".
        If CheckBox2.Checked = True Then thissearchitemlevel = "And itemlevel = '" & MySqlHelper.EscapeString(searchitemlevel.Text) & "'" Else thissearchitemlevel = ""
        Dim thissearchdescription As String
        If CheckBox3.Checked = True Then thissearchdescription = "And description like '%" & MySqlHelper.EscapeString(searchdescription.Text) & "%'" Else thissearchdescription = ""
        Dim thissearchentry As String
        ' BETWEEN includes both ends, and both bounds are sent as quoted literals.
        If CheckBox4.Checked = True Then thissearchentry = "And entry BETWEEN '" & MySqlHelper.EscapeString(searchentrystart.Text) & "' AND '" & MySqlHelper.EscapeString(searchentryend.Text) & "'" Else thissearchentry = ""

        ' The table name comes unchanged from Form3's text box, and the query is kept for Button2.
        searchQuery = "SELECT * FROM " & Form3.item_templateofficial.Text & " where " & thissearchname & thissearchitemlevel & thissearchdescription & thissearchentry & ";"
        da = New MySqlDataAdapter(searchQuery, MyConnexion)
        dt = New DataTable

        Try
            ' The adapter opens and closes the connection itself, because it is passed closed.
            da.Fill(dt)
            FillProgressBar()
            DataGridView1.DataSource = dt
            ' The apply button is enabled only while the last search has filled the grid without error.
            Button2.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Button2.Enabled = False
        End Try

        ' The columns are resized whether or not the fill succeeded.
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        DataGridView1.AutoResizeColumns()
    End Sub

    ''' <summary>
    ''' Only the entry range boxes are synced with their checkbox when the form loads.
    ''' </summary>
    Private Sub Form6_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If CheckBox4.Checked = True Then
            searchentrystart.Enabled = True
            searchentryend.Enabled = True
        Else
            searchentrystart.Enabled = False
            searchentryend.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' The bar steps from 0 to 100, with an empty 500000-pass loop between steps. This runs on the
    ''' UI thread, so the form waits until the bar reaches 100.
    ''' </summary>
    Private Sub FillProgressBar()
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Enabled = True
        For i As Integer = 0 To 100
            Dim counter As Long
            For counter = 1 To 500000
            Next
            ProgressBar1.Value = i
        Next
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click

        ' The statement removes every row from the work table named in Form3.
        Dim myDeletequery = "DELETE FROM " & Form3.WorkTableName.Text & ";"
        FillProgressBar()

        conn = New MySqlConnection
        Dim ConnectionString As String = "server=" & Form2.hostname.Text & ";Port=" & Form2.portid.Text & "; user id=" & Form2.hostuser.Text & "; password=" & Form2.ascentpass.Text & ";SslMode = Preferred; database=" & Form2.databasename.Text & ""
        conn.ConnectionString = ConnectionString
        Try
            conn.Open()
            Dim mysqlcomm As MySqlCommand = New MySqlCommand(myDeletequery, conn)
            mysqlcomm.ExecuteReader()
            conn.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            conn.Close()
            ' A failure jumps to StoppingPoint, which skips the insert and the update.
            GoTo StoppingPoint
        End Try

        ' The condition is tested after one pass. Value cannot exceed Maximum (100), so the loop
        ' ends after that pass.
        Do
            'Wait
        Loop While ProgressBar1.Value > 100

        ' The stored SELECT * feeds REPLACE INTO, so its columns have to line up with the work
        ' table. Rows with a matching unique key are replaced.
        Dim myInsertquery2 = "REPLACE INTO " & Form3.WorkTableName.Text & " " & searchQuery & ";"
        ' For Each over a String yields each character as a one-character string. So sq.Count() is
        ' 1, and Maximum and Value are both set to 1 for each character.
        For Each sq As String In myInsertquery2
            ProgressBar1.Maximum = sq.Count()
            For i = 0 To sq.Count() - 1
                ProgressBar1.Value = i + 1
            Next
        Next

        Try
            conn.Open()
            command = New MySqlCommand(myInsertquery2, conn)
            reader = command.ExecuteReader()
            conn.Close()
        Catch myerror As Exception
            MsgBox(myerror.Message)
            conn.Close()
            GoTo StoppingPoint
        End Try


        ' This sets every row's description in the work table to the same fixed literal.
        Dim fastupdate = "UPDATE " & Form3.WorkTableName.Text & " SET description = 'A1Z9';"
        For Each sq As String In fastupdate
            ProgressBar1.Maximum = sq.Count()
            For i = 0 To sq.Count() - 1
                ProgressBar1.Value = i + 1
            Next
        Next
        Try
            conn.Open()
            command = New MySqlCommand(fastupdate, conn)
            reader = command.ExecuteReader()
            conn.Close()
            ' Form1's Button3 is enabled only after the update succeeds.
            Form1.Button3.Enabled = True
        Catch myerror As Exception
            MsgBox(myerror.Message)
            conn.Close()
        End Try

StoppingPoint:
        ' This is reached after success and after either failure jump. A failed update falls
        ' through to it as well.
        Form1.OldMainSetName.Text = searchname.Text
    End Sub

    ''' <summary>
    ''' The SQL from ownsqlselect runs as typed and becomes searchQuery, so Button2 copies this
    ''' result set.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Dim da As New MySqlDataAdapter
        Dim dt As DataTable
        Dim ConnectionString As String = "server=" & Form2.hostname.Text & ";Port=" & Form2.portid.Text & "; user id=" & Form2.hostuser.Text & "; password=" & Form2.ascentpass.Text & ";SslMode = Preferred; database=" & Form2.databasename.Text & ""
        Dim MyConnexion As New MySqlConnection(ConnectionString)


        searchQuery = ownsqlselect.Text
        da = New MySqlDataAdapter(searchQuery, MyConnexion)
        dt = New DataTable

        Try
            da.Fill(dt)
            FillProgressBar()
            DataGridView1.DataSource = dt
            Button2.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Button2.Enabled = False
        End Try

        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        DataGridView1.AutoResizeColumns()
    End Sub
End Class

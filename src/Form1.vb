Imports MySql.Data.MySqlClient

Public Class Form1
    ''' <summary>
    ''' Every step of Button3_Click reuses this one connection. Each step opens it and closes it
    ''' around a single statement, and the catch blocks jump to StoppingPoint, which closes it
    ''' again.
    ''' </summary>
    Private conn As MySqlConnection
    Private command As MySqlCommand
    Private reader As MySqlDataReader

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form2.Show()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form3.Show()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Form6.Show()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Form4.Show()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Form5.Show()
    End Sub

    ''' <summary>
    ''' Makes the items Form6 left in the work table into a new set: they move to entries past the
    ''' highest in the item table, take the new name, levels and description, are copied into the
    ''' item table, and a Type 1 log row keeps the statement that removes them again.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' The connection string is rebuilt on every click from Form2's text boxes, so the values
        ' typed or saved there apply at once.
        conn = New MySqlConnection
        Dim ConnectionString As String = "server=" & Form2.hostname.Text & ";Port=" & Form2.portid.Text & "; user id=" & Form2.hostuser.Text & "; password=" & Form2.ascentpass.Text & ";SslMode = Preferred; database=" & Form2.databasename.Text & ""
        conn.ConnectionString = ConnectionString
        Dim offset As Long

        Try
            conn.Open()
            ' MAX(entry)+1 is the first entry above every existing item. It is kept as text in
            ' MinEntrytest, and the later steps read it back from there as a number.
            command = New MySqlCommand("SELECT MAX(entry)+1 FROM " & Form3.item_templateofficial.Text & ";", conn)
            MinEntrytest.Text = command.ExecuteScalar()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            ' Each failure skips every later step, so no row is ever copied or logged after an
            ' earlier statement failed.
            GoTo StoppingPoint
        End Try

        ' The offset moves the lowest chosen entry to MinEntrytest; the others keep their spacing.
        Try
            conn.Open()
            command = New MySqlCommand("SELECT MIN(entry), MAX(entry) FROM " & Form3.WorkTableName.Text & ";", conn)
            reader = command.ExecuteReader()
            reader.Read()
            ' If the item table's highest entry is 200 and the work table holds 100 to 105,
            ' MinEntrytest is 201 and the offset is 201 - 100 = 101, so EndEntryForForm becomes
            ' 105 + 101 = 206.
            offset = MinEntrytest.Text - reader.GetInt64(0)
            EndEntryForForm.Text = reader.GetInt64(1) + offset
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            GoTo StoppingPoint
        End Try

        ' The new description replaces the 'A1Z9' mark that Form6 gave every row.
        Try
            conn.Open()
            ' There is no WHERE clause, so every row left in the work table is shifted and
            ' relabelled. REPLACE swaps only the old set name inside each name, so "Valor Helm"
            ' becomes "Glory Helm", and all rows get the same levels and description.
            command = New MySqlCommand("UPDATE " & Form3.WorkTableName.Text & " SET entry = entry + @offset, name = REPLACE(name, @oldname, @newname), ItemLevel = @itemlevel, RequiredLevel = @requiredlevel, description = @description;", conn)
            command.Parameters.AddWithValue("@offset", offset)
            command.Parameters.AddWithValue("@oldname", OldMainSetName.Text)
            command.Parameters.AddWithValue("@newname", NewMainSetName.Text)
            command.Parameters.AddWithValue("@itemlevel", ITEMLEVEL.Text)
            command.Parameters.AddWithValue("@requiredlevel", RequiredLevelForItems.Text)
            command.Parameters.AddWithValue("@description", NewSetDescription.Text)
            command.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            GoTo StoppingPoint
        End Try

        ' Form3 made the work table with the item table's columns, so the rows copy across whole.
        Try
            conn.Open()
            ' The shift has already moved the rows above the highest existing entry, so their keys
            ' cannot clash with rows already in the item table.
            command = New MySqlCommand("INSERT INTO " & Form3.item_templateofficial.Text & " SELECT * FROM " & Form3.WorkTableName.Text & ";", conn)
            command.ExecuteNonQuery()
            conn.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
            GoTo StoppingPoint
        End Try

        ' The removal statement is kept as text and covers exactly the range just inserted, for
        ' example BETWEEN '201' AND '206'.
        Dim sqlToRemove As String = "DELETE FROM " + Form3.item_templateofficial.Text + " WHERE entry BETWEEN '" + MySqlHelper.EscapeString(MinEntrytest.Text) + "' AND '" + MySqlHelper.EscapeString(EndEntryForForm.Text) + "';"
        Try
            conn.Open()
            ' Type 1 marks an item-set row in the log. The vendor steps write their own types, 2
            ' and 3, into the same table.
            command = New MySqlCommand("INSERT INTO " + Form3.LoggingTable.Text + " (Type, ItemStartID, ItemEndID, ItemsName, ItemsLevel, ItemsDescription, SqlToRemove, DateCreated, Comment) VALUES ('1', @itemstartid, @itemendid, @itemsname, @itemslevel, @itemsdescription, @sqltoremove, @datecreated, @comment);", conn)
            command.Parameters.AddWithValue("@itemstartid", MinEntrytest.Text)
            command.Parameters.AddWithValue("@itemendid", EndEntryForForm.Text)
            command.Parameters.AddWithValue("@itemsname", NewMainSetName.Text)
            command.Parameters.AddWithValue("@itemslevel", ITEMLEVEL.Text)
            command.Parameters.AddWithValue("@itemsdescription", NewSetDescription.Text)
            command.Parameters.AddWithValue("@sqltoremove", sqlToRemove)
            ' The timestamp is formatted as a MySQL datetime literal for the DateCreated column.
            command.Parameters.AddWithValue("@datecreated", DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"))
            command.Parameters.AddWithValue("@comment", " Made from SET : " & OldMainSetName.Text)
            command.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

' This label is reached both after the last step and from every failed step, so the connection is
' closed on every path.
StoppingPoint:
        conn.Close()
    End Sub
End Class

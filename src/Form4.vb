' Creates four related vendor creatures in a MySQL database and stocks them with items, storing
' for each step a DELETE statement that would undo it. On load, the form copies level and
' item-range defaults from Form1. It then proposes four consecutive creature_template entry ids
' above the current highest one. BuildVendors_Click clears npc_vendor rows for those four ids,
' inserts the four creature rows and logs them. Button1_Click copies item entries into npc_vendor
' for the same four ids, splitting them by InventoryType, and logs that. Table names come from
' Form3's text boxes and connection settings from Form2's; the first failing step shows a message
' and skips the rest of its handler.
Imports MySql.Data.MySqlClient

Public Class Form4
    ''' <summary>
    ''' Shared by all three handlers. Each handler assigns a new MySqlConnection built from Form2's
    ''' fields before using it; BuildVendors_Click does this only after its delete stage.
    ''' </summary>
    Private conn As MySqlConnection
    ''' <summary>
    ''' Reused for the insert statements in both click handlers, which replace it with a new command
    ''' at each step.
    ''' </summary>
    Private command As MySqlCommand
    ''' <summary>
    ''' Receives the reader returned by each insert that the click handlers run through
    ''' ExecuteReader.
    ''' </summary>
    Private reader As MySqlDataReader

    Private Sub Form4_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Loads defaults and proposes the four entry ids; it must run before either click handler,
    ''' since both read the boxes it fills.
    ''' </summary>
    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        conn = New MySqlConnection
        ' Built from Form2's host, port, user, password and database fields with SSL preferred.
        ' Each click handler rebuilds the same string, so edits made on Form2 after load take
        ' effect on the next click.
        conn.ConnectionString = "server=" & Form2.hostname.Text & ";Port=" & Form2.portid.Text & "; user id=" & Form2.hostuser.Text & "; password=" & Form2.ascentpass.Text & ";SslMode = Preferred; database=" & Form2.databasename.Text & ""

        ' Button1_Click uses fullsetstart and fullsetend as the inclusive BETWEEN bounds of the
        ' item range, and itemlevelreq as the exact item level when rndilvl is unchecked.
        fullsetstart.Text = Form1.MinEntrytest.Text
        fullsetend.Text = Form1.EndEntryForForm.Text
        itemlevelreq.Text = Form1.ITEMLEVEL.Text
        ' Both level boxes start from the same Form1 value, so the creatures get one fixed level
        ' unless the user edits either box.
        MinLevelCreature.Text = Form1.RequiredLevelForItems.Text
        MaxLevelCreature.Text = Form1.RequiredLevelForItems.Text

        ' The four queries return the current highest entry plus 1 to 4, giving four consecutive
        ' ids above every existing row. For a highest entry of 500000, the boxes get 500001,
        ' 500002, 500003 and 500004. The ids are read only here, at load time.
        Dim sqlToExecute = "SELECT MAX(entry)+1 FROM " + Form3.Creature_template.Text + ";"
        Dim sqlToExecute2 = "SELECT MAX(entry)+2 FROM " + Form3.Creature_template.Text + ";"
        Dim sqlToExecute3 = "SELECT MAX(entry)+3 FROM " + Form3.Creature_template.Text + ";"
        Dim sqlToExecute4 = "SELECT MAX(entry)+4 FROM " + Form3.Creature_template.Text + ";"
        Try
            ' Each of the four queries opens and closes conn around itself.
            conn.Open()
            Dim myCommand As New MySqlCommand(sqlToExecute, conn)
            Dim MyReader As MySqlDataReader
            MyReader = myCommand.ExecuteReader()
            Do While (MyReader.Read())
                ' Without an alias, MySQL names the result column after the expression text, which
                ' is why the reader is indexed by the string MAX(entry)+1. Changing the SELECT
                ' expression means changing this key as well.
                entryset.Text = MyReader("MAX(entry)+1")
            Loop
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            ' A failure jumps past the remaining queries, leaving their boxes unchanged, and ends
            ' at CloseConnection.
            GoTo CloseConnection
        End Try
        conn.Close()
        Try
            conn.Open()
            Dim myCommand2 As New MySqlCommand(sqlToExecute2, conn)
            Dim MyReader2 As MySqlDataReader
            MyReader2 = myCommand2.ExecuteReader()
            Do While (MyReader2.Read())
                entryoffset.Text = MyReader2("MAX(entry)+2")
            Loop
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            GoTo CloseConnection
        End Try
        conn.Close()
        Try
            conn.Open()
            Dim myCommand3 As New MySqlCommand(sqlToExecute3, conn)
            Dim MyReader3 As MySqlDataReader
            MyReader3 = myCommand3.ExecuteReader()
            Do While (MyReader3.Read())
                entryweapons.Text = MyReader3("MAX(entry)+3")
            Loop
        Catch ex As Exception
            MessageBox.Show(ex.Message)
            GoTo CloseConnection
        End Try
        conn.Close()
        Try
            conn.Open()
            Dim myCommand4 As New MySqlCommand(sqlToExecute4, conn)
            Dim MyReader4 As MySqlDataReader
            MyReader4 = myCommand4.ExecuteReader()
            Do While (MyReader4.Read())
                entryaccessories.Text = MyReader4("MAX(entry)+4")
            Loop
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
' Shared exit: the last query falls through to it, and the earlier queries reach it by GoTo on
' error.
CloseConnection:
        conn.Close()
    End Sub

    ''' <summary>
    ''' Runs three stages in this order: remove npc_vendor rows already held by the four ids, insert
    ''' the four creature_template rows, then write one log row per creature. Each statement commits
    ''' on its own. A failure shows a message, skips every later statement including the log rows,
    ''' and leaves earlier changes in place.
    ''' </summary>
    Private Sub BuildVendors_Click(sender As Object, e As EventArgs) Handles BuildVendors.Click
        ' The four DELETE texts are identical; only the @entry value differs, and it is taken from
        ' entries at the same position.
        Dim sql = "DELETE FROM " + Form3.npc_vendor.Text + " WHERE entry = @entry;"
        Dim sql1 = "DELETE FROM " + Form3.npc_vendor.Text + " WHERE entry = @entry;"
        Dim sql2 = "DELETE FROM " + Form3.npc_vendor.Text + " WHERE entry = @entry;"
        Dim sql3 = "DELETE FROM " + Form3.npc_vendor.Text + " WHERE entry = @entry;"
        Dim cmds() As String = {sql, sql1, sql2, sql3}
        ' This order must match cmds: set, offset, weapons, accessories.
        Dim entries() As String = {entryset.Text, entryoffset.Text, entryweapons.Text, entryaccessories.Text}
        Dim index As Integer = 0

        ' This stage uses its own connection in a Using block, so one open connection serves all
        ' four deletes. The connection is disposed when the block ends or a GoTo leaves it.
        Using con As New MySqlConnection("server=" & Form2.hostname.Text & ";Port=" & Form2.portid.Text & "; user id=" & Form2.hostuser.Text & "; password=" & Form2.ascentpass.Text & ";SslMode = Preferred; database=" & Form2.databasename.Text & "")
            Using cmd As New MySqlCommand() With {.CommandType = CommandType.Text, .Connection = con}
                Try
                    con.Open()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                    ' If the connection cannot open, every later stage is skipped, so no creature
                    ' rows or log rows are written.
                    GoTo ExitFor
                End Try
                For Each sq As String In cmds
                    ' Here sq is the whole DELETE text, so the bar's maximum is its character
                    ' count, and the inner loop steps Value up to that count at once.
                    ProgressBar1.Maximum = (sq.Count())
                    For i = 0 To sq.Count() - 1
                        ProgressBar1.Value = (i + 1)
                    Next
                    Try
                        cmd.CommandText = sq
                        ' The same MySqlCommand serves all four deletes, so the collection is
                        ' cleared first; otherwise each pass would add another @entry.
                        cmd.Parameters.Clear()
                        cmd.Parameters.AddWithValue("@entry", entries(index))
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message)
                        GoTo ExitFor
                    End Try
                    ' index advances only after a successful delete, which keeps it aligned with
                    ' cmds.
                    index += 1
                Next
            End Using
        End Using
        ' At this point conn is still the connection from Form4_Load. It is closed and replaced
        ' with a fresh one for the insert stage.
        conn.Close()
        conn = New MySqlConnection
        conn.ConnectionString = "server=" & Form2.hostname.Text & ";Port=" & Form2.portid.Text & "; user id=" & Form2.hostuser.Text & "; password=" & Form2.ascentpass.Text & ";SslMode = Preferred; database=" & Form2.databasename.Text & ""

        ' faction and npcflag are fixed literals for all four creatures. entry, model, name and
        ' scale come from each vendor's own boxes, while subname and both levels are shared by all
        ' four.
        Dim sql4 As String = "INSERT INTO " + Form3.Creature_template.Text + " (entry, modelid1, name, subname, minlevel, maxlevel, faction, npcflag, scale) VALUES (@entry, @modelid1, @name, @subname, @minlevel, @maxlevel, '35', '4225',  @scale);"
        Dim sql5 As String = "INSERT INTO " + Form3.Creature_template.Text + " (entry, modelid1, name, subname, minlevel, maxlevel, faction, npcflag, scale) VALUES (@entry, @modelid1, @name, @subname, @minlevel, @maxlevel, '35', '4225',  @scale);"
        Dim sql6 As String = "INSERT INTO " + Form3.Creature_template.Text + " (entry, modelid1, name, subname, minlevel, maxlevel, faction, npcflag, scale) VALUES (@entry, @modelid1, @name, @subname, @minlevel, @maxlevel, '35', '4225',  @scale);"
        Dim sql7 As String = "INSERT INTO " + Form3.Creature_template.Text + " (entry, modelid1, name, subname, minlevel, maxlevel, faction, npcflag, scale) VALUES (@entry, @modelid1, @name, @subname, @minlevel, @maxlevel, '35', '4225',  @scale);"


        For Each sq As String In sql4
            ProgressBar1.Maximum = (sq.Count())
            For i = 0 To sq.Count() - 1
                ProgressBar1.Value = (i + 1)
            Next
        Next
        Try
            conn.Open()
            ' The four inserts differ only in which entry, model, name and scale boxes they bind.
            ' Each one opens conn, runs, and closes it before the next.
            command = New MySqlCommand(sql4, conn)
            command.Parameters.AddWithValue("@entry", entryset.Text)
            command.Parameters.AddWithValue("@modelid1", MorphSet.Text)
            command.Parameters.AddWithValue("@name", nameset.Text)
            command.Parameters.AddWithValue("@subname", Subnameall.Text)
            command.Parameters.AddWithValue("@minlevel", MinLevelCreature.Text)
            command.Parameters.AddWithValue("@maxlevel", MaxLevelCreature.Text)
            command.Parameters.AddWithValue("@scale", ScaleSet.Text)
            reader = command.ExecuteReader
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A failed insert jumps to ExitFor, so later vendors get no creature row and none of
            ' the four log rows is written.
            GoTo ExitFor
        End Try
        conn.Close()

        For Each sq As String In sql5
            ProgressBar1.Maximum = (sq.Count())
            For i = 0 To sq.Count() - 1
                ProgressBar1.Value = (i + 1)
            Next
        Next
        Try
            conn.Open()
            command = New MySqlCommand(sql5, conn)
            command.Parameters.AddWithValue("@entry", entryoffset.Text)
            command.Parameters.AddWithValue("@modelid1", MorphOffSet.Text)
            command.Parameters.AddWithValue("@name", nameoffset.Text)
            command.Parameters.AddWithValue("@subname", Subnameall.Text)
            command.Parameters.AddWithValue("@minlevel", MinLevelCreature.Text)
            command.Parameters.AddWithValue("@maxlevel", MaxLevelCreature.Text)
            command.Parameters.AddWithValue("@scale", ScaleOffSet.Text)
            reader = command.ExecuteReader
        Catch ex As Exception
            MsgBox(ex.Message)
            GoTo ExitFor
        End Try
        conn.Close()

        For Each sq As String In sql6
            ProgressBar1.Maximum = (sq.Count())
            For i = 0 To sq.Count() - 1
                ProgressBar1.Value = (i + 1)
            Next
        Next
        Try
            conn.Open()
            command = New MySqlCommand(sql6, conn)
            command.Parameters.AddWithValue("@entry", entryweapons.Text)
            command.Parameters.AddWithValue("@modelid1", MorphWeapons.Text)
            command.Parameters.AddWithValue("@name", nameweapons.Text)
            command.Parameters.AddWithValue("@subname", Subnameall.Text)
            command.Parameters.AddWithValue("@minlevel", MinLevelCreature.Text)
            command.Parameters.AddWithValue("@maxlevel", MaxLevelCreature.Text)
            command.Parameters.AddWithValue("@scale", ScaleWeapons.Text)
            reader = command.ExecuteReader
        Catch ex As Exception
            MsgBox(ex.Message)
            GoTo ExitFor
        End Try
        conn.Close()

        For Each sq As String In sql7
            ProgressBar1.Maximum = (sq.Count())
            For i = 0 To sq.Count() - 1
                ProgressBar1.Value = (i + 1)
            Next
        Next
        Try
            conn.Open()
            command = New MySqlCommand(sql7, conn)
            command.Parameters.AddWithValue("@entry", entryaccessories.Text)
            command.Parameters.AddWithValue("@modelid1", MorphAccessories.Text)
            command.Parameters.AddWithValue("@name", nameaccessories.Text)
            command.Parameters.AddWithValue("@subname", Subnameall.Text)
            command.Parameters.AddWithValue("@minlevel", MinLevelCreature.Text)
            command.Parameters.AddWithValue("@maxlevel", MaxLevelCreature.Text)
            command.Parameters.AddWithValue("@scale", ScaleAccessories.Text)
            reader = command.ExecuteReader
        Catch ex As Exception
            MsgBox(ex.Message)
            GoTo ExitFor
        End Try
        conn.Close()


        Dim date1 As String
        ' Taken once before logging, so all four log rows share the same DateCreated text in
        ' year-month-day, 24-hour time form.
        date1 = (DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"))
        Dim sqllogQuery8 As String
        Dim sqllogQuery9 As String
        Dim sqllogQuery10 As String
        Dim sqllogQuery11 As String

        ' Each undo statement is built as plain text because it is stored rather than run now.
        ' Values pass through MySqlHelper.EscapeString, so a quote in a name is escaped inside the
        ' stored literal. The statement matches entry exactly, name and subname by LIKE with % on
        ' both sides, and both levels. A row whose levels are later edited is therefore not
        ' matched.
        Dim sqlToRemove8 As String = "DELETE FROM " + Form3.Creature_template.Text + " WHERE entry = '" + MySqlHelper.EscapeString(entryset.Text) + "' AND name LIKE '%" + MySqlHelper.EscapeString(nameset.Text) + "%' AND subname LIKE '%" + MySqlHelper.EscapeString(Subnameall.Text) + "%' AND minlevel = '" + MySqlHelper.EscapeString(MinLevelCreature.Text) + "' AND maxlevel = '" + MySqlHelper.EscapeString(MaxLevelCreature.Text) + "';"
        Dim sqlToRemove9 As String = "DELETE FROM " + Form3.Creature_template.Text + " WHERE entry = '" + MySqlHelper.EscapeString(entryoffset.Text) + "' AND name LIKE '%" + MySqlHelper.EscapeString(nameoffset.Text) + "%' AND subname LIKE '%" + MySqlHelper.EscapeString(Subnameall.Text) + "%' AND minlevel = '" + MySqlHelper.EscapeString(MinLevelCreature.Text) + "' AND maxlevel = '" + MySqlHelper.EscapeString(MaxLevelCreature.Text) + "';"
        Dim sqlToRemove10 As String = "DELETE FROM " + Form3.Creature_template.Text + " WHERE entry = '" + MySqlHelper.EscapeString(entryweapons.Text) + "' AND name LIKE '%" + MySqlHelper.EscapeString(nameweapons.Text) + "%' AND subname LIKE '%" + MySqlHelper.EscapeString(Subnameall.Text) + "%' AND minlevel = '" + MySqlHelper.EscapeString(MinLevelCreature.Text) + "' AND maxlevel = '" + MySqlHelper.EscapeString(MaxLevelCreature.Text) + "';"
        Dim sqlToRemove11 As String = "DELETE FROM " + Form3.Creature_template.Text + " WHERE entry = '" + MySqlHelper.EscapeString(entryaccessories.Text) + "' AND name LIKE '%" + MySqlHelper.EscapeString(nameaccessories.Text) + "%' AND subname LIKE '%" + MySqlHelper.EscapeString(Subnameall.Text) + "%' AND minlevel = '" + MySqlHelper.EscapeString(MinLevelCreature.Text) + "' AND maxlevel = '" + MySqlHelper.EscapeString(MaxLevelCreature.Text) + "';"
        ' Type '2' marks rows written by this handler and fills VendorID and VendorName.
        ' Button1_Click writes Type '3' into the SellingItems columns instead.
        sqllogQuery8 = "INSERT INTO " + Form3.LoggingTable.Text + " (Type, VendorID, VendorName, SqlToRemove, DateCreated, Comment) VALUES ('2', @vendorid, @vendorname, @sqltoremove, @datecreated, @comment);"
        sqllogQuery9 = "INSERT INTO " + Form3.LoggingTable.Text + " (Type, VendorID, VendorName, SqlToRemove, DateCreated, Comment) VALUES ('2', @vendorid, @vendorname, @sqltoremove, @datecreated, @comment);"
        sqllogQuery10 = "INSERT INTO " + Form3.LoggingTable.Text + " (Type, VendorID, VendorName, SqlToRemove, DateCreated, Comment) VALUES ('2', @vendorid, @vendorname, @sqltoremove, @datecreated, @comment);"
        sqllogQuery11 = "INSERT INTO " + Form3.LoggingTable.Text + " (Type, VendorID, VendorName, SqlToRemove, DateCreated, Comment) VALUES ('2', @vendorid, @vendorname, @sqltoremove, @datecreated, @comment);"
        Try
            conn.Open()
            ' Each log insert opens and closes conn and disposes its command; a failure skips the
            ' log rows after it.
            Dim command8 As New MySqlCommand(sqllogQuery8, conn)
            command8.Parameters.AddWithValue("@vendorid", entryset.Text)
            command8.Parameters.AddWithValue("@vendorname", nameset.Text)
            command8.Parameters.AddWithValue("@sqltoremove", sqlToRemove8)
            command8.Parameters.AddWithValue("@datecreated", date1)
            ' Comment receives the shared subname here, while Button1_Click writes a composed
            ' summary.
            command8.Parameters.AddWithValue("@comment", Subnameall.Text)
            command8.ExecuteNonQuery()
            command8.Dispose()
        Catch myException As Exception
            MessageBox.Show(myException.Message)
            GoTo ExitFor
        End Try
        conn.Close()
        Try
            conn.Open()
            Dim command9 As New MySqlCommand(sqllogQuery9, conn)
            command9.Parameters.AddWithValue("@vendorid", entryoffset.Text)
            command9.Parameters.AddWithValue("@vendorname", nameoffset.Text)
            command9.Parameters.AddWithValue("@sqltoremove", sqlToRemove9)
            command9.Parameters.AddWithValue("@datecreated", date1)
            command9.Parameters.AddWithValue("@comment", Subnameall.Text)
            command9.ExecuteNonQuery()
            command9.Dispose()
        Catch myException As Exception
            MessageBox.Show(myException.Message)
            GoTo ExitFor
        End Try
        conn.Close()
        Try
            conn.Open()
            Dim command10 As New MySqlCommand(sqllogQuery10, conn)
            command10.Parameters.AddWithValue("@vendorid", entryweapons.Text)
            command10.Parameters.AddWithValue("@vendorname", nameweapons.Text)
            command10.Parameters.AddWithValue("@sqltoremove", sqlToRemove10)
            command10.Parameters.AddWithValue("@datecreated", date1)
            command10.Parameters.AddWithValue("@comment", Subnameall.Text)
            command10.ExecuteNonQuery()
            command10.Dispose()
        Catch myException As Exception
            MessageBox.Show(myException.Message)
            GoTo ExitFor
        End Try
        conn.Close()
        Try
            conn.Open()
            Dim command11 As New MySqlCommand(sqllogQuery11, conn)
            command11.Parameters.AddWithValue("@vendorid", entryaccessories.Text)
            command11.Parameters.AddWithValue("@vendorname", nameaccessories.Text)
            command11.Parameters.AddWithValue("@sqltoremove", sqlToRemove11)
            command11.Parameters.AddWithValue("@datecreated", date1)
            command11.Parameters.AddWithValue("@comment", Subnameall.Text)
            command11.ExecuteNonQuery()
            command11.Dispose()
        Catch myException As Exception
            MessageBox.Show(myException.Message)
        End Try
' Reached after the last log row, or by GoTo from any failed step. Close on a connection that is
' already closed has no effect.
ExitFor:
        conn.Close()
    End Sub

    ''' <summary>
    ''' Copies every item in the inclusive entry range fullsetstart to fullsetend into npc_vendor,
    ''' sends each InventoryType group to one of the four ids, then logs one undo row per vendor.
    ''' Existing npc_vendor rows are not cleared here; clearing happens in BuildVendors_Click. As
    ''' there, each statement commits alone, and the first failure stops everything after it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        conn = New MySqlConnection
        conn.ConnectionString = "server=" & Form2.hostname.Text & ";Port=" & Form2.portid.Text & "; user id=" & Form2.hostuser.Text & "; password=" & Form2.ascentpass.Text & ";SslMode = Preferred; database=" & Form2.databasename.Text & ""

        Dim sql8 As String
        Dim sql9 As String
        Dim sql10 As String
        Dim sql11 As String
        ' With rndilvl checked, the item level filter is dropped and every item in the range
        ' matches. Otherwise, only items whose itemlevel equals itemlevelreq are copied.
        If rndilvl.Checked = True Then
            ' INSERT ... SELECT writes one npc_vendor row per matching item: the vendor entry and
            ' extended cost are constants, and item is the item's own entry. The four
            ' InventoryType lists share no value, so each item goes to at most one vendor, and a
            ' type in none of them, such as 0, goes to none. With a range of 100 to 120, items 100
            ' and 120 are both included.
            sql8 = "INSERT INTO " + Form3.npc_vendor.Text + " (entry, extendedcost, item) SELECT @entry, @extendedcost, entry from " + Form3.item_templateofficial.Text + " where entry BETWEEN @startentry AND @endentry And InventoryType IN (1, 3, 5, 7, 10, 20);"
            sql9 = "INSERT INTO " + Form3.npc_vendor.Text + " (entry, extendedcost, item) SELECT @entry, @extendedcost, entry from " + Form3.item_templateofficial.Text + " where entry BETWEEN @startentry AND @endentry And InventoryType IN (6, 8, 9);"
            sql10 = "INSERT INTO " + Form3.npc_vendor.Text + " (entry, extendedcost, item) SELECT @entry, @extendedcost, entry from " + Form3.item_templateofficial.Text + " where entry BETWEEN @startentry AND @endentry And InventoryType IN (13, 14, 15, 17, 21, 22, 23, 24, 25, 26, 27, 28);"
            sql11 = "INSERT INTO " + Form3.npc_vendor.Text + " (entry, extendedcost, item) SELECT @entry, @extendedcost, entry from " + Form3.item_templateofficial.Text + " where entry BETWEEN @startentry AND @endentry And InventoryType IN (2, 4, 11, 12, 16, 18, 19);"
        Else
            sql8 = "INSERT INTO " + Form3.npc_vendor.Text + " (entry, extendedcost, item) SELECT @entry, @extendedcost, entry from " + Form3.item_templateofficial.Text + " where itemlevel = @itemlevel And (entry BETWEEN @startentry AND @endentry) And InventoryType IN (1, 3, 5, 7, 10, 20);"
            sql9 = "INSERT INTO " + Form3.npc_vendor.Text + " (entry, extendedcost, item) SELECT @entry, @extendedcost, entry from " + Form3.item_templateofficial.Text + " where itemlevel = @itemlevel And (entry BETWEEN @startentry AND @endentry) And InventoryType IN (6, 8, 9);"
            sql10 = "INSERT INTO " + Form3.npc_vendor.Text + " (entry, extendedcost, item) SELECT @entry, @extendedcost, entry from " + Form3.item_templateofficial.Text + " where itemlevel = @itemlevel And (entry BETWEEN @startentry AND @endentry) And InventoryType IN (13, 14, 15, 17, 21, 22, 23, 24, 25, 26, 27, 28);"
            sql11 = "INSERT INTO " + Form3.npc_vendor.Text + " (entry, extendedcost, item) SELECT @entry, @extendedcost, entry from " + Form3.item_templateofficial.Text + " where itemlevel = @itemlevel And (entry BETWEEN @startentry AND @endentry) And InventoryType IN (2, 4, 11, 12, 16, 18, 19);"
        End If
        For Each sq As String In sql8
            ProgressBar1.Maximum = (sq.Count())
            For i = 0 To sq.Count() - 1
                ProgressBar1.Value = (i + 1)
            Next
        Next
        Try
            conn.Open()
            command = New MySqlCommand(sql8, conn)
            ' Each group binds its own vendor entry and extended cost box, while the range and
            ' item level are shared by all four groups.
            command.Parameters.AddWithValue("@entry", entryset.Text)
            command.Parameters.AddWithValue("@extendedcost", ExtendedCOSTSET.Text)
            ' @itemlevel is bound even when the rndilvl queries do not use it.
            command.Parameters.AddWithValue("@itemlevel", itemlevelreq.Text)
            command.Parameters.AddWithValue("@startentry", fullsetstart.Text)
            command.Parameters.AddWithValue("@endentry", fullsetend.Text)
            ' The insert runs through ExecuteReader, like the creature inserts, and conn is closed
            ' before the next group.
            reader = command.ExecuteReader
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A failure here skips the later groups and every log row.
            GoTo CloseConnection
        End Try
        conn.Close()

        For Each sq As String In sql9
            ProgressBar1.Maximum = (sq.Count())
            For i = 0 To sq.Count() - 1
                ProgressBar1.Value = (i + 1)
            Next
        Next
        Try
            conn.Open()
            command = New MySqlCommand(sql9, conn)
            command.Parameters.AddWithValue("@entry", entryoffset.Text)
            command.Parameters.AddWithValue("@extendedcost", ExtendedCostOffSet.Text)
            command.Parameters.AddWithValue("@itemlevel", itemlevelreq.Text)
            command.Parameters.AddWithValue("@startentry", fullsetstart.Text)
            command.Parameters.AddWithValue("@endentry", fullsetend.Text)
            reader = command.ExecuteReader
        Catch ex As Exception
            MsgBox(ex.Message)
            GoTo CloseConnection
        End Try
        conn.Close()

        For Each sq As String In sql10
            ProgressBar1.Maximum = (sq.Count())
            For i = 0 To sq.Count() - 1
                ProgressBar1.Value = (i + 1)
            Next
        Next
        Try
            conn.Open()
            command = New MySqlCommand(sql10, conn)
            command.Parameters.AddWithValue("@entry", entryweapons.Text)
            command.Parameters.AddWithValue("@extendedcost", ExtendedCostWeapons.Text)
            command.Parameters.AddWithValue("@itemlevel", itemlevelreq.Text)
            command.Parameters.AddWithValue("@startentry", fullsetstart.Text)
            command.Parameters.AddWithValue("@endentry", fullsetend.Text)
            reader = command.ExecuteReader
        Catch ex As Exception
            MsgBox(ex.Message)
            GoTo CloseConnection
        End Try
        conn.Close()


        For Each sq As String In sql11
            ProgressBar1.Maximum = (sq.Count())
            For i = 0 To sq.Count() - 1
                ProgressBar1.Value = (i + 1)
            Next
        Next
        Try
            conn.Open()
            command = New MySqlCommand(sql11, conn)
            command.Parameters.AddWithValue("@entry", entryaccessories.Text)
            command.Parameters.AddWithValue("@extendedcost", ExtendedCostAccessories.Text)
            command.Parameters.AddWithValue("@itemlevel", itemlevelreq.Text)
            command.Parameters.AddWithValue("@startentry", fullsetstart.Text)
            command.Parameters.AddWithValue("@endentry", fullsetend.Text)
            reader = command.ExecuteReader
        Catch ex As Exception
            MsgBox(ex.Message)
            GoTo CloseConnection

        End Try
        conn.Close()


        Dim date1 As String
        ' One timestamp is shared by all four log rows of this run.
        date1 = (DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"))
        Dim sqllogQuery As String
        Dim sqllogQuery1 As String
        Dim sqllogQuery2 As String
        Dim sqllogQuery3 As String




        ' Each undo statement deletes every npc_vendor row for its vendor entry, not only the
        ' items added by this run. Running one later also removes items added by
        ' BuildVendors_Click-independent runs for that id.
        Dim sqlToRemove As String = "DELETE FROM " + Form3.npc_vendor.Text + " WHERE entry = '" + MySqlHelper.EscapeString(entryset.Text) + "';"
        Dim sqlToRemove1 As String = "DELETE FROM " + Form3.npc_vendor.Text + " WHERE entry = '" + MySqlHelper.EscapeString(entryoffset.Text) + "';"
        Dim sqlToRemove2 As String = "DELETE FROM " + Form3.npc_vendor.Text + " WHERE entry = '" + MySqlHelper.EscapeString(entryweapons.Text) + "';"
        Dim sqlToRemove3 As String = "DELETE FROM " + Form3.npc_vendor.Text + " WHERE entry = '" + MySqlHelper.EscapeString(entryaccessories.Text) + "';"
        ' Type '3' rows use the VendorIDSellingItems and VendorNameSellingItems columns, unlike
        ' the creature log rows.
        sqllogQuery = "INSERT INTO " + Form3.LoggingTable.Text + " (Type, VendorIDSellingItems, VendorNameSellingItems, SqlToRemove, DateCreated, Comment) VALUES ('3', @vendorid, @vendorname, @sqltoremove, @datecreated, @comment);"
        sqllogQuery1 = "INSERT INTO " + Form3.LoggingTable.Text + " (Type, VendorIDSellingItems, VendorNameSellingItems, SqlToRemove, DateCreated, Comment) VALUES ('3', @vendorid, @vendorname, @sqltoremove, @datecreated, @comment);"
        sqllogQuery2 = "INSERT INTO " + Form3.LoggingTable.Text + " (Type, VendorIDSellingItems, VendorNameSellingItems, SqlToRemove, DateCreated, Comment) VALUES ('3', @vendorid, @vendorname, @sqltoremove, @datecreated, @comment);"
        sqllogQuery3 = "INSERT INTO " + Form3.LoggingTable.Text + " (Type, VendorIDSellingItems, VendorNameSellingItems, SqlToRemove, DateCreated, Comment) VALUES ('3', @vendorid, @vendorname, @sqltoremove, @datecreated, @comment);"
        Try
            conn.Open()
            ' Inside this Try block, this local command shadows the class field of the same name.
            Dim command As New MySqlCommand(sqllogQuery, conn)
            command.Parameters.AddWithValue("@vendorid", entryset.Text)
            command.Parameters.AddWithValue("@vendorname", nameset.Text)
            command.Parameters.AddWithValue("@sqltoremove", sqlToRemove)
            command.Parameters.AddWithValue("@datecreated", date1)
            ' Records the vendor id, vendor name and item entry range as one readable string, for
            ' example " VendorID : 500001 Vendor Name : " followed by the name and the range
            ' bounds.
            command.Parameters.AddWithValue("@comment", " VendorID : " & entryset.Text & " Vendor Name : " & nameset.Text & " ItemStart entry selled : " & fullsetstart.Text & " ItemEnd entry selled : " & fullsetend.Text)
            command.ExecuteNonQuery()
            command.Dispose()
        Catch myException As Exception
            MessageBox.Show(myException.Message)
            GoTo CloseConnection
        End Try
        conn.Close()
        Try
            conn.Open()
            Dim command1 As New MySqlCommand(sqllogQuery1, conn)
            command1.Parameters.AddWithValue("@vendorid", entryoffset.Text)
            command1.Parameters.AddWithValue("@vendorname", nameoffset.Text)
            command1.Parameters.AddWithValue("@sqltoremove", sqlToRemove1)
            command1.Parameters.AddWithValue("@datecreated", date1)
            command1.Parameters.AddWithValue("@comment", " VendorID : " & entryoffset.Text & " Vendor Name : " & nameoffset.Text & " ItemStart entry selled : " & fullsetstart.Text & " ItemEnd entry selled : " & fullsetend.Text)
            command1.ExecuteNonQuery()
            command1.Dispose()
        Catch myException As Exception
            MessageBox.Show(myException.Message)
            GoTo CloseConnection
        End Try
        conn.Close()
        Try
            conn.Open()
            Dim command2 As New MySqlCommand(sqllogQuery2, conn)
            command2.Parameters.AddWithValue("@vendorid", entryweapons.Text)
            command2.Parameters.AddWithValue("@vendorname", nameweapons.Text)
            command2.Parameters.AddWithValue("@sqltoremove", sqlToRemove2)
            command2.Parameters.AddWithValue("@datecreated", date1)
            command2.Parameters.AddWithValue("@comment", " VendorID : " & entryweapons.Text & " Vendor Name : " & nameweapons.Text & " ItemStart entry selled : " & fullsetstart.Text & " ItemEnd entry selled : " & fullsetend.Text)
            command2.ExecuteNonQuery()
            command2.Dispose()
        Catch myException As Exception
            MessageBox.Show(myException.Message)
            GoTo CloseConnection
        End Try
        conn.Close()
        Try
            conn.Open()
            Dim command3 As New MySqlCommand(sqllogQuery3, conn)
            command3.Parameters.AddWithValue("@vendorid", entryaccessories.Text)
            command3.Parameters.AddWithValue("@vendorname", nameaccessories.Text)
            command3.Parameters.AddWithValue("@sqltoremove", sqlToRemove3)
            command3.Parameters.AddWithValue("@datecreated", date1)
            command3.Parameters.AddWithValue("@comment", " VendorID : " & entryaccessories.Text & " Vendor Name : " & nameaccessories.Text & " ItemStart entry selled : " & fullsetstart.Text & " ItemEnd entry selled : " & fullsetend.Text)
            command3.ExecuteNonQuery()
            command3.Dispose()
        Catch myException As Exception
            MessageBox.Show(myException.Message)
        End Try
' Reached after the last log row, or by GoTo from any failed insert or log step.
CloseConnection:
        conn.Close()
    End Sub
End Class

' Builds a set of item tables in the MySQL database named on Form2. It does this as a chain of
' click handlers: Button4 or the logging-table button creates a log table, then calls the
' work-table step, which calls the base-table step, which ends by copying every item row into the
' base table. Each step rebuilds its connection string from Form2's text boxes and reuses the
' form's shared conn, COMMAND and reader fields, opening and closing the connection around each
' statement. Table names come from text boxes on this form, and no failure stops the chain from
' running to its end.
Imports MySql.Data.MySqlClient

Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Private Sub TrinityItemTempTable_Click(sender As Object, e As EventArgs) Handles TrinityItemTempTable.Click
        FillProgressBar()
        Dim dbConnection As String = "server=" & Form2.hostname.Text & ";Port=" & Form2.portid.Text & "; user id=" & Form2.hostuser.Text & "; password=" & Form2.ascentpass.Text & ";SslMode = Preferred; database=" & Form2.databasename.Text & ""
        conn = New MySqlConnection
        conn.ConnectionString = dbConnection
        ' WHERE 1=2 is never true, so the new table gets the item table's columns but no rows.
        ' CREATE TABLE ... AS SELECT does not carry over keys, hence the separate ALTER that adds
        ' entry as primary key.
        Dim MySQL_Command As String = "CREATE TABLE " & WorkTableName.Text & " AS SELECT * FROM " & item_templateofficial.Text & " WHERE 1=2;"
        Dim mysql_cmd_addprimary As String = "ALTER TABLE " & WorkTableName.Text & " ADD PRIMARY KEY (entry);"
        ' Each statement has its own Try, so the key is still attempted when the CREATE fails, for
        ' example because the table already exists. Both errors are dropped without a message.
        Try
            conn.Open()
            COMMAND = New MySqlCommand(MySQL_Command, conn)
            reader = COMMAND.ExecuteReader
            conn.Close()
        Catch ex As Exception
            conn.Close()
        End Try
        Try
            conn.Open()
            COMMAND = New MySqlCommand(mysql_cmd_addprimary, conn)
            reader = COMMAND.ExecuteReader
            conn.Close()
        Catch ex As Exception
            conn.Close()
        End Try

        ' Runs the base-table step whatever happened above.
        Custom_basefullsetcreatortable_Click(sender, e)
    End Sub

    Private Sub Custom_basefullsetcreatortable_Click(sender As Object, e As EventArgs) Handles Custom_basefullsetcreatortable.Click
        FillProgressBar()
        Dim dbConnection As String = "server=" & Form2.hostname.Text & ";Port=" & Form2.portid.Text & "; user id=" & Form2.hostuser.Text & "; password=" & Form2.ascentpass.Text & ";SslMode = Preferred; database=" & Form2.databasename.Text & ""
        conn = New MySqlConnection
        conn.ConnectionString = dbConnection
        ' The same empty, keyed copy as the work table, but named from CopyTableFrom, which
        ' insertitemstobasetable then fills.
        Dim MySQL_Command As String = "CREATE TABLE " & CopyTableFrom.Text & " AS SELECT * FROM " & item_templateofficial.Text & " WHERE 1=2;"
        Dim mysql_cmd_addprimary As String = "ALTER TABLE " & CopyTableFrom.Text & " ADD PRIMARY KEY (entry);"
        Try
            conn.Open()
            COMMAND = New MySqlCommand(MySQL_Command, conn)
            reader = COMMAND.ExecuteReader
            conn.Close()
        Catch ex As Exception
            conn.Close()
        End Try
        Try
            conn.Open()
            COMMAND = New MySqlCommand(mysql_cmd_addprimary, conn)
            reader = COMMAND.ExecuteReader
            conn.Close()
        Catch ex As Exception
            conn.Close()
        End Try

        ' Continues to the copy step even if both statements above failed.
        insertitemstobasetable_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Fills the base table with every row of the item table; REPLACE passes over rows a former
    ''' run already copied.
    ''' </summary>
    Private Sub insertitemstobasetable_Click(sender As Object, e As EventArgs) Handles insertitemstobasetable.Click
        FillProgressBar()
        Dim dbConnection As String = "server=" & Form2.hostname.Text & ";Port=" & Form2.portid.Text & "; user id=" & Form2.hostuser.Text & "; password=" & Form2.ascentpass.Text & ";SslMode = Preferred; database=" & Form2.databasename.Text & ""
        conn = New MySqlConnection
        conn.ConnectionString = dbConnection
        ' REPLACE INTO deletes any existing row with the same primary key before inserting the new
        ' one. With entry as key, a second run overwrites rows instead of failing on duplicates.
        Dim MySQL_Command As String = "REPLACE INTO " & CopyTableFrom.Text & " SELECT * FROM " & item_templateofficial.Text & ";"
        Try
            conn.Open()
            COMMAND = New MySqlCommand(MySQL_Command, conn)
            reader = COMMAND.ExecuteReader
            conn.Close()
        Catch ex As Exception
            ' Unlike the create steps, this step shows its error to the user.
            MessageBox.Show(ex.Message)
            conn.Close()
        End Try
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        FillProgressBar()
        ' Starts the whole chain from the logging table onward.
        custom_removertable_Click(sender, e)
    End Sub

    Private Sub custom_removertable_Click(sender As Object, e As EventArgs) Handles custom_removertable.Click
        FillProgressBar()
        Dim dbConnection As String = "server=" & Form2.hostname.Text & ";Port=" & Form2.portid.Text & "; user id=" & Form2.hostuser.Text & "; password=" & Form2.ascentpass.Text & ";SslMode = Preferred; database=" & Form2.databasename.Text & ""
        conn = New MySqlConnection
        conn.ConnectionString = dbConnection
        Try
            conn.Open()
            ' The name from LoggingTable is wrapped in backticks so it is taken as a single
            ' identifier. ID numbers itself, and the other int columns default to 0.
            Dim sql As String = "CREATE TABLE `" & LoggingTable.Text & "` (
  `ID` int(255) NOT NULL AUTO_INCREMENT,
  `Type` int(11) DEFAULT '0',
  `ItemStartID` int(11) DEFAULT '0',
  `ItemEndID` int(11) DEFAULT '0',
  `VendorID` int(11) DEFAULT '0',
  `VendorName` varchar(255) DEFAULT '0',
  `ItemsName` longtext,
  `ItemsLevel` int(11) DEFAULT '0',
  `ItemsDescription` longtext,
  `VendorIDSellingItems` int(11) DEFAULT '0',
  `VendorNameSellingItems` longtext,
  `SqlToRemove` longtext,
  `DateCreated` datetime DEFAULT NULL,
  `Comment` longtext,
  PRIMARY KEY (`ID`));"
            Dim createCommand As MySqlCommand = New MySqlCommand(sql, conn)

            createCommand.ExecuteNonQuery()
            createCommand.Dispose()
            conn.Close()
            Loggingtablen.ForeColor = Color.Lime
            ExistsTablesLog.ForeColor = Color.DodgerBlue
            ExistsTablesLog.Text = LoggingTable.Text + "Table Created!"
        Catch ex As Exception
            ' The MySQL error text becomes the label text, which also fires
            ' ExistsTablesLog_TextChanged.
            ExistsTablesLog.Text = ex.Message
            conn.Close()
        End Try
        ' Matches MySQL's message for an existing table: a LoggingTable of log gives "Table 'log'
        ' already exists", so a table left by an earlier run still shows as ready.
        If ExistsTablesLog.Text = "Table '" & LoggingTable.Text & "' already exists" Then
            Loggingtablen.ForeColor = Color.Lime
        End If
        ' Moves on to the work-table step even when creation failed for another reason.
        TrinityItemTempTable_Click(sender, e)
    End Sub

    Private Sub ExistsTablesLog_TextChanged(sender As Object, e As EventArgs) Handles ExistsTablesLog.TextChanged
        ' The same test as in custom_removertable, run on every text change, and it also turns the
        ' label blue.
        If ExistsTablesLog.Text = "Table '" & LoggingTable.Text & "' already exists" Then
            Loggingtablen.ForeColor = Color.Lime
            ExistsTablesLog.ForeColor = Color.DodgerBlue
        End If
    End Sub

End Class

Imports MySql.Data
Imports MySql.Data.MySqlClient

''' <summary>
''' Shows the rows of a logging table in three grids, split by their type column (1 items, 2
''' vendors, 3 vendor items), and fills ComboBox2 with every ID in that table. Button1 deletes the
''' chosen ID in three steps: it reads that row's stored SqlToRemove text, runs it, then deletes the
''' log row, and finally reloads the form through Form5_Load. Connection settings come from Form2's
''' text boxes and the table name from Form3.LoggingTable. The conn, command and reader fields are
''' shared by the load and delete paths, and each path replaces them before use.
''' </summary>
Public Class Form5
    Private itemsQuery As String
    Private vendorsQuery As String
    Private vendorItemsQuery As String
    Private conn As MySqlConnection
    Private command As MySqlCommand
    Private reader As MySqlDataReader

    Private Sub Form5_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ComboBox1 must have at least one designer item, or this indexing throws before any query
        ' runs.
        ComboBox1.Text = ComboBox1.Items(0)
        ' Cleared first because Button1 and Button2 call this method again, and the ID list would
        ' otherwise gain duplicates.
        ComboBox2.Items.Clear()
        'showing items logged
        Dim adapter As MySqlDataAdapter
        adapter = New MySqlDataAdapter
        Dim connstr As String
        connstr = "server=" + Form2.hostname.Text + ";Port=" + Form2.portid.Text + "; user id=" + Form2.hostuser.Text + "; password=" + Form2.ascentpass.Text + ";SslMode = Preferred; database=" + Form2.databasename.Text + ""
        Dim myconn As MySqlConnection
        myconn = New MySqlConnection(connstr)
        ' The table name is joined into the SQL text, so Form3.LoggingTable must hold a valid
        ' table name.
        itemsQuery = "SELECT ID, DateCreated, ItemStartID, ItemEndID, ItemsName, ItemsLevel, ItemsDescription, Comment FROM " + Form3.LoggingTable.Text + " where type = 1 ORDER BY DateCreated;"
        Dim myadapter As New MySqlDataAdapter(itemsQuery, myconn)
        Dim sdtbl As New DataTable
        Try
            myadapter.Fill(sdtbl)
            DataGridView1.DataSource = sdtbl
        Catch ex As Exception
            StatusLabel.Text = ex.Message
            myconn.Close()
            ' A failure skips the remaining queries, but grids that were bound earlier keep their
            ' data and are still resized.
            GoTo ResizeGrids
        End Try
        'showing vendors logged
        vendorsQuery = "SELECT ID, DateCreated, VendorID, VendorName, Comment FROM " + Form3.LoggingTable.Text + " where type = 2 ORDER BY DateCreated;"
        Dim myadapter2 As New MySqlDataAdapter(vendorsQuery, myconn)
        Dim sdtbl2 As New DataTable
        Try
            myadapter2.Fill(sdtbl2)
            DataGridView2.DataSource = sdtbl2
        Catch ex As Exception
            StatusLabel.Text = ex.Message
            myconn.Close()
            GoTo ResizeGrids
        End Try
        'showing items in vendors logged
        vendorItemsQuery = "SELECT ID, DateCreated, VendorIDSellingItems, VendorNameSellingItems, Comment FROM " + Form3.LoggingTable.Text + " where type = 3 ORDER BY DateCreated;"
        Dim myadapter3 As New MySqlDataAdapter(vendorItemsQuery, myconn)
        Dim sdtbl3 As New DataTable
        Try
            myadapter3.Fill(sdtbl3)
            DataGridView3.DataSource = sdtbl3
        Catch ex As Exception
            StatusLabel.Text = ex.Message
            myconn.Close()
            GoTo ResizeGrids
        End Try
        'To get IDs to remove SET id
        conn = New MySqlConnection
        conn.ConnectionString = "server=" + Form2.hostname.Text + ";Port=" + Form2.portid.Text + "; user id=" + Form2.hostuser.Text + "; password=" + Form2.ascentpass.Text + ";SslMode = Preferred; database=" + Form2.databasename.Text + ""
        Dim Query As String
        ' Reads every row type, ordered by ID, so ComboBox2 lists the IDs in ascending order.
        Query = "SELECT * FROM " + Form3.LoggingTable.Text + " ORDER By ID;"
        Try
            conn.Open()
            command = New MySqlCommand(Query, conn)
            reader = command.ExecuteReader
            While reader.Read
                ComboBox2.Items.Add(reader.GetString("ID"))
            End While
            ' An empty table makes Items(0) throw; the catch below shows that message and jumps to
            ' the resize step.
            ComboBox2.Text = ComboBox2.Items(0)
        Catch ex As Exception
            StatusLabel.Text = ex.Message
            conn.Close()
            GoTo ResizeGrids
        End Try
        conn.Close()
ResizeGrids:
        DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        DataGridView1.AutoResizeColumns()
        DataGridView2.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        DataGridView2.AutoResizeColumns()
        DataGridView3.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells
        DataGridView3.AutoResizeColumns()
    End Sub

    ''' <summary>
    ''' Sets the grid height to the header height plus every row's height, e.g. a 23-pixel header
    ''' and three 22-pixel rows give 89.
    ''' </summary>
    Sub AdjustHeightOfGridBasedOnRows(dataGrid As DataGridView)
        Dim height As Integer = dataGrid.ColumnHeadersHeight
        For Each row As DataGridViewRow In dataGrid.Rows
            height += row.Height
        Next
        dataGrid.Height = height
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Blocks a delete when no ID is entered or selected.
        If ComboBox2.Text = "" Then
            StatusLabel.Text = "Empty ID"
            Exit Sub
        End If
        ' This is the only action that is handled; any other ComboBox1 text only shows a message.
        If ComboBox1.Text = "Delete Selected ID" Then
            'Delete on sql server 
            Dim sqlToRemove As String
            sqlToRemove = ""
            conn = New MySqlConnection
            conn.ConnectionString = "server=" + Form2.hostname.Text + ";Port=" + Form2.portid.Text + "; user id=" + Form2.hostuser.Text + "; password=" + Form2.ascentpass.Text + ";SslMode = Preferred; database=" + Form2.databasename.Text + ""
            Dim Query1 As String
            ' The ID is passed as a parameter, while the table name is still joined in as text.
            Query1 = "SELECT SqlToRemove FROM " + Form3.LoggingTable.Text + " WHERE ID = @id;"
            Try
                conn.Open()
                command = New MySqlCommand(Query1, conn)
                command.Parameters.AddWithValue("@id", ComboBox2.Text)
                reader = command.ExecuteReader
                ' If several rows matched, the last one wins; if none match, sqlToRemove keeps the
                ' empty value set above.
                While reader.Read
                    sqlToRemove = reader.GetString("SqlToRemove")
                End While
            Catch ex As Exception
                StatusLabel.Text = ex.Message
                conn.Close()
                Exit Sub
            End Try
            conn.Close()
            'removing from sql server
            Try
                ' The stored SQL runs before the log row is deleted, so if it fails the row stays
                ' listed and can be tried again.
                conn.Open()
                Dim cmd As New MySqlCommand(sqlToRemove, conn)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
                StatusLabel.Text = "SET assigned to the ID : " + ComboBox2.Text + "  has been removed"
            Catch ex As Exception
                StatusLabel.Text = ex.Message
                conn.Close()
                Exit Sub
            End Try
            conn.Close()
            'removing from script list
            Dim Query As String
            ' The table name is wrapped in backticks, unlike the other queries, so names that need
            ' quoting still work here.
            Query = "DELETE FROM `" + Form3.LoggingTable.Text + "` WHERE (`ID`=@id)"
            Try
                conn.Open()
                Dim cmd As New MySqlCommand(Query, conn)
                cmd.Parameters.AddWithValue("@id", ComboBox2.Text)
                cmd.ExecuteNonQuery()
                cmd.Dispose()
            Catch ex As Exception
                StatusLabel.Text = ex.Message
                conn.Close()
                Exit Sub
            End Try
            conn.Close()
            ' Reloading refreshes all three grids and the ID list so they no longer show the
            ' deleted ID.
            Call Form5_Load(sender, e)
        Else
            StatusLabel.Text = "Please select a valid action."
            Exit Sub
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Refresh button: re-runs the full load, including the ID list.
        Call Form5_Load(sender, e)
    End Sub
End Class

''' <summary>
''' Opening Form5 sorts the log rows into three grids by type and lists every ID in ComboBox2.
''' Clearing the connection pools forces a new connection, so a change in the Ssl_accepts counter
''' shows that Form5 connected with SSL. Applying an action with no ID reports "Empty ID". With an
''' ID chosen but action index 1 selected, Form5 rejects the action, and neither the creature row
''' nor the log row is removed.
''' </summary>
Public Class Form5Tests
    <Fact>
    Sub OpeningListsEachTypeInItsGridAndEveryId()
        World.ResetWithTables()
        World.Execute("INSERT INTO custom_remover (Type, ItemStartID, VendorID, VendorIDSellingItems, DateCreated) VALUES " &
                      "(1, 201, 0, 0, '2026-01-01'), (2, 0, 1001, 0, '2026-01-02'), (3, 0, 0, 1001, '2026-01-03'), (3, 0, 0, 1002, '2026-01-04');")
        MySqlConnection.ClearAllPools()
        Dim encrypted = World.Dump("SHOW GLOBAL STATUS LIKE 'Ssl_accepts'")
        Dim form5 = Forms.Form5
        form5.Show()
        Assert.NotEqual(encrypted, World.Dump("SHOW GLOBAL STATUS LIKE 'Ssl_accepts'"))
        Assert.Equal("201", World.Column(form5.DataGridView1, "ItemStartID"))
        Assert.Equal("1001", World.Column(form5.DataGridView2, "VendorID"))
        Assert.Equal("1001,1002", World.Column(form5.DataGridView3, "VendorIDSellingItems"))
        Assert.Equal({"1", "2", "3", "4"}, form5.ComboBox2.Items.Cast(Of String))
    End Sub

    <Fact>
    Sub ApplyActionNeedsAnIdAndTheDeleteAction()
        World.ResetWithTables()
        Dim form5 = Forms.Form5
        form5.Show()
        form5.Button1.PerformClick()
        Assert.Equal("Empty ID", form5.StatusLabel.Text)

        World.Execute("INSERT INTO custom_remover (Type, SqlToRemove) VALUES (2, 'DELETE FROM creature_template;');")
        form5.Button2.PerformClick()
        form5.ComboBox1.SelectedIndex = 1
        form5.Button1.PerformClick()
        Assert.Equal("Please select a valid action.", form5.StatusLabel.Text)
        Assert.Equal("1000", World.Dump("SELECT entry FROM creature_template"))
        Assert.Equal("1", World.Dump("SELECT ID FROM custom_remover"))
    End Sub
End Class

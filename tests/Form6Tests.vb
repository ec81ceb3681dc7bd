''' <summary>
''' Form6 fills its grid by name, by name plus item level, by description alone with the name
''' cleared, and by an entry range, and also from a SELECT typed by the user. Applying a selection
''' empties the work table first, so the earlier row 200 is gone, and only the chosen items 101 to
''' 103 are left, each with the description mark A1Z9. It also enables Form1's set button and passes
''' "Valor" into Form1 as the old set name.
''' </summary>
Public Class Form6Tests
    <Fact>
    Sub SelectFillsTheGridByNameFiltersAndOwnSql()
        World.ResetWithTables()
        Dim form6 = Forms.Form6
        form6.Show()
        form6.searchname.Text = "Valor"
        form6.Button1.PerformClick()
        Assert.Equal("100,101,102,103,104,105", World.Column(form6.DataGridView1, "entry"))

        form6.CheckBox2.Checked = True
        form6.searchitemlevel.Text = "213"
        form6.Button1.PerformClick()
        Assert.Equal("105", World.Column(form6.DataGridView1, "entry"))

        form6.CheckBox2.Checked = False
        form6.CheckBox3.Checked = True
        form6.searchdescription.Text = "Outside"
        form6.searchname.Text = ""
        form6.Button1.PerformClick()
        Assert.Equal("200", World.Column(form6.DataGridView1, "entry"))

        form6.CheckBox3.Checked = False
        form6.CheckBox4.Checked = True
        form6.searchentrystart.Text = "101"
        form6.searchentryend.Text = "103"
        form6.Button1.PerformClick()
        Assert.Equal("101,102,103", World.Column(form6.DataGridView1, "entry"))

        form6.ownsqlselect.Text = "SELECT entry, name FROM item_template WHERE InventoryType = 13;"
        form6.Button3.PerformClick()
        Assert.Equal("Valor Blade", World.Column(form6.DataGridView1, "name"))
    End Sub

    <Fact>
    Sub ApplyLeavesOnlyTheSelectedItemsMarkedInTheWorkTable()
        World.ResetWithTables()
        World.Execute("INSERT INTO TrinityItemTemp SELECT * FROM item_template WHERE entry = 200;")
        Dim form6 = Forms.Form6
        form6.Show()
        form6.searchname.Text = "Valor"
        form6.CheckBox4.Checked = True
        form6.searchentrystart.Text = "101"
        form6.searchentryend.Text = "103"
        form6.Button1.PerformClick()
        form6.Button2.PerformClick()
        Assert.Equal("101,A1Z9;102,A1Z9;103,A1Z9", World.Dump("SELECT entry, description FROM TrinityItemTemp ORDER BY entry"))
        Assert.True(Forms.Form1.Button3.Enabled)
        Assert.Equal("Valor", Forms.Form1.OldMainSetName.Text)
    End Sub
End Class

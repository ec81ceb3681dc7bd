''' <summary>
''' Drives the item-set path from end to end. Form6 searches for "Valor" and applies, leaving the
''' six Valor items in the work table, then Form1 turns them into the "Glory" set. The highest item
''' entry is 200, so the copies land at 201 to 206 with the new name, description and levels, while
''' entries up to 200 stay unchanged. Form5 then shows the Type 1 log row, and its action removes
''' both the copies and the log row, restoring the original item table.
''' </summary>
Public Class CreateFullSetTests
    <Fact>
    Sub CreateFullSetMakesRenamedCopiesThatManageCreatedSetRemoves()
        World.ResetWithTables()
        Dim items = World.Dump("SELECT * FROM item_template ORDER BY entry")
        Dim form6 = Forms.Form6
        form6.Show()
        form6.searchname.Text = "Valor"
        form6.Button1.PerformClick()
        form6.Button2.PerformClick()

        Dim form1 = Forms.Form1
        form1.Show()
        form1.NewMainSetName.Text = "Glory"
        form1.ITEMLEVEL.Text = "226"
        form1.RequiredLevelForItems.Text = "85"
        form1.NewSetDescription.Text = "Made here"
        form1.Button3.PerformClick()
        Assert.Equal({"201", "206"}, {form1.MinEntrytest.Text, form1.EndEntryForForm.Text})
        Assert.Equal("201,Glory Helm,Made here,226,85,1;202,Glory Chestguard,Made here,226,85,5;" &
                     "203,Glory Belt,Made here,226,85,6;204,Glory Blade,Made here,226,85,13;" &
                     "205,Glory Ring,Made here,226,85,11;206,Glory Shoulders,Made here,226,85,3",
                     World.Dump("SELECT * FROM item_template WHERE entry > 200 ORDER BY entry"))
        Assert.Equal(items, World.Dump("SELECT * FROM item_template WHERE entry <= 200 ORDER BY entry"))

        Dim form5 = Forms.Form5
        form5.Show()
        Assert.Equal("201", World.Column(form5.DataGridView1, "ItemStartID"))
        Assert.Equal("206", World.Column(form5.DataGridView1, "ItemEndID"))
        Assert.Equal("Glory", World.Column(form5.DataGridView1, "ItemsName"))
        Assert.Equal("1", form5.ComboBox2.Text)
        form5.Button1.PerformClick()
        Assert.Equal(items, World.Dump("SELECT * FROM item_template ORDER BY entry"))
        Assert.Equal("", World.Dump("SELECT * FROM custom_remover"))
    End Sub
End Class

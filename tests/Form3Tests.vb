''' <summary>
''' Create Tables And Insert Base Items makes an empty logging table and an empty work table, and
''' fills the base table with every item. A second run fails to create the logging table with
''' MySQL's "already exists" message, yet still turns the label green and leaves the base table's
''' rows unchanged.
''' </summary>
Public Class Form3Tests
    <Fact>
    Sub CreateTablesMakesLoggingWorkAndBaseTablesAndCanRunAgain()
        World.Reset()
        Dim items = World.Dump("SELECT * FROM item_template ORDER BY entry")
        Dim form3 = Forms.Form3
        form3.Show()
        form3.Button4.PerformClick()
        Assert.Equal(Color.Lime, form3.Loggingtablen.ForeColor)
        Assert.Equal("", World.Dump("SELECT * FROM custom_remover"))
        Assert.Equal("", World.Dump("SELECT * FROM TrinityItemTemp"))
        Assert.Equal(items, World.Dump("SELECT * FROM Custom_basefullsetcreator ORDER BY entry"))

        form3.Loggingtablen.ForeColor = Color.Red
        form3.Button4.PerformClick()
        Assert.Equal("Table 'custom_remover' already exists", form3.ExistsTablesLog.Text)
        Assert.Equal(Color.Lime, form3.Loggingtablen.ForeColor)
        Assert.Equal(items, World.Dump("SELECT * FROM Custom_basefullsetcreator ORDER BY entry"))
    End Sub
End Class

''' <summary>
''' Covers Form4's vendor steps. Opening Form4 numbers the four vendors 1001 to 1004, and copies the
''' set range 201 to 206, item level 226 and required level 85 from Form1's fields, the level going
''' into both creature level boxes. BuildVendors writes one creature row per vendor with its own
''' name, morph and scale plus the shared subname and level range, and logs a Type 2 row for each.
''' The item step stocks each vendor with its group's items from entries 100 to 200 and logs a Type
''' 3 row per vendor. With rndilvl unchecked only items 100 to 104 are stocked; with it checked,
''' items 105 and 200 are added as well. The vendor table is emptied between the two runs, so the
''' second result reflects only the second click.
''' </summary>
Public Class Form4Tests
    <Fact>
    Sub OpeningTakesTheNextFourCreatureEntriesAndTheSetFromForm1()
        World.Reset()
        Dim form1 = Forms.Form1
        form1.Show()
        form1.MinEntrytest.Text = "201"
        form1.EndEntryForForm.Text = "206"
        form1.ITEMLEVEL.Text = "226"
        form1.RequiredLevelForItems.Text = "85"
        Dim form4 = Forms.Form4
        form4.Show()
        Assert.Equal({"1001", "1002", "1003", "1004"}, {form4.entryset.Text, form4.entryoffset.Text, form4.entryweapons.Text, form4.entryaccessories.Text})
        Assert.Equal({"201", "206", "226", "85", "85"}, {form4.fullsetstart.Text, form4.fullsetend.Text, form4.itemlevelreq.Text, form4.MinLevelCreature.Text, form4.MaxLevelCreature.Text})
    End Sub

    <Fact>
    Sub CreateVendorsWritesFourCreaturesAndTheirLogRows()
        World.ResetWithTables()
        Dim form4 = Forms.Form4
        form4.Show()
        form4.nameset.Text = "Set Seller"
        form4.nameoffset.Text = "Off Seller"
        form4.nameweapons.Text = "Arms Seller"
        form4.nameaccessories.Text = "Trinket Seller"
        form4.MorphSet.Text = "11"
        form4.MorphOffSet.Text = "12"
        form4.MorphWeapons.Text = "13"
        form4.MorphAccessories.Text = "14"
        form4.ScaleSet.Text = "1.5"
        form4.ScaleOffSet.Text = "2"
        form4.ScaleWeapons.Text = "2.5"
        form4.ScaleAccessories.Text = "3"
        form4.Subnameall.Text = "Glory Goods"
        form4.MinLevelCreature.Text = "80"
        form4.MaxLevelCreature.Text = "82"
        form4.BuildVendors.PerformClick()
        Assert.Equal("1001,11,Set Seller,Glory Goods,80,82,35,4225,1.5;1002,12,Off Seller,Glory Goods,80,82,35,4225,2;" &
                     "1003,13,Arms Seller,Glory Goods,80,82,35,4225,2.5;1004,14,Trinket Seller,Glory Goods,80,82,35,4225,3",
                     World.Dump("SELECT * FROM creature_template WHERE entry > 1000 ORDER BY entry"))
        Assert.Equal("2,1001,Set Seller;2,1002,Off Seller;2,1003,Arms Seller;2,1004,Trinket Seller",
                     World.Dump("SELECT Type, VendorID, VendorName FROM custom_remover ORDER BY ID"))
    End Sub

    <Fact>
    Sub AddItemsStocksEachGroupsVendorWithAndWithoutTheItemLevelFilter()
        World.ResetWithTables()
        Dim form4 = Forms.Form4
        form4.Show()
        form4.fullsetstart.Text = "100"
        form4.fullsetend.Text = "200"
        form4.itemlevelreq.Text = "200"
        form4.Button1.PerformClick()
        Assert.Equal("1001,100;1001,101;1002,102;1003,103;1004,104", World.Dump("SELECT entry, item FROM npc_vendor ORDER BY entry, item"))
        Assert.Equal("3,1001;3,1002;3,1003;3,1004", World.Dump("SELECT Type, VendorIDSellingItems FROM custom_remover ORDER BY ID"))

        World.Execute("DELETE FROM npc_vendor;")
        form4.rndilvl.Checked = True
        form4.Button1.PerformClick()
        Assert.Equal("1001,100;1001,101;1001,105;1002,102;1003,103;1004,104;1004,200", World.Dump("SELECT entry, item FROM npc_vendor ORDER BY entry, item"))
    End Sub
End Class

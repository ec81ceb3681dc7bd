''' <summary>
''' The application's protected OnCreateMainForm is called through reflection to check that Form1 is
''' the form the program starts with. Each of Form1's buttons opens its window, while the set button
''' stays disabled until Form6 has applied a selection. Saving on Form2 hides the form and stores
''' the host, user and database, which still hold after the settings are reloaded, with the port at
''' 3306. The Finally block saves the earlier values back, so later tests start from the same
''' settings.
''' </summary>
Public Class StartTests
    <Fact>
    Sub StartsWithForm1AndEachButtonOpensItsWindow()
        World.Reset()
        Dim app = Trinity_Full_SET_Maker.My.MyProject.Application
        Dim hidden = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        app.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(app, Nothing)
        Dim main As Form = app.GetType().GetProperty("MainForm", hidden).GetValue(app)
        Assert.Same(Forms.Form1, main)

        main.Show()
        Forms.Form1.Button1.PerformClick()
        Assert.True(Forms.Form2.Visible)
        Forms.Form1.Button2.PerformClick()
        Assert.True(Forms.Form3.Visible)
        Forms.Form1.Button4.PerformClick()
        Assert.True(Forms.Form6.Visible)
        Forms.Form1.Button5.PerformClick()
        Assert.True(Forms.Form4.Visible)
        Forms.Form1.Button6.PerformClick()
        Assert.True(Forms.Form5.Visible)
        Assert.False(Forms.Form1.Button3.Enabled)
    End Sub

    <Fact>
    Sub DbInformationSaveKeepsTheValuesAfterReload()
        World.Reset()
        Dim form2 = Forms.Form2
        form2.Show()
        Dim before = {form2.hostname.Text, form2.hostuser.Text, form2.databasename.Text}
        Try
            form2.hostname.Text = "localhost"
            form2.hostuser.Text = "builder"
            form2.databasename.Text = "world2"
            form2.saveinfo.PerformClick()
            Assert.False(form2.Visible)
            Dim settings = Trinity_Full_SET_Maker.My.MySettings.Default
            settings.Reload()
            Assert.Equal({"localhost", "builder", "world2", "3306"}, {settings.hostname, settings.hostuser, settings.databasename, settings.portid})
        Finally
            form2.Show()
            form2.hostname.Text = before(0)
            form2.hostuser.Text = before(1)
            form2.databasename.Text = before(2)
            form2.saveinfo.PerformClick()
        End Try
    End Sub
End Class

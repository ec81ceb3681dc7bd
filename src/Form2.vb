''' <summary>
''' Hides the form when its save button is clicked, then persists My.Settings values.
''' </summary>
Public Class Form2
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub saveinfo_Click(sender As Object, e As EventArgs) Handles saveinfo.Click
        Me.Hide()
        My.Settings.Save()
    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OldMainSetName = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NewMainSetName = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NewSetDescription = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ITEMLEVEL = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RequiredLevelForItems = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.MinEntrytest = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.EndEntryForForm = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(380, 13)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(180, 23)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "DB Information"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(380, 42)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(180, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Create Working Table"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(380, 71)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(180, 23)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Select Items"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(380, 100)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(180, 23)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "Create Full SET"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(380, 129)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(180, 23)
        Me.Button5.TabIndex = 11
        Me.Button5.Text = "Create Vendors"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(380, 158)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(180, 23)
        Me.Button6.TabIndex = 12
        Me.Button6.Text = "Manage Created SET"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Old SET Name :"
        '
        'OldMainSetName
        '
        Me.OldMainSetName.Location = New System.Drawing.Point(160, 15)
        Me.OldMainSetName.Name = "OldMainSetName"
        Me.OldMainSetName.Size = New System.Drawing.Size(200, 20)
        Me.OldMainSetName.TabIndex = 0
        Me.OldMainSetName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 44)
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "New SET Name :"
        '
        'NewMainSetName
        '
        Me.NewMainSetName.Location = New System.Drawing.Point(160, 41)
        Me.NewMainSetName.Name = "NewMainSetName"
        Me.NewMainSetName.Size = New System.Drawing.Size(200, 20)
        Me.NewMainSetName.TabIndex = 1
        Me.NewMainSetName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 70)
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "New SET Description :"
        '
        'NewSetDescription
        '
        Me.NewSetDescription.Location = New System.Drawing.Point(160, 67)
        Me.NewSetDescription.Name = "NewSetDescription"
        Me.NewSetDescription.Size = New System.Drawing.Size(200, 20)
        Me.NewSetDescription.TabIndex = 2
        Me.NewSetDescription.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "ItemLevel :"
        '
        'ITEMLEVEL
        '
        Me.ITEMLEVEL.Location = New System.Drawing.Point(160, 93)
        Me.ITEMLEVEL.Name = "ITEMLEVEL"
        Me.ITEMLEVEL.Size = New System.Drawing.Size(200, 20)
        Me.ITEMLEVEL.TabIndex = 3
        Me.ITEMLEVEL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 122)
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 17
        Me.Label5.Text = "Required Level :"
        '
        'RequiredLevelForItems
        '
        Me.RequiredLevelForItems.Location = New System.Drawing.Point(160, 119)
        Me.RequiredLevelForItems.Name = "RequiredLevelForItems"
        Me.RequiredLevelForItems.Size = New System.Drawing.Size(200, 20)
        Me.RequiredLevelForItems.TabIndex = 4
        Me.RequiredLevelForItems.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 148)
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Start Entry :"
        '
        'MinEntrytest
        '
        Me.MinEntrytest.Location = New System.Drawing.Point(160, 145)
        Me.MinEntrytest.Name = "MinEntrytest"
        Me.MinEntrytest.Size = New System.Drawing.Size(200, 20)
        Me.MinEntrytest.TabIndex = 5
        Me.MinEntrytest.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 174)
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "End Entry :"
        '
        'EndEntryForForm
        '
        Me.EndEntryForForm.Location = New System.Drawing.Point(160, 171)
        Me.EndEntryForForm.Name = "EndEntryForForm"
        Me.EndEntryForForm.Size = New System.Drawing.Size(200, 20)
        Me.EndEntryForForm.TabIndex = 6
        Me.EndEntryForForm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(575, 200)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.OldMainSetName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NewMainSetName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NewSetDescription)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ITEMLEVEL)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.RequiredLevelForItems)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.MinEntrytest)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.EndEntryForForm)
        Me.Controls.Add(Me.Label7)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Item SET Maker"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents OldMainSetName As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents NewMainSetName As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents NewSetDescription As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ITEMLEVEL As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents RequiredLevelForItems As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents MinEntrytest As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents EndEntryForForm As TextBox
    Friend WithEvents Label7 As Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.saveinfo = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.portid = New System.Windows.Forms.TextBox()
        Me.databasename = New System.Windows.Forms.TextBox()
        Me.ascentpass = New System.Windows.Forms.TextBox()
        Me.hostuser = New System.Windows.Forms.TextBox()
        Me.hostname = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'saveinfo
        '
        Me.saveinfo.Location = New System.Drawing.Point(216, 194)
        Me.saveinfo.Name = "saveinfo"
        Me.saveinfo.Size = New System.Drawing.Size(75, 23)
        Me.saveinfo.TabIndex = 16
        Me.saveinfo.Text = "SAVE"
        Me.saveinfo.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "Port :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 161)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 14
        Me.Label4.Text = "Database Name :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 124)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(61, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Host Pass :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Host User :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Hostname / IP :"
        '
        'portid
        '
        Me.portid.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "portid", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.portid.Location = New System.Drawing.Point(108, 49)
        Me.portid.Name = "portid"
        Me.portid.Size = New System.Drawing.Size(181, 20)
        Me.portid.TabIndex = 21
        Me.portid.Text = My.MySettings.Default.portid
        Me.portid.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'databasename
        '
        Me.databasename.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "databasename", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.databasename.Location = New System.Drawing.Point(108, 158)
        Me.databasename.Name = "databasename"
        Me.databasename.Size = New System.Drawing.Size(181, 20)
        Me.databasename.TabIndex = 20
        Me.databasename.Text = My.MySettings.Default.databasename
        Me.databasename.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ascentpass
        '
        Me.ascentpass.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "ascentpass", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ascentpass.Location = New System.Drawing.Point(108, 121)
        Me.ascentpass.Name = "ascentpass"
        Me.ascentpass.Size = New System.Drawing.Size(181, 20)
        Me.ascentpass.TabIndex = 19
        Me.ascentpass.Text = My.MySettings.Default.ascentpass
        Me.ascentpass.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hostuser
        '
        Me.hostuser.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "hostuser", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.hostuser.Location = New System.Drawing.Point(108, 85)
        Me.hostuser.Name = "hostuser"
        Me.hostuser.Size = New System.Drawing.Size(181, 20)
        Me.hostuser.TabIndex = 18
        Me.hostuser.Text = My.MySettings.Default.hostuser
        Me.hostuser.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hostname
        '
        Me.hostname.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "hostname", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.hostname.Location = New System.Drawing.Point(108, 13)
        Me.hostname.Name = "hostname"
        Me.hostname.Size = New System.Drawing.Size(181, 20)
        Me.hostname.TabIndex = 17
        Me.hostname.Text = My.MySettings.Default.hostname
        Me.hostname.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(304, 226)
        Me.Controls.Add(Me.portid)
        Me.Controls.Add(Me.databasename)
        Me.Controls.Add(Me.ascentpass)
        Me.Controls.Add(Me.hostuser)
        Me.Controls.Add(Me.hostname)
        Me.Controls.Add(Me.saveinfo)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DB Information"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents portid As TextBox
    Friend WithEvents databasename As TextBox
    Friend WithEvents ascentpass As TextBox
    Friend WithEvents hostuser As TextBox
    Friend WithEvents hostname As TextBox
    Friend WithEvents saveinfo As Button
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
End Class

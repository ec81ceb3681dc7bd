<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.searchname = New System.Windows.Forms.TextBox()
        Me.searchitemlevel = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.searchdescription = New System.Windows.Forms.TextBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.searchentrystart = New System.Windows.Forms.TextBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.searchentryend = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.ownsqlselect = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Select Items by : "
        '
        'searchname
        '
        Me.searchname.Location = New System.Drawing.Point(38, 52)
        Me.searchname.Name = "searchname"
        Me.searchname.Size = New System.Drawing.Size(236, 20)
        Me.searchname.TabIndex = 0
        Me.searchname.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'searchitemlevel
        '
        Me.searchitemlevel.Enabled = False
        Me.searchitemlevel.Location = New System.Drawing.Point(296, 52)
        Me.searchitemlevel.Name = "searchitemlevel"
        Me.searchitemlevel.Size = New System.Drawing.Size(124, 20)
        Me.searchitemlevel.TabIndex = 1
        Me.searchitemlevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(296, 29)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(72, 17)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "ItemLevel"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'searchdescription
        '
        Me.searchdescription.Enabled = False
        Me.searchdescription.Location = New System.Drawing.Point(442, 52)
        Me.searchdescription.Name = "searchdescription"
        Me.searchdescription.Size = New System.Drawing.Size(233, 20)
        Me.searchdescription.TabIndex = 2
        Me.searchdescription.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(442, 29)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(79, 17)
        Me.CheckBox3.TabIndex = 9
        Me.CheckBox3.Text = "Description"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'searchentrystart
        '
        Me.searchentrystart.Enabled = False
        Me.searchentrystart.Location = New System.Drawing.Point(701, 52)
        Me.searchentrystart.Name = "searchentrystart"
        Me.searchentrystart.Size = New System.Drawing.Size(71, 20)
        Me.searchentrystart.TabIndex = 3
        Me.searchentrystart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(701, 29)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(95, 17)
        Me.CheckBox4.TabIndex = 10
        Me.CheckBox4.Text = "Entry Between"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'searchentryend
        '
        Me.searchentryend.Enabled = False
        Me.searchentryend.Location = New System.Drawing.Point(778, 52)
        Me.searchentryend.Name = "searchentryend"
        Me.searchentryend.Size = New System.Drawing.Size(71, 20)
        Me.searchentryend.TabIndex = 4
        Me.searchentryend.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(889, 44)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(202, 28)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "SELECT"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.GridColor = System.Drawing.Color.White
        Me.DataGridView1.Location = New System.Drawing.Point(15, 150)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(1157, 509)
        Me.DataGridView1.TabIndex = 11
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 134)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Result of Selection :"
        '
        'Button2
        '
        Me.Button2.Enabled = False
        Me.Button2.Location = New System.Drawing.Point(970, 665)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(202, 31)
        Me.Button2.TabIndex = 6
        Me.Button2.Text = "APPLY THIS AS BASE ITEMS"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(35, 30)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Name (*)"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(120, 126)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1052, 18)
        Me.ProgressBar1.TabIndex = 14
        '
        'ownsqlselect
        '
        Me.ownsqlselect.Location = New System.Drawing.Point(38, 91)
        Me.ownsqlselect.Name = "ownsqlselect"
        Me.ownsqlselect.Size = New System.Drawing.Size(811, 20)
        Me.ownsqlselect.TabIndex = 15
        Me.ownsqlselect.Text = "SELECT * FROM item_template where name like '%test%';"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(889, 86)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(202, 28)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "OWN SQL SELECT"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1184, 705)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ownsqlselect)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.searchentryend)
        Me.Controls.Add(Me.searchentrystart)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.searchdescription)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.searchitemlevel)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.searchname)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Select Items from my database !"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents searchname As TextBox
    Friend WithEvents searchitemlevel As TextBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents searchdescription As TextBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents searchentrystart As TextBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents searchentryend As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents Label2 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents ownsqlselect As TextBox
    Friend WithEvents Button3 As Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ExtendedCostAccessories = New System.Windows.Forms.TextBox()
        Me.ExtendedCostWeapons = New System.Windows.Forms.TextBox()
        Me.ExtendedCostOffSet = New System.Windows.Forms.TextBox()
        Me.ExtendedCOSTSET = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BuildVendors = New System.Windows.Forms.Button()
        Me.itemlevelreq = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.fullsetend = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.fullsetstart = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.entryaccessories = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.entryweapons = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.entryoffset = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.entryset = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Subnameall = New System.Windows.Forms.TextBox()
        Me.MaxLevelCreature = New System.Windows.Forms.TextBox()
        Me.MinLevelCreature = New System.Windows.Forms.TextBox()
        Me.ScaleAccessories = New System.Windows.Forms.TextBox()
        Me.ScaleWeapons = New System.Windows.Forms.TextBox()
        Me.ScaleOffSet = New System.Windows.Forms.TextBox()
        Me.ScaleSet = New System.Windows.Forms.TextBox()
        Me.MorphAccessories = New System.Windows.Forms.TextBox()
        Me.MorphWeapons = New System.Windows.Forms.TextBox()
        Me.MorphOffSet = New System.Windows.Forms.TextBox()
        Me.MorphSet = New System.Windows.Forms.TextBox()
        Me.nameaccessories = New System.Windows.Forms.TextBox()
        Me.nameweapons = New System.Windows.Forms.TextBox()
        Me.nameoffset = New System.Windows.Forms.TextBox()
        Me.nameset = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.rndilvl = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(0, 228)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(746, 20)
        Me.ProgressBar1.TabIndex = 100
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(200, 154)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 13)
        Me.Label15.TabIndex = 99
        Me.Label15.Text = "NPC SubName :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(537, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 13)
        Me.Label14.TabIndex = 98
        Me.Label14.Text = "MaxLevel"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 158)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(92, 13)
        Me.Label13.TabIndex = 97
        Me.Label13.Text = "SELECT Item By :"
        '
        'ExtendedCostAccessories
        '
        Me.ExtendedCostAccessories.Location = New System.Drawing.Point(625, 113)
        Me.ExtendedCostAccessories.Name = "ExtendedCostAccessories"
        Me.ExtendedCostAccessories.Size = New System.Drawing.Size(112, 20)
        Me.ExtendedCostAccessories.TabIndex = 85
        Me.ExtendedCostAccessories.Text = "0"
        Me.ExtendedCostAccessories.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ExtendedCostWeapons
        '
        Me.ExtendedCostWeapons.Location = New System.Drawing.Point(625, 87)
        Me.ExtendedCostWeapons.Name = "ExtendedCostWeapons"
        Me.ExtendedCostWeapons.Size = New System.Drawing.Size(112, 20)
        Me.ExtendedCostWeapons.TabIndex = 84
        Me.ExtendedCostWeapons.Text = "0"
        Me.ExtendedCostWeapons.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ExtendedCostOffSet
        '
        Me.ExtendedCostOffSet.Location = New System.Drawing.Point(625, 61)
        Me.ExtendedCostOffSet.Name = "ExtendedCostOffSet"
        Me.ExtendedCostOffSet.Size = New System.Drawing.Size(112, 20)
        Me.ExtendedCostOffSet.TabIndex = 82
        Me.ExtendedCostOffSet.Text = "0"
        Me.ExtendedCostOffSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ExtendedCOSTSET
        '
        Me.ExtendedCOSTSET.Location = New System.Drawing.Point(625, 35)
        Me.ExtendedCOSTSET.Name = "ExtendedCOSTSET"
        Me.ExtendedCOSTSET.Size = New System.Drawing.Size(112, 20)
        Me.ExtendedCOSTSET.TabIndex = 81
        Me.ExtendedCOSTSET.Text = "0"
        Me.ExtendedCOSTSET.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(622, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(73, 13)
        Me.Label12.TabIndex = 96
        Me.Label12.Text = "ExtendedCost"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(537, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(56, 13)
        Me.Label11.TabIndex = 95
        Me.Label11.Text = "MinLevel :"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(401, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(108, 13)
        Me.Label10.TabIndex = 89
        Me.Label10.Text = "Model ID And Scale :"
        '
        'BuildVendors
        '
        Me.BuildVendors.Location = New System.Drawing.Point(599, 151)
        Me.BuildVendors.Name = "BuildVendors"
        Me.BuildVendors.Size = New System.Drawing.Size(138, 27)
        Me.BuildVendors.TabIndex = 93
        Me.BuildVendors.Text = "Create Vendors"
        Me.BuildVendors.UseVisualStyleBackColor = True
        '
        'itemlevelreq
        '
        Me.itemlevelreq.Location = New System.Drawing.Point(532, 191)
        Me.itemlevelreq.Name = "itemlevelreq"
        Me.itemlevelreq.Size = New System.Drawing.Size(61, 20)
        Me.itemlevelreq.TabIndex = 91
        Me.itemlevelreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(467, 194)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = "ItemLevel :"
        '
        'fullsetend
        '
        Me.fullsetend.Location = New System.Drawing.Point(343, 191)
        Me.fullsetend.Name = "fullsetend"
        Me.fullsetend.Size = New System.Drawing.Size(112, 20)
        Me.fullsetend.TabIndex = 90
        Me.fullsetend.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(240, 194)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(97, 13)
        Me.Label8.TabIndex = 88
        Me.Label8.Text = "Full Set End Entry :"
        '
        'fullsetstart
        '
        Me.fullsetstart.Location = New System.Drawing.Point(118, 191)
        Me.fullsetstart.Name = "fullsetstart"
        Me.fullsetstart.Size = New System.Drawing.Size(112, 20)
        Me.fullsetstart.TabIndex = 87
        Me.fullsetstart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 194)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 13)
        Me.Label7.TabIndex = 79
        Me.Label7.Text = "Full Set Start Entry :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(258, 9)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 71
        Me.Label6.Text = "NPC Name :"
        '
        'entryaccessories
        '
        Me.entryaccessories.Location = New System.Drawing.Point(122, 113)
        Me.entryaccessories.Name = "entryaccessories"
        Me.entryaccessories.Size = New System.Drawing.Size(108, 20)
        Me.entryaccessories.TabIndex = 60
        Me.entryaccessories.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 116)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(103, 13)
        Me.Label5.TabIndex = 69
        Me.Label5.Text = "Accessories ------- +4"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(59, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(180, 13)
        Me.Label4.TabIndex = 66
        Me.Label4.Text = "NPC Entry ( SELECTED MAX Entry )"
        '
        'entryweapons
        '
        Me.entryweapons.Location = New System.Drawing.Point(122, 87)
        Me.entryweapons.Name = "entryweapons"
        Me.entryweapons.Size = New System.Drawing.Size(108, 20)
        Me.entryweapons.TabIndex = 59
        Me.entryweapons.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 13)
        Me.Label3.TabIndex = 64
        Me.Label3.Text = "Weapons ----------- +3"
        '
        'entryoffset
        '
        Me.entryoffset.Location = New System.Drawing.Point(122, 61)
        Me.entryoffset.Name = "entryoffset"
        Me.entryoffset.Size = New System.Drawing.Size(108, 20)
        Me.entryoffset.TabIndex = 58
        Me.entryoffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 13)
        Me.Label2.TabIndex = 61
        Me.Label2.Text = "Armor Off-Set ------+2"
        '
        'entryset
        '
        Me.entryset.Location = New System.Drawing.Point(122, 35)
        Me.entryset.Name = "entryset"
        Me.entryset.Size = New System.Drawing.Size(108, 20)
        Me.entryset.TabIndex = 56
        Me.entryset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 13)
        Me.Label1.TabIndex = 57
        Me.Label1.Text = "Armor Set ----------- +1"
        '
        'Subnameall
        '
        Me.Subnameall.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "Subnameall", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Subnameall.Location = New System.Drawing.Point(291, 151)
        Me.Subnameall.Name = "Subnameall"
        Me.Subnameall.Size = New System.Drawing.Size(164, 20)
        Me.Subnameall.TabIndex = 86
        Me.Subnameall.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.Subnameall
        Me.Subnameall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MaxLevelCreature
        '
        Me.MaxLevelCreature.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "MaxLevelCreature", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MaxLevelCreature.Location = New System.Drawing.Point(540, 113)
        Me.MaxLevelCreature.Name = "MaxLevelCreature"
        Me.MaxLevelCreature.Size = New System.Drawing.Size(39, 20)
        Me.MaxLevelCreature.TabIndex = 80
        Me.MaxLevelCreature.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.MaxLevelCreature
        Me.MaxLevelCreature.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MinLevelCreature
        '
        Me.MinLevelCreature.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "MinLevelCreature", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MinLevelCreature.Location = New System.Drawing.Point(540, 35)
        Me.MinLevelCreature.Name = "MinLevelCreature"
        Me.MinLevelCreature.Size = New System.Drawing.Size(39, 20)
        Me.MinLevelCreature.TabIndex = 78
        Me.MinLevelCreature.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.MinLevelCreature
        Me.MinLevelCreature.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ScaleAccessories
        '
        Me.ScaleAccessories.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "ScaleAccessories", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ScaleAccessories.Location = New System.Drawing.Point(470, 113)
        Me.ScaleAccessories.Name = "ScaleAccessories"
        Me.ScaleAccessories.Size = New System.Drawing.Size(39, 20)
        Me.ScaleAccessories.TabIndex = 77
        Me.ScaleAccessories.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.ScaleAccessories
        Me.ScaleAccessories.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ScaleWeapons
        '
        Me.ScaleWeapons.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "ScaleWeapons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ScaleWeapons.Location = New System.Drawing.Point(470, 87)
        Me.ScaleWeapons.Name = "ScaleWeapons"
        Me.ScaleWeapons.Size = New System.Drawing.Size(39, 20)
        Me.ScaleWeapons.TabIndex = 76
        Me.ScaleWeapons.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.ScaleWeapons
        Me.ScaleWeapons.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ScaleOffSet
        '
        Me.ScaleOffSet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "ScaleOffSet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ScaleOffSet.Location = New System.Drawing.Point(470, 61)
        Me.ScaleOffSet.Name = "ScaleOffSet"
        Me.ScaleOffSet.Size = New System.Drawing.Size(39, 20)
        Me.ScaleOffSet.TabIndex = 75
        Me.ScaleOffSet.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.ScaleOffSet
        Me.ScaleOffSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ScaleSet
        '
        Me.ScaleSet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "ScaleSet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.ScaleSet.Location = New System.Drawing.Point(470, 35)
        Me.ScaleSet.Name = "ScaleSet"
        Me.ScaleSet.Size = New System.Drawing.Size(39, 20)
        Me.ScaleSet.TabIndex = 74
        Me.ScaleSet.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.ScaleSet
        Me.ScaleSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MorphAccessories
        '
        Me.MorphAccessories.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "MorphAccessories", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MorphAccessories.Location = New System.Drawing.Point(404, 113)
        Me.MorphAccessories.Name = "MorphAccessories"
        Me.MorphAccessories.Size = New System.Drawing.Size(60, 20)
        Me.MorphAccessories.TabIndex = 73
        Me.MorphAccessories.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.MorphAccessories
        Me.MorphAccessories.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MorphWeapons
        '
        Me.MorphWeapons.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "MorphWeapons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MorphWeapons.Location = New System.Drawing.Point(404, 87)
        Me.MorphWeapons.Name = "MorphWeapons"
        Me.MorphWeapons.Size = New System.Drawing.Size(60, 20)
        Me.MorphWeapons.TabIndex = 72
        Me.MorphWeapons.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.MorphWeapons
        Me.MorphWeapons.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MorphOffSet
        '
        Me.MorphOffSet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "MorphOffSet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MorphOffSet.Location = New System.Drawing.Point(404, 61)
        Me.MorphOffSet.Name = "MorphOffSet"
        Me.MorphOffSet.Size = New System.Drawing.Size(60, 20)
        Me.MorphOffSet.TabIndex = 70
        Me.MorphOffSet.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.MorphOffSet
        Me.MorphOffSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'MorphSet
        '
        Me.MorphSet.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "MorphSet", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.MorphSet.Location = New System.Drawing.Point(404, 35)
        Me.MorphSet.Name = "MorphSet"
        Me.MorphSet.Size = New System.Drawing.Size(60, 20)
        Me.MorphSet.TabIndex = 68
        Me.MorphSet.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.MorphSet
        Me.MorphSet.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nameaccessories
        '
        Me.nameaccessories.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "nameaccessories", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.nameaccessories.Location = New System.Drawing.Point(261, 113)
        Me.nameaccessories.Name = "nameaccessories"
        Me.nameaccessories.Size = New System.Drawing.Size(112, 20)
        Me.nameaccessories.TabIndex = 67
        Me.nameaccessories.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.nameaccessories
        Me.nameaccessories.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nameweapons
        '
        Me.nameweapons.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "nameweapons", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.nameweapons.Location = New System.Drawing.Point(261, 87)
        Me.nameweapons.Name = "nameweapons"
        Me.nameweapons.Size = New System.Drawing.Size(112, 20)
        Me.nameweapons.TabIndex = 65
        Me.nameweapons.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.nameweapons
        Me.nameweapons.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nameoffset
        '
        Me.nameoffset.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "nameoffset", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.nameoffset.Location = New System.Drawing.Point(261, 61)
        Me.nameoffset.Name = "nameoffset"
        Me.nameoffset.Size = New System.Drawing.Size(112, 20)
        Me.nameoffset.TabIndex = 63
        Me.nameoffset.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.nameoffset
        Me.nameoffset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nameset
        '
        Me.nameset.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "nameset", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.nameset.Location = New System.Drawing.Point(261, 35)
        Me.nameset.Name = "nameset"
        Me.nameset.Size = New System.Drawing.Size(112, 20)
        Me.nameset.TabIndex = 62
        Me.nameset.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.nameset
        Me.nameset.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(599, 181)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(138, 23)
        Me.Button1.TabIndex = 101
        Me.Button1.Text = "Add Items to Vendor"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'rndilvl
        '
        Me.rndilvl.AutoSize = True
        Me.rndilvl.Location = New System.Drawing.Point(507, 161)
        Me.rndilvl.Name = "rndilvl"
        Me.rndilvl.Size = New System.Drawing.Size(86, 17)
        Me.rndilvl.TabIndex = 102
        Me.rndilvl.Text = "Random ILvl"
        Me.rndilvl.UseVisualStyleBackColor = True
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(746, 250)
        Me.Controls.Add(Me.rndilvl)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Subnameall)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.MaxLevelCreature)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ExtendedCostAccessories)
        Me.Controls.Add(Me.ExtendedCostWeapons)
        Me.Controls.Add(Me.ExtendedCostOffSet)
        Me.Controls.Add(Me.ExtendedCOSTSET)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.MinLevelCreature)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.ScaleAccessories)
        Me.Controls.Add(Me.ScaleWeapons)
        Me.Controls.Add(Me.ScaleOffSet)
        Me.Controls.Add(Me.ScaleSet)
        Me.Controls.Add(Me.MorphAccessories)
        Me.Controls.Add(Me.MorphWeapons)
        Me.Controls.Add(Me.MorphOffSet)
        Me.Controls.Add(Me.MorphSet)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.BuildVendors)
        Me.Controls.Add(Me.itemlevelreq)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.fullsetend)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.fullsetstart)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.nameaccessories)
        Me.Controls.Add(Me.nameweapons)
        Me.Controls.Add(Me.nameoffset)
        Me.Controls.Add(Me.nameset)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.entryaccessories)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.entryweapons)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.entryoffset)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.entryset)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Create Vendors"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Subnameall As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents MaxLevelCreature As TextBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents ExtendedCostAccessories As TextBox
    Friend WithEvents ExtendedCostWeapons As TextBox
    Friend WithEvents ExtendedCostOffSet As TextBox
    Friend WithEvents ExtendedCOSTSET As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents MinLevelCreature As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents ScaleAccessories As TextBox
    Friend WithEvents ScaleWeapons As TextBox
    Friend WithEvents ScaleOffSet As TextBox
    Friend WithEvents ScaleSet As TextBox
    Friend WithEvents MorphAccessories As TextBox
    Friend WithEvents MorphWeapons As TextBox
    Friend WithEvents MorphOffSet As TextBox
    Friend WithEvents MorphSet As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents BuildVendors As Button
    Friend WithEvents itemlevelreq As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents fullsetend As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents fullsetstart As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents nameaccessories As TextBox
    Friend WithEvents nameweapons As TextBox
    Friend WithEvents nameoffset As TextBox
    Friend WithEvents nameset As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents entryaccessories As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents entryweapons As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents entryoffset As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents entryset As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents rndilvl As CheckBox
End Class

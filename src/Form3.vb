Imports MySql.Data.MySqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A fixed-size, always-on-top dialog where the user names the tables to work with. Its text
    ''' boxes are bound to application settings: work table, source table, logging table, item
    ''' template, vendor and creature template. FillProgressBar resets ProgressBar1 and then
    ''' advances it step by step to full. Of the action buttons, only Button4 is visible when the
    ''' form opens; the other four start hidden.
    ''' </summary>
    Dim COMMAND As MySqlCommand
    Dim reader As MySqlDataReader
    Dim conn As MySqlConnection

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Dispose sits in Finally so it still runs if disposing the components
            ' throws.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.insertitemstobasetable = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Custom_basefullsetcreatortable = New System.Windows.Forms.Button()
        Me.TrinityItemTempTable = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Loggingtablen = New System.Windows.Forms.Label()
        Me.custom_removertable = New System.Windows.Forms.Button()
        Me.LoggingTable = New System.Windows.Forms.TextBox()
        Me.ExistsTablesLog = New System.Windows.Forms.Label()
        Me.Creature_template = New System.Windows.Forms.TextBox()
        Me.npc_vendor = New System.Windows.Forms.TextBox()
        Me.item_templateofficial = New System.Windows.Forms.TextBox()
        Me.CopyTableFrom = New System.Windows.Forms.TextBox()
        Me.WorkTableName = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(12, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Table for Work :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(12, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Copy Table From  :"
        '
        'insertitemstobasetable
        '
        Me.insertitemstobasetable.Location = New System.Drawing.Point(637, 174)
        Me.insertitemstobasetable.Name = "insertitemstobasetable"
        Me.insertitemstobasetable.Size = New System.Drawing.Size(243, 60)
        Me.insertitemstobasetable.TabIndex = 4
        Me.insertitemstobasetable.Text = "Insert Base items"
        Me.insertitemstobasetable.UseVisualStyleBackColor = True
        Me.insertitemstobasetable.Visible = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(14, 243)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(586, 123)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = resources.GetString("Label3.Text")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(12, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(586, 16)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "IMPORTANT : PLEASE MAKE SURE TO FILL DATABASE INFORMATION BEFORE USING THIS."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label5.Location = New System.Drawing.Point(12, 124)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Item_template table  :"
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(15, 204)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(583, 20)
        Me.ProgressBar1.TabIndex = 10
        '
        'Custom_basefullsetcreatortable
        '
        Me.Custom_basefullsetcreatortable.Location = New System.Drawing.Point(637, 124)
        Me.Custom_basefullsetcreatortable.Name = "Custom_basefullsetcreatortable"
        Me.Custom_basefullsetcreatortable.Size = New System.Drawing.Size(243, 44)
        Me.Custom_basefullsetcreatortable.TabIndex = 11
        Me.Custom_basefullsetcreatortable.Text = "Create Custom_nasefullsetcreator table"
        Me.Custom_basefullsetcreatortable.UseVisualStyleBackColor = True
        Me.Custom_basefullsetcreatortable.Visible = False
        '
        'TrinityItemTempTable
        '
        Me.TrinityItemTempTable.Location = New System.Drawing.Point(637, 72)
        Me.TrinityItemTempTable.Name = "TrinityItemTempTable"
        Me.TrinityItemTempTable.Size = New System.Drawing.Size(243, 46)
        Me.TrinityItemTempTable.TabIndex = 12
        Me.TrinityItemTempTable.Text = "Create TrinityItemTemp"
        Me.TrinityItemTempTable.UseVisualStyleBackColor = True
        Me.TrinityItemTempTable.Visible = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(386, 54)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(209, 30)
        Me.Button4.TabIndex = 13
        Me.Button4.Text = "Create Tables And Insert Base Items"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label6.Location = New System.Drawing.Point(12, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 13)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "npc_vendor table :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label7.Location = New System.Drawing.Point(12, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(125, 13)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = "Creature_template table :"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label8.Location = New System.Drawing.Point(301, 37)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 13)
        Me.Label8.TabIndex = 18
        Me.Label8.Text = "===========>"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.OrangeRed
        Me.Label9.Location = New System.Drawing.Point(301, 63)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(79, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "===========>"
        '
        'Loggingtablen
        '
        Me.Loggingtablen.AutoSize = True
        Me.Loggingtablen.ForeColor = System.Drawing.Color.Red
        Me.Loggingtablen.Location = New System.Drawing.Point(12, 89)
        Me.Loggingtablen.Name = "Loggingtablen"
        Me.Loggingtablen.Size = New System.Drawing.Size(75, 13)
        Me.Loggingtablen.TabIndex = 21
        Me.Loggingtablen.Text = "Logging Table"
        '
        'custom_removertable
        '
        Me.custom_removertable.Location = New System.Drawing.Point(637, 20)
        Me.custom_removertable.Name = "custom_removertable"
        Me.custom_removertable.Size = New System.Drawing.Size(243, 46)
        Me.custom_removertable.TabIndex = 24
        Me.custom_removertable.Text = "Create custom remover"
        Me.custom_removertable.UseVisualStyleBackColor = True
        Me.custom_removertable.Visible = False
        '
        'LoggingTable
        '
        Me.LoggingTable.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "LoggingTable", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.LoggingTable.Location = New System.Drawing.Point(143, 86)
        Me.LoggingTable.Name = "LoggingTable"
        Me.LoggingTable.Size = New System.Drawing.Size(157, 20)
        Me.LoggingTable.TabIndex = 23
        Me.LoggingTable.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.LoggingTable
        Me.LoggingTable.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ExistsTablesLog
        '
        Me.ExistsTablesLog.AutoSize = True
        Me.ExistsTablesLog.ForeColor = System.Drawing.Color.OrangeRed
        Me.ExistsTablesLog.Location = New System.Drawing.Point(301, 89)
        Me.ExistsTablesLog.Name = "ExistsTablesLog"
        Me.ExistsTablesLog.Size = New System.Drawing.Size(79, 13)
        Me.ExistsTablesLog.TabIndex = 22
        Me.ExistsTablesLog.Text = "===========>"
        '
        'Creature_template
        '
        Me.Creature_template.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "Creature_template", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Creature_template.Enabled = False
        Me.Creature_template.Location = New System.Drawing.Point(143, 173)
        Me.Creature_template.Name = "Creature_template"
        Me.Creature_template.Size = New System.Drawing.Size(157, 20)
        Me.Creature_template.TabIndex = 16
        Me.Creature_template.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.Creature_template
        Me.Creature_template.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'npc_vendor
        '
        Me.npc_vendor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "npc_vendor", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.npc_vendor.Enabled = False
        Me.npc_vendor.Location = New System.Drawing.Point(143, 147)
        Me.npc_vendor.Name = "npc_vendor"
        Me.npc_vendor.Size = New System.Drawing.Size(157, 20)
        Me.npc_vendor.TabIndex = 14
        Me.npc_vendor.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.npc_vendor
        Me.npc_vendor.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'item_templateofficial
        '
        Me.item_templateofficial.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "item_template", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.item_templateofficial.Enabled = False
        Me.item_templateofficial.Location = New System.Drawing.Point(143, 121)
        Me.item_templateofficial.Name = "item_templateofficial"
        Me.item_templateofficial.Size = New System.Drawing.Size(157, 20)
        Me.item_templateofficial.TabIndex = 8
        Me.item_templateofficial.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.item_template
        Me.item_templateofficial.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CopyTableFrom
        '
        Me.CopyTableFrom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "CopyTableFrom", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CopyTableFrom.Location = New System.Drawing.Point(143, 60)
        Me.CopyTableFrom.Name = "CopyTableFrom"
        Me.CopyTableFrom.Size = New System.Drawing.Size(157, 20)
        Me.CopyTableFrom.TabIndex = 2
        Me.CopyTableFrom.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.CopyTableFrom
        Me.CopyTableFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'WorkTableName
        '
        Me.WorkTableName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.Trinity_Full_SET_Maker.My.MySettings.Default, "WorkTableName", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WorkTableName.Location = New System.Drawing.Point(143, 34)
        Me.WorkTableName.Name = "WorkTableName"
        Me.WorkTableName.Size = New System.Drawing.Size(157, 20)
        Me.WorkTableName.TabIndex = 0
        Me.WorkTableName.Text = Global.Trinity_Full_SET_Maker.My.MySettings.Default.WorkTableName
        Me.WorkTableName.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(603, 376)
        Me.Controls.Add(Me.custom_removertable)
        Me.Controls.Add(Me.LoggingTable)
        Me.Controls.Add(Me.ExistsTablesLog)
        Me.Controls.Add(Me.Loggingtablen)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Creature_template)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.npc_vendor)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TrinityItemTempTable)
        Me.Controls.Add(Me.Custom_basefullsetcreatortable)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.item_templateofficial)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.insertitemstobasetable)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.CopyTableFrom)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WorkTableName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Create Working Table"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' InitializeComponent assigns these fields. Each bound text box pushes its text back to
    ''' My.MySettings.Default on every change, because the binding uses OnPropertyChanged.
    ''' </summary>
    Friend WithEvents WorkTableName As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents CopyTableFrom As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents insertitemstobasetable As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    ''' <summary>
    ''' This box binds to the "item_template" setting rather than a setting named after the box. It
    ''' is disabled, so it only shows the value.
    ''' </summary>
    Friend WithEvents item_templateofficial As TextBox
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Custom_basefullsetcreatortable As Button
    Friend WithEvents TrinityItemTempTable As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Label6 As Label
    Friend WithEvents npc_vendor As TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Creature_template As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents ExistsTablesLog As Label
    Friend WithEvents Loggingtablen As Label
    Friend WithEvents LoggingTable As TextBox
    Friend WithEvents custom_removertable As Button

    ''' <summary>
    ''' The method runs synchronously, so the caller waits until all 101 steps (0 to 100) have
    ''' finished.
    ''' </summary>
    Private Sub FillProgressBar()
        ' Minimum and Maximum are set before Value because ProgressBar throws
        ' ArgumentOutOfRangeException when Value falls outside that range.
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        ProgressBar1.Enabled = True

        ' i runs 0 to 100 inclusive, so the final step equals Maximum and fills the bar.
        For i As Integer = 0 To 100 Step 1
            ' This empty loop only spends time between steps, so the pause depends on processor
            ' speed rather than a fixed interval.
            For delay As Long = 1 To 500000 Step 1
            Next

            ' Value rises by one on each outer pass, so after i = 50 the bar is half full against
            ' Maximum 100.
            ProgressBar1.Value = i

        Next

    End Sub


    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
    End Sub


End Class

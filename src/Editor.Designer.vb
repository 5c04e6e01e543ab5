<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Editor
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
        Me.FileSelector = New System.Windows.Forms.ListBox()
        Me.CharName = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CharClass = New System.Windows.Forms.TextBox()
        Me.StartingSKI = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StartingMAG = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.StartingSTR = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.StartingSPD = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.StartingWIL = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.StartingVIT = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.StartingHP = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.StartingMove = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GrowthHP = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.GrowthSPD = New System.Windows.Forms.NumericUpDown()
        Me.GrowthMove = New System.Windows.Forms.NumericUpDown()
        Me.GrowthSTR = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GrowthWIL = New System.Windows.Forms.NumericUpDown()
        Me.GrowthMAG = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GrowthVIT = New System.Windows.Forms.NumericUpDown()
        Me.GrowthSKI = New System.Windows.Forms.NumericUpDown()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ManaRage = New System.Windows.Forms.NumericUpDown()
        Me.ManaFocus = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ManaSpirit = New System.Windows.Forms.NumericUpDown()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.Portrait = New System.Windows.Forms.PictureBox()
        Me.BrowseFolder = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.AbilityString = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        CType(Me.StartingSKI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartingMAG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartingSTR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartingSPD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartingWIL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartingVIT, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.StartingHP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartingMove, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GrowthHP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrowthSPD, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrowthMove, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrowthSTR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrowthWIL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrowthMAG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrowthVIT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GrowthSKI, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.ManaRage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ManaFocus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ManaSpirit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Portrait, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'FileSelector
        '
        Me.FileSelector.FormattingEnabled = True
        Me.FileSelector.Location = New System.Drawing.Point(393, 179)
        Me.FileSelector.Name = "FileSelector"
        Me.FileSelector.Size = New System.Drawing.Size(150, 225)
        Me.FileSelector.TabIndex = 0
        '
        'CharName
        '
        Me.CharName.Location = New System.Drawing.Point(69, 13)
        Me.CharName.Name = "CharName"
        Me.CharName.Size = New System.Drawing.Size(150, 20)
        Me.CharName.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Class"
        '
        'CharClass
        '
        Me.CharClass.Location = New System.Drawing.Point(69, 39)
        Me.CharClass.Name = "CharClass"
        Me.CharClass.Size = New System.Drawing.Size(150, 20)
        Me.CharClass.TabIndex = 3
        '
        'StartingSKI
        '
        Me.StartingSKI.Location = New System.Drawing.Point(73, 66)
        Me.StartingSKI.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.StartingSKI.Name = "StartingSKI"
        Me.StartingSKI.Size = New System.Drawing.Size(50, 20)
        Me.StartingSKI.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(29, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 13)
        Me.Label5.TabIndex = 15
        Me.Label5.Text = "SKI"
        '
        'StartingMAG
        '
        Me.StartingMAG.Location = New System.Drawing.Point(73, 40)
        Me.StartingMAG.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.StartingMAG.Name = "StartingMAG"
        Me.StartingMAG.Size = New System.Drawing.Size(50, 20)
        Me.StartingMAG.TabIndex = 14
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(29, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "MAG"
        '
        'StartingSTR
        '
        Me.StartingSTR.Location = New System.Drawing.Point(73, 14)
        Me.StartingSTR.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.StartingSTR.Name = "StartingSTR"
        Me.StartingSTR.Size = New System.Drawing.Size(50, 20)
        Me.StartingSTR.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(29, 16)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "STR"
        '
        'StartingSPD
        '
        Me.StartingSPD.Location = New System.Drawing.Point(193, 66)
        Me.StartingSPD.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.StartingSPD.Name = "StartingSPD"
        Me.StartingSPD.Size = New System.Drawing.Size(50, 20)
        Me.StartingSPD.TabIndex = 22
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(149, 68)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = "SPD"
        '
        'StartingWIL
        '
        Me.StartingWIL.Location = New System.Drawing.Point(193, 40)
        Me.StartingWIL.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.StartingWIL.Name = "StartingWIL"
        Me.StartingWIL.Size = New System.Drawing.Size(50, 20)
        Me.StartingWIL.TabIndex = 20
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(149, 42)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 13)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "WIL"
        '
        'StartingVIT
        '
        Me.StartingVIT.Location = New System.Drawing.Point(193, 14)
        Me.StartingVIT.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.StartingVIT.Name = "StartingVIT"
        Me.StartingVIT.Size = New System.Drawing.Size(50, 20)
        Me.StartingVIT.TabIndex = 18
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(149, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(24, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "VIT"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.StartingHP)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.StartingMove)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.StartingSPD)
        Me.GroupBox1.Controls.Add(Me.StartingSTR)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.StartingWIL)
        Me.GroupBox1.Controls.Add(Me.StartingMAG)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.StartingVIT)
        Me.GroupBox1.Controls.Add(Me.StartingSKI)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 87)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(375, 95)
        Me.GroupBox1.TabIndex = 23
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Starting Stats"
        '
        'StartingHP
        '
        Me.StartingHP.Location = New System.Drawing.Point(315, 59)
        Me.StartingHP.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.StartingHP.Name = "StartingHP"
        Me.StartingHP.Size = New System.Drawing.Size(50, 20)
        Me.StartingHP.TabIndex = 26
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(271, 61)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(22, 13)
        Me.Label19.TabIndex = 25
        Me.Label19.Text = "HP"
        '
        'StartingMove
        '
        Me.StartingMove.Location = New System.Drawing.Point(315, 28)
        Me.StartingMove.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.StartingMove.Name = "StartingMove"
        Me.StartingMove.Size = New System.Drawing.Size(50, 20)
        Me.StartingMove.TabIndex = 24
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(271, 30)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(34, 13)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "Move"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.CharName)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.CharClass)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(375, 69)
        Me.GroupBox3.TabIndex = 25
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Character Info"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GrowthHP)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.GrowthSPD)
        Me.GroupBox2.Controls.Add(Me.GrowthMove)
        Me.GroupBox2.Controls.Add(Me.GrowthSTR)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.GrowthWIL)
        Me.GroupBox2.Controls.Add(Me.GrowthMAG)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.GrowthVIT)
        Me.GroupBox2.Controls.Add(Me.GrowthSKI)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 188)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(375, 95)
        Me.GroupBox2.TabIndex = 24
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Growth"
        '
        'GrowthHP
        '
        Me.GrowthHP.Location = New System.Drawing.Point(315, 59)
        Me.GrowthHP.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GrowthHP.Name = "GrowthHP"
        Me.GrowthHP.Size = New System.Drawing.Size(50, 20)
        Me.GrowthHP.TabIndex = 30
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(29, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 13)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "STR"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(271, 61)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(22, 13)
        Me.Label20.TabIndex = 29
        Me.Label20.Text = "HP"
        '
        'GrowthSPD
        '
        Me.GrowthSPD.Location = New System.Drawing.Point(193, 66)
        Me.GrowthSPD.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GrowthSPD.Name = "GrowthSPD"
        Me.GrowthSPD.Size = New System.Drawing.Size(50, 20)
        Me.GrowthSPD.TabIndex = 22
        '
        'GrowthMove
        '
        Me.GrowthMove.Location = New System.Drawing.Point(315, 28)
        Me.GrowthMove.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GrowthMove.Name = "GrowthMove"
        Me.GrowthMove.Size = New System.Drawing.Size(50, 20)
        Me.GrowthMove.TabIndex = 28
        '
        'GrowthSTR
        '
        Me.GrowthSTR.Location = New System.Drawing.Point(73, 14)
        Me.GrowthSTR.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GrowthSTR.Name = "GrowthSTR"
        Me.GrowthSTR.Size = New System.Drawing.Size(50, 20)
        Me.GrowthSTR.TabIndex = 12
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(271, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(34, 13)
        Me.Label21.TabIndex = 27
        Me.Label21.Text = "Move"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(149, 68)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 13)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "SPD"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(29, 42)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 13)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "MAG"
        '
        'GrowthWIL
        '
        Me.GrowthWIL.Location = New System.Drawing.Point(193, 40)
        Me.GrowthWIL.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GrowthWIL.Name = "GrowthWIL"
        Me.GrowthWIL.Size = New System.Drawing.Size(50, 20)
        Me.GrowthWIL.TabIndex = 20
        '
        'GrowthMAG
        '
        Me.GrowthMAG.Location = New System.Drawing.Point(73, 40)
        Me.GrowthMAG.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GrowthMAG.Name = "GrowthMAG"
        Me.GrowthMAG.Size = New System.Drawing.Size(50, 20)
        Me.GrowthMAG.TabIndex = 14
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(149, 42)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(27, 13)
        Me.Label12.TabIndex = 19
        Me.Label12.Text = "WIL"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(29, 68)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 13)
        Me.Label13.TabIndex = 15
        Me.Label13.Text = "SKI"
        '
        'GrowthVIT
        '
        Me.GrowthVIT.Location = New System.Drawing.Point(193, 14)
        Me.GrowthVIT.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GrowthVIT.Name = "GrowthVIT"
        Me.GrowthVIT.Size = New System.Drawing.Size(50, 20)
        Me.GrowthVIT.TabIndex = 18
        '
        'GrowthSKI
        '
        Me.GrowthSKI.Location = New System.Drawing.Point(73, 66)
        Me.GrowthSKI.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GrowthSKI.Name = "GrowthSKI"
        Me.GrowthSKI.Size = New System.Drawing.Size(50, 20)
        Me.GrowthSKI.TabIndex = 16
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(149, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(24, 13)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "VIT"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.ManaRage)
        Me.GroupBox4.Controls.Add(Me.ManaFocus)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.ManaSpirit)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 289)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(375, 100)
        Me.GroupBox4.TabIndex = 26
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Mana"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(103, 16)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(33, 13)
        Me.Label15.TabIndex = 23
        Me.Label15.Text = "Rage"
        '
        'ManaRage
        '
        Me.ManaRage.Location = New System.Drawing.Point(147, 14)
        Me.ManaRage.Name = "ManaRage"
        Me.ManaRage.Size = New System.Drawing.Size(50, 20)
        Me.ManaRage.TabIndex = 24
        '
        'ManaFocus
        '
        Me.ManaFocus.Location = New System.Drawing.Point(147, 66)
        Me.ManaFocus.Name = "ManaFocus"
        Me.ManaFocus.Size = New System.Drawing.Size(50, 20)
        Me.ManaFocus.TabIndex = 28
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(103, 42)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 13)
        Me.Label16.TabIndex = 25
        Me.Label16.Text = "Spirit"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(103, 68)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(36, 13)
        Me.Label17.TabIndex = 27
        Me.Label17.Text = "Focus"
        '
        'ManaSpirit
        '
        Me.ManaSpirit.Location = New System.Drawing.Point(147, 40)
        Me.ManaSpirit.Name = "ManaSpirit"
        Me.ManaSpirit.Size = New System.Drawing.Size(50, 20)
        Me.ManaSpirit.TabIndex = 26
        '
        'SaveButton
        '
        Me.SaveButton.Location = New System.Drawing.Point(393, 407)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(150, 30)
        Me.SaveButton.TabIndex = 27
        Me.SaveButton.Text = "Save"
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'Portrait
        '
        Me.Portrait.Location = New System.Drawing.Point(393, 16)
        Me.Portrait.Name = "Portrait"
        Me.Portrait.Size = New System.Drawing.Size(150, 150)
        Me.Portrait.TabIndex = 28
        Me.Portrait.TabStop = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.AbilityString)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 395)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(375, 42)
        Me.GroupBox5.TabIndex = 29
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Misc"
        '
        'AbilityString
        '
        Me.AbilityString.Location = New System.Drawing.Point(69, 13)
        Me.AbilityString.Name = "AbilityString"
        Me.AbilityString.Size = New System.Drawing.Size(300, 20)
        Me.AbilityString.TabIndex = 2
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(6, 16)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 13)
        Me.Label22.TabIndex = 5
        Me.Label22.Text = "Ability String"
        '
        'Editor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(554, 449)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Portrait)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.FileSelector)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Editor"
        Me.Text = "Character Editor"
        CType(Me.StartingSKI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartingMAG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartingSTR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartingSPD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartingWIL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartingVIT, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.StartingHP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartingMove, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.GrowthHP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrowthSPD, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrowthMove, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrowthSTR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrowthWIL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrowthMAG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrowthVIT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GrowthSKI, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.ManaRage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ManaFocus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ManaSpirit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Portrait, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents FileSelector As System.Windows.Forms.ListBox
    Friend WithEvents CharName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CharClass As System.Windows.Forms.TextBox
    Friend WithEvents StartingSKI As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents StartingMAG As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents StartingSTR As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents StartingSPD As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents StartingWIL As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents StartingVIT As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GrowthSPD As System.Windows.Forms.NumericUpDown
    Friend WithEvents GrowthSTR As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GrowthWIL As System.Windows.Forms.NumericUpDown
    Friend WithEvents GrowthMAG As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GrowthVIT As System.Windows.Forms.NumericUpDown
    Friend WithEvents GrowthSKI As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ManaRage As System.Windows.Forms.NumericUpDown
    Friend WithEvents ManaFocus As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ManaSpirit As System.Windows.Forms.NumericUpDown
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents Portrait As System.Windows.Forms.PictureBox
    Friend WithEvents BrowseFolder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents StartingHP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents StartingMove As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GrowthHP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents GrowthMove As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents AbilityString As System.Windows.Forms.TextBox

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Nitrox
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Nitrox))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ResetAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ButtonExit = New System.Windows.Forms.Button
        Me.GroupBox_Units = New System.Windows.Forms.GroupBox
        Me.RadioButton_Feet = New System.Windows.Forms.RadioButton
        Me.RadioButton_Metres = New System.Windows.Forms.RadioButton
        Me.GroupBox_Water = New System.Windows.Forms.GroupBox
        Me.Label_SG = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.RadioButton_Fresh = New System.Windows.Forms.RadioButton
        Me.RadioButton_Salt = New System.Windows.Forms.RadioButton
        Me.GroupBox_Main = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label_units6 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label_units5 = New System.Windows.Forms.Label
        Me.Label_AP_3 = New System.Windows.Forms.Label
        Me.Label_ppN2_3 = New System.Windows.Forms.Label
        Me.Label_N2percent_3 = New System.Windows.Forms.Label
        Me.Label_EAD_3 = New System.Windows.Forms.Label
        Me.Label_ppO2_3 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox_O2percent_3 = New System.Windows.Forms.TextBox
        Me.TextBox_MOD_3 = New System.Windows.Forms.TextBox
        Me.Button_calculate_3 = New System.Windows.Forms.Button
        Me.Button_reset_3 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label_units4 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label_units3 = New System.Windows.Forms.Label
        Me.Label_AP_2 = New System.Windows.Forms.Label
        Me.Label_ppN2_2 = New System.Windows.Forms.Label
        Me.Label_N2percent_2 = New System.Windows.Forms.Label
        Me.Label_EAD_2 = New System.Windows.Forms.Label
        Me.Label_O2percent_2 = New System.Windows.Forms.Label
        Me.ComboBox_ppO2_2 = New System.Windows.Forms.ComboBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox_MOD_2 = New System.Windows.Forms.TextBox
        Me.Button_calculate_2 = New System.Windows.Forms.Button
        Me.Button_reset_2 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label_units2 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label_units1 = New System.Windows.Forms.Label
        Me.Label_AP_1 = New System.Windows.Forms.Label
        Me.Label_ppN2_1 = New System.Windows.Forms.Label
        Me.Label_N2percent_1 = New System.Windows.Forms.Label
        Me.Label_EAD_1 = New System.Windows.Forms.Label
        Me.Label_MOD_1 = New System.Windows.Forms.Label
        Me.ComboBox_ppO2_1 = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox_O2percent_1 = New System.Windows.Forms.TextBox
        Me.Button_calculate_1 = New System.Windows.Forms.Button
        Me.Button_reset_1 = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.ButtonResetAll = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox_Units.SuspendLayout()
        Me.GroupBox_Water.SuspendLayout()
        Me.GroupBox_Main.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(572, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetAllToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ResetAllToolStripMenuItem
        '
        Me.ResetAllToolStripMenuItem.Name = "ResetAllToolStripMenuItem"
        Me.ResetAllToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.ResetAllToolStripMenuItem.Text = "Reset all"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(117, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'ButtonExit
        '
        Me.ButtonExit.Location = New System.Drawing.Point(485, 333)
        Me.ButtonExit.Name = "ButtonExit"
        Me.ButtonExit.Size = New System.Drawing.Size(75, 23)
        Me.ButtonExit.TabIndex = 5
        Me.ButtonExit.Text = "&Exit"
        Me.ToolTip1.SetToolTip(Me.ButtonExit, "Exit the program")
        Me.ButtonExit.UseVisualStyleBackColor = True
        '
        'GroupBox_Units
        '
        Me.GroupBox_Units.Controls.Add(Me.RadioButton_Feet)
        Me.GroupBox_Units.Controls.Add(Me.RadioButton_Metres)
        Me.GroupBox_Units.Location = New System.Drawing.Point(10, 27)
        Me.GroupBox_Units.Name = "GroupBox_Units"
        Me.GroupBox_Units.Size = New System.Drawing.Size(180, 35)
        Me.GroupBox_Units.TabIndex = 1
        Me.GroupBox_Units.TabStop = False
        Me.GroupBox_Units.Text = "Units"
        '
        'RadioButton_Feet
        '
        Me.RadioButton_Feet.AutoSize = True
        Me.RadioButton_Feet.Location = New System.Drawing.Point(90, 13)
        Me.RadioButton_Feet.Name = "RadioButton_Feet"
        Me.RadioButton_Feet.Size = New System.Drawing.Size(46, 17)
        Me.RadioButton_Feet.TabIndex = 1
        Me.RadioButton_Feet.Text = "Feet"
        Me.ToolTip1.SetToolTip(Me.RadioButton_Feet, "Imperial units.")
        Me.RadioButton_Feet.UseVisualStyleBackColor = True
        '
        'RadioButton_Metres
        '
        Me.RadioButton_Metres.AutoSize = True
        Me.RadioButton_Metres.Checked = True
        Me.RadioButton_Metres.Location = New System.Drawing.Point(15, 13)
        Me.RadioButton_Metres.Name = "RadioButton_Metres"
        Me.RadioButton_Metres.Size = New System.Drawing.Size(57, 17)
        Me.RadioButton_Metres.TabIndex = 0
        Me.RadioButton_Metres.TabStop = True
        Me.RadioButton_Metres.Text = "Metres"
        Me.ToolTip1.SetToolTip(Me.RadioButton_Metres, "Metric units.")
        Me.RadioButton_Metres.UseVisualStyleBackColor = True
        '
        'GroupBox_Water
        '
        Me.GroupBox_Water.Controls.Add(Me.Label_SG)
        Me.GroupBox_Water.Controls.Add(Me.Label1)
        Me.GroupBox_Water.Controls.Add(Me.RadioButton_Fresh)
        Me.GroupBox_Water.Controls.Add(Me.RadioButton_Salt)
        Me.GroupBox_Water.Location = New System.Drawing.Point(200, 27)
        Me.GroupBox_Water.Name = "GroupBox_Water"
        Me.GroupBox_Water.Size = New System.Drawing.Size(360, 35)
        Me.GroupBox_Water.TabIndex = 2
        Me.GroupBox_Water.TabStop = False
        Me.GroupBox_Water.Text = "Water"
        '
        'Label_SG
        '
        Me.Label_SG.AutoSize = True
        Me.Label_SG.Location = New System.Drawing.Point(275, 15)
        Me.Label_SG.Name = "Label_SG"
        Me.Label_SG.Size = New System.Drawing.Size(0, 13)
        Me.Label_SG.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(185, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Specific Gravity:"
        Me.ToolTip1.SetToolTip(Me.Label1, "The specific gravity of the water.")
        '
        'RadioButton_Fresh
        '
        Me.RadioButton_Fresh.AutoSize = True
        Me.RadioButton_Fresh.Location = New System.Drawing.Point(90, 13)
        Me.RadioButton_Fresh.Name = "RadioButton_Fresh"
        Me.RadioButton_Fresh.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton_Fresh.TabIndex = 1
        Me.RadioButton_Fresh.Text = "Fresh"
        Me.ToolTip1.SetToolTip(Me.RadioButton_Fresh, "Fresh water.")
        Me.RadioButton_Fresh.UseVisualStyleBackColor = True
        '
        'RadioButton_Salt
        '
        Me.RadioButton_Salt.AutoSize = True
        Me.RadioButton_Salt.Checked = True
        Me.RadioButton_Salt.Location = New System.Drawing.Point(15, 13)
        Me.RadioButton_Salt.Name = "RadioButton_Salt"
        Me.RadioButton_Salt.Size = New System.Drawing.Size(43, 17)
        Me.RadioButton_Salt.TabIndex = 0
        Me.RadioButton_Salt.TabStop = True
        Me.RadioButton_Salt.Text = "Salt"
        Me.ToolTip1.SetToolTip(Me.RadioButton_Salt, "Salt water.")
        Me.RadioButton_Salt.UseVisualStyleBackColor = True
        '
        'GroupBox_Main
        '
        Me.GroupBox_Main.Controls.Add(Me.GroupBox4)
        Me.GroupBox_Main.Controls.Add(Me.GroupBox3)
        Me.GroupBox_Main.Controls.Add(Me.GroupBox2)
        Me.GroupBox_Main.Location = New System.Drawing.Point(10, 67)
        Me.GroupBox_Main.Name = "GroupBox_Main"
        Me.GroupBox_Main.Size = New System.Drawing.Size(550, 260)
        Me.GroupBox_Main.TabIndex = 3
        Me.GroupBox_Main.TabStop = False
        Me.GroupBox_Main.Text = "Calculations"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label60)
        Me.GroupBox4.Controls.Add(Me.Label59)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.Label_units6)
        Me.GroupBox4.Controls.Add(Me.Label56)
        Me.GroupBox4.Controls.Add(Me.Label55)
        Me.GroupBox4.Controls.Add(Me.Label_units5)
        Me.GroupBox4.Controls.Add(Me.Label_AP_3)
        Me.GroupBox4.Controls.Add(Me.Label_ppN2_3)
        Me.GroupBox4.Controls.Add(Me.Label_N2percent_3)
        Me.GroupBox4.Controls.Add(Me.Label_EAD_3)
        Me.GroupBox4.Controls.Add(Me.Label_ppO2_3)
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.Label22)
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.TextBox_O2percent_3)
        Me.GroupBox4.Controls.Add(Me.TextBox_MOD_3)
        Me.GroupBox4.Controls.Add(Me.Button_calculate_3)
        Me.GroupBox4.Controls.Add(Me.Button_reset_3)
        Me.GroupBox4.Location = New System.Drawing.Point(370, 20)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(170, 230)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Based on MOD and O2%"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(140, 170)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(22, 13)
        Me.Label60.TabIndex = 30
        Me.Label60.Text = "ata"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(140, 145)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(22, 13)
        Me.Label59.TabIndex = 29
        Me.Label59.Text = "ata"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(140, 120)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(15, 13)
        Me.Label58.TabIndex = 28
        Me.Label58.Text = "%"
        '
        'Label_units6
        '
        Me.Label_units6.AutoSize = True
        Me.Label_units6.Location = New System.Drawing.Point(140, 95)
        Me.Label_units6.Name = "Label_units6"
        Me.Label_units6.Size = New System.Drawing.Size(26, 13)
        Me.Label_units6.TabIndex = 27
        Me.Label_units6.Text = "mtrs"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(140, 70)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(22, 13)
        Me.Label56.TabIndex = 26
        Me.Label56.Text = "ata"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(140, 45)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(15, 13)
        Me.Label55.TabIndex = 25
        Me.Label55.Text = "%"
        '
        'Label_units5
        '
        Me.Label_units5.AutoSize = True
        Me.Label_units5.Location = New System.Drawing.Point(140, 20)
        Me.Label_units5.Name = "Label_units5"
        Me.Label_units5.Size = New System.Drawing.Size(26, 13)
        Me.Label_units5.TabIndex = 24
        Me.Label_units5.Text = "mtrs"
        '
        'Label_AP_3
        '
        Me.Label_AP_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label_AP_3.Location = New System.Drawing.Point(90, 167)
        Me.Label_AP_3.Name = "Label_AP_3"
        Me.Label_AP_3.Size = New System.Drawing.Size(50, 20)
        Me.Label_AP_3.TabIndex = 23
        Me.Label_AP_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_ppN2_3
        '
        Me.Label_ppN2_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label_ppN2_3.Location = New System.Drawing.Point(90, 142)
        Me.Label_ppN2_3.Name = "Label_ppN2_3"
        Me.Label_ppN2_3.Size = New System.Drawing.Size(50, 20)
        Me.Label_ppN2_3.TabIndex = 22
        Me.Label_ppN2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_N2percent_3
        '
        Me.Label_N2percent_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label_N2percent_3.Location = New System.Drawing.Point(90, 117)
        Me.Label_N2percent_3.Name = "Label_N2percent_3"
        Me.Label_N2percent_3.Size = New System.Drawing.Size(50, 20)
        Me.Label_N2percent_3.TabIndex = 21
        Me.Label_N2percent_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_EAD_3
        '
        Me.Label_EAD_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label_EAD_3.Location = New System.Drawing.Point(90, 92)
        Me.Label_EAD_3.Name = "Label_EAD_3"
        Me.Label_EAD_3.Size = New System.Drawing.Size(50, 20)
        Me.Label_EAD_3.TabIndex = 20
        Me.Label_EAD_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_ppO2_3
        '
        Me.Label_ppO2_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label_ppO2_3.Location = New System.Drawing.Point(90, 67)
        Me.Label_ppO2_3.Name = "Label_ppO2_3"
        Me.Label_ppO2_3.Size = New System.Drawing.Size(50, 20)
        Me.Label_ppO2_3.TabIndex = 19
        Me.Label_ppO2_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(5, 170)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(47, 13)
        Me.Label23.TabIndex = 17
        Me.Label23.Text = "Max AP:"
        Me.ToolTip1.SetToolTip(Me.Label23, "The ambient pressure at the maximum depth.")
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(5, 145)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(54, 13)
        Me.Label22.TabIndex = 16
        Me.Label22.Text = "Max PN2:"
        Me.ToolTip1.SetToolTip(Me.Label22, "The partial pressure of the Nitrogen component at the maximum depth.")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(5, 120)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(32, 13)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "N2%:"
        Me.ToolTip1.SetToolTip(Me.Label21, "The percentage of Nitrogen in the blend.")
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(5, 95)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(32, 13)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "EAD:"
        Me.ToolTip1.SetToolTip(Me.Label20, "The equivalent air depth at the maximum depth.")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(5, 70)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 13)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "Max PO2:"
        Me.ToolTip1.SetToolTip(Me.Label19, "The Oxygen partial pressure at the maximum depth.")
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Green
        Me.Label18.Location = New System.Drawing.Point(5, 45)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(60, 13)
        Me.Label18.TabIndex = 12
        Me.Label18.Text = "Enter O2%:"
        Me.ToolTip1.SetToolTip(Me.Label18, "The percentage of Oxygen in the blend.")
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Green
        Me.Label17.Location = New System.Drawing.Point(5, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(63, 13)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Enter MOD:"
        Me.ToolTip1.SetToolTip(Me.Label17, "The maximum depth of the dive.")
        '
        'TextBox_O2percent_3
        '
        Me.TextBox_O2percent_3.Location = New System.Drawing.Point(90, 42)
        Me.TextBox_O2percent_3.MaxLength = 2
        Me.TextBox_O2percent_3.Name = "TextBox_O2percent_3"
        Me.TextBox_O2percent_3.Size = New System.Drawing.Size(50, 20)
        Me.TextBox_O2percent_3.TabIndex = 1
        Me.TextBox_O2percent_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox_MOD_3
        '
        Me.TextBox_MOD_3.Location = New System.Drawing.Point(90, 17)
        Me.TextBox_MOD_3.MaxLength = 3
        Me.TextBox_MOD_3.Name = "TextBox_MOD_3"
        Me.TextBox_MOD_3.Size = New System.Drawing.Size(49, 20)
        Me.TextBox_MOD_3.TabIndex = 0
        Me.TextBox_MOD_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_calculate_3
        '
        Me.Button_calculate_3.Location = New System.Drawing.Point(95, 200)
        Me.Button_calculate_3.Name = "Button_calculate_3"
        Me.Button_calculate_3.Size = New System.Drawing.Size(60, 21)
        Me.Button_calculate_3.TabIndex = 3
        Me.Button_calculate_3.Text = "Calculate"
        Me.ToolTip1.SetToolTip(Me.Button_calculate_3, "Calculate values.")
        Me.Button_calculate_3.UseVisualStyleBackColor = True
        '
        'Button_reset_3
        '
        Me.Button_reset_3.Location = New System.Drawing.Point(15, 200)
        Me.Button_reset_3.Name = "Button_reset_3"
        Me.Button_reset_3.Size = New System.Drawing.Size(60, 21)
        Me.Button_reset_3.TabIndex = 2
        Me.Button_reset_3.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.Button_reset_3, "Reset initial values and clear form.")
        Me.Button_reset_3.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label53)
        Me.GroupBox3.Controls.Add(Me.Label52)
        Me.GroupBox3.Controls.Add(Me.Label51)
        Me.GroupBox3.Controls.Add(Me.Label_units4)
        Me.GroupBox3.Controls.Add(Me.Label49)
        Me.GroupBox3.Controls.Add(Me.Label48)
        Me.GroupBox3.Controls.Add(Me.Label_units3)
        Me.GroupBox3.Controls.Add(Me.Label_AP_2)
        Me.GroupBox3.Controls.Add(Me.Label_ppN2_2)
        Me.GroupBox3.Controls.Add(Me.Label_N2percent_2)
        Me.GroupBox3.Controls.Add(Me.Label_EAD_2)
        Me.GroupBox3.Controls.Add(Me.Label_O2percent_2)
        Me.GroupBox3.Controls.Add(Me.ComboBox_ppO2_2)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.TextBox_MOD_2)
        Me.GroupBox3.Controls.Add(Me.Button_calculate_2)
        Me.GroupBox3.Controls.Add(Me.Button_reset_2)
        Me.GroupBox3.Location = New System.Drawing.Point(190, 20)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(170, 230)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Based on MOD and PO2"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(140, 170)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(22, 13)
        Me.Label53.TabIndex = 29
        Me.Label53.Text = "ata"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(140, 145)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(22, 13)
        Me.Label52.TabIndex = 28
        Me.Label52.Text = "ata"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(140, 120)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(15, 13)
        Me.Label51.TabIndex = 27
        Me.Label51.Text = "%"
        '
        'Label_units4
        '
        Me.Label_units4.AutoSize = True
        Me.Label_units4.Location = New System.Drawing.Point(140, 95)
        Me.Label_units4.Name = "Label_units4"
        Me.Label_units4.Size = New System.Drawing.Size(26, 13)
        Me.Label_units4.TabIndex = 26
        Me.Label_units4.Text = "mtrs"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(140, 70)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(15, 13)
        Me.Label49.TabIndex = 25
        Me.Label49.Text = "%"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(140, 45)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(22, 13)
        Me.Label48.TabIndex = 24
        Me.Label48.Text = "ata"
        '
        'Label_units3
        '
        Me.Label_units3.AutoSize = True
        Me.Label_units3.Location = New System.Drawing.Point(140, 20)
        Me.Label_units3.Name = "Label_units3"
        Me.Label_units3.Size = New System.Drawing.Size(26, 13)
        Me.Label_units3.TabIndex = 23
        Me.Label_units3.Text = "mtrs"
        '
        'Label_AP_2
        '
        Me.Label_AP_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label_AP_2.Location = New System.Drawing.Point(90, 167)
        Me.Label_AP_2.Name = "Label_AP_2"
        Me.Label_AP_2.Size = New System.Drawing.Size(50, 20)
        Me.Label_AP_2.TabIndex = 22
        Me.Label_AP_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_ppN2_2
        '
        Me.Label_ppN2_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label_ppN2_2.Location = New System.Drawing.Point(90, 142)
        Me.Label_ppN2_2.Name = "Label_ppN2_2"
        Me.Label_ppN2_2.Size = New System.Drawing.Size(50, 20)
        Me.Label_ppN2_2.TabIndex = 21
        Me.Label_ppN2_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_N2percent_2
        '
        Me.Label_N2percent_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label_N2percent_2.Location = New System.Drawing.Point(90, 117)
        Me.Label_N2percent_2.Name = "Label_N2percent_2"
        Me.Label_N2percent_2.Size = New System.Drawing.Size(50, 20)
        Me.Label_N2percent_2.TabIndex = 20
        Me.Label_N2percent_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_EAD_2
        '
        Me.Label_EAD_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label_EAD_2.Location = New System.Drawing.Point(90, 92)
        Me.Label_EAD_2.Name = "Label_EAD_2"
        Me.Label_EAD_2.Size = New System.Drawing.Size(50, 20)
        Me.Label_EAD_2.TabIndex = 19
        Me.Label_EAD_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_O2percent_2
        '
        Me.Label_O2percent_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label_O2percent_2.Location = New System.Drawing.Point(90, 67)
        Me.Label_O2percent_2.Name = "Label_O2percent_2"
        Me.Label_O2percent_2.Size = New System.Drawing.Size(50, 20)
        Me.Label_O2percent_2.TabIndex = 18
        Me.Label_O2percent_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox_ppO2_2
        '
        Me.ComboBox_ppO2_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_ppO2_2.FormattingEnabled = True
        Me.ComboBox_ppO2_2.Location = New System.Drawing.Point(90, 42)
        Me.ComboBox_ppO2_2.Name = "ComboBox_ppO2_2"
        Me.ComboBox_ppO2_2.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox_ppO2_2.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(5, 170)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(47, 13)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "Max AP:"
        Me.ToolTip1.SetToolTip(Me.Label16, "The ambient pressure at the maximum depth.")
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(5, 145)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(54, 13)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "Max PN2:"
        Me.ToolTip1.SetToolTip(Me.Label15, "The partial pressure of the Nitrogen component at the maximum depth.")
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(5, 120)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 13)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "N2%:"
        Me.ToolTip1.SetToolTip(Me.Label14, "The percentage of Nitrogen in the blend.")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(5, 95)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 13)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "EAD:"
        Me.ToolTip1.SetToolTip(Me.Label13, "The equivalent air depth at the maximum depth.")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(5, 70)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Max O2%:"
        Me.ToolTip1.SetToolTip(Me.Label12, "The maximum percentage of Oxygen in the blend (best mix).")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.ForeColor = System.Drawing.Color.Green
        Me.Label11.Location = New System.Drawing.Point(5, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(81, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Enter max PO2:"
        Me.ToolTip1.SetToolTip(Me.Label11, "The desired maximum O2 partial pressure at the maximum depth.")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Green
        Me.Label10.Location = New System.Drawing.Point(5, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(63, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Enter MOD:"
        Me.ToolTip1.SetToolTip(Me.Label10, "The maximum depth of the dive.")
        '
        'TextBox_MOD_2
        '
        Me.TextBox_MOD_2.Location = New System.Drawing.Point(90, 17)
        Me.TextBox_MOD_2.MaxLength = 3
        Me.TextBox_MOD_2.Name = "TextBox_MOD_2"
        Me.TextBox_MOD_2.Size = New System.Drawing.Size(50, 20)
        Me.TextBox_MOD_2.TabIndex = 0
        Me.TextBox_MOD_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_calculate_2
        '
        Me.Button_calculate_2.Location = New System.Drawing.Point(95, 200)
        Me.Button_calculate_2.Name = "Button_calculate_2"
        Me.Button_calculate_2.Size = New System.Drawing.Size(60, 21)
        Me.Button_calculate_2.TabIndex = 3
        Me.Button_calculate_2.Text = "Calculate"
        Me.ToolTip1.SetToolTip(Me.Button_calculate_2, "Calculate values.")
        Me.Button_calculate_2.UseVisualStyleBackColor = True
        '
        'Button_reset_2
        '
        Me.Button_reset_2.Location = New System.Drawing.Point(15, 200)
        Me.Button_reset_2.Name = "Button_reset_2"
        Me.Button_reset_2.Size = New System.Drawing.Size(60, 21)
        Me.Button_reset_2.TabIndex = 2
        Me.Button_reset_2.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.Button_reset_2, "Reset initial values and clear form.")
        Me.Button_reset_2.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Label_units2)
        Me.GroupBox2.Controls.Add(Me.Label42)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label_units1)
        Me.GroupBox2.Controls.Add(Me.Label_AP_1)
        Me.GroupBox2.Controls.Add(Me.Label_ppN2_1)
        Me.GroupBox2.Controls.Add(Me.Label_N2percent_1)
        Me.GroupBox2.Controls.Add(Me.Label_EAD_1)
        Me.GroupBox2.Controls.Add(Me.Label_MOD_1)
        Me.GroupBox2.Controls.Add(Me.ComboBox_ppO2_1)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.TextBox_O2percent_1)
        Me.GroupBox2.Controls.Add(Me.Button_calculate_1)
        Me.GroupBox2.Controls.Add(Me.Button_reset_1)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 20)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(170, 230)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Based on O2% and PO2"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(140, 170)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(22, 13)
        Me.Label46.TabIndex = 27
        Me.Label46.Text = "ata"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(140, 145)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(22, 13)
        Me.Label45.TabIndex = 26
        Me.Label45.Text = "ata"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(140, 120)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(15, 13)
        Me.Label44.TabIndex = 25
        Me.Label44.Text = "%"
        '
        'Label_units2
        '
        Me.Label_units2.AutoSize = True
        Me.Label_units2.Location = New System.Drawing.Point(140, 95)
        Me.Label_units2.Name = "Label_units2"
        Me.Label_units2.Size = New System.Drawing.Size(26, 13)
        Me.Label_units2.TabIndex = 24
        Me.Label_units2.Text = "mtrs"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(140, 45)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(22, 13)
        Me.Label42.TabIndex = 23
        Me.Label42.Text = "ata"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(140, 20)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(15, 13)
        Me.Label41.TabIndex = 22
        Me.Label41.Text = "%"
        '
        'Label_units1
        '
        Me.Label_units1.AutoSize = True
        Me.Label_units1.Location = New System.Drawing.Point(140, 70)
        Me.Label_units1.Name = "Label_units1"
        Me.Label_units1.Size = New System.Drawing.Size(26, 13)
        Me.Label_units1.TabIndex = 21
        Me.Label_units1.Text = "mtrs"
        '
        'Label_AP_1
        '
        Me.Label_AP_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label_AP_1.Location = New System.Drawing.Point(90, 167)
        Me.Label_AP_1.Name = "Label_AP_1"
        Me.Label_AP_1.Size = New System.Drawing.Size(50, 20)
        Me.Label_AP_1.TabIndex = 20
        Me.Label_AP_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_ppN2_1
        '
        Me.Label_ppN2_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label_ppN2_1.Location = New System.Drawing.Point(90, 142)
        Me.Label_ppN2_1.Name = "Label_ppN2_1"
        Me.Label_ppN2_1.Size = New System.Drawing.Size(50, 20)
        Me.Label_ppN2_1.TabIndex = 19
        Me.Label_ppN2_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_N2percent_1
        '
        Me.Label_N2percent_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label_N2percent_1.Location = New System.Drawing.Point(90, 117)
        Me.Label_N2percent_1.Name = "Label_N2percent_1"
        Me.Label_N2percent_1.Size = New System.Drawing.Size(50, 20)
        Me.Label_N2percent_1.TabIndex = 18
        Me.Label_N2percent_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_EAD_1
        '
        Me.Label_EAD_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label_EAD_1.Location = New System.Drawing.Point(90, 92)
        Me.Label_EAD_1.Name = "Label_EAD_1"
        Me.Label_EAD_1.Size = New System.Drawing.Size(50, 20)
        Me.Label_EAD_1.TabIndex = 17
        Me.Label_EAD_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_MOD_1
        '
        Me.Label_MOD_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label_MOD_1.Location = New System.Drawing.Point(90, 67)
        Me.Label_MOD_1.Name = "Label_MOD_1"
        Me.Label_MOD_1.Size = New System.Drawing.Size(50, 20)
        Me.Label_MOD_1.TabIndex = 16
        Me.Label_MOD_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ComboBox_ppO2_1
        '
        Me.ComboBox_ppO2_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_ppO2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboBox_ppO2_1.FormattingEnabled = True
        Me.ComboBox_ppO2_1.Location = New System.Drawing.Point(90, 42)
        Me.ComboBox_ppO2_1.Name = "ComboBox_ppO2_1"
        Me.ComboBox_ppO2_1.Size = New System.Drawing.Size(50, 21)
        Me.ComboBox_ppO2_1.TabIndex = 1
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Green
        Me.Label9.Location = New System.Drawing.Point(5, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(81, 13)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Enter max PO2:"
        Me.ToolTip1.SetToolTip(Me.Label9, "The desired maximum O2 partial pressure at the maximum depth.")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 170)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(47, 13)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Max AP:"
        Me.ToolTip1.SetToolTip(Me.Label8, "The ambient pressure at the maximum depth.")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(5, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 13)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Max PN2:"
        Me.ToolTip1.SetToolTip(Me.Label7, "The partial pressure of the Nitrogen component at the maximum depth.")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(5, 120)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "N2%:"
        Me.ToolTip1.SetToolTip(Me.Label6, "The percentage of Nitrogen in the blend.")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(5, 95)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(32, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "EAD:"
        Me.ToolTip1.SetToolTip(Me.Label5, "The equivalent air depth at the maximum depth.")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(5, 70)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(35, 13)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "MOD:"
        Me.ToolTip1.SetToolTip(Me.Label4, "The maximum depth of the dive.")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Green
        Me.Label3.Location = New System.Drawing.Point(5, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Enter O2%:"
        Me.ToolTip1.SetToolTip(Me.Label3, "The percentage of Oxygen in the blend.")
        '
        'TextBox_O2percent_1
        '
        Me.TextBox_O2percent_1.Location = New System.Drawing.Point(90, 17)
        Me.TextBox_O2percent_1.MaxLength = 2
        Me.TextBox_O2percent_1.Name = "TextBox_O2percent_1"
        Me.TextBox_O2percent_1.Size = New System.Drawing.Size(50, 20)
        Me.TextBox_O2percent_1.TabIndex = 0
        Me.TextBox_O2percent_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button_calculate_1
        '
        Me.Button_calculate_1.Location = New System.Drawing.Point(95, 200)
        Me.Button_calculate_1.Name = "Button_calculate_1"
        Me.Button_calculate_1.Size = New System.Drawing.Size(60, 21)
        Me.Button_calculate_1.TabIndex = 3
        Me.Button_calculate_1.Text = "Calculate"
        Me.ToolTip1.SetToolTip(Me.Button_calculate_1, "Calculate values.")
        Me.Button_calculate_1.UseVisualStyleBackColor = True
        '
        'Button_reset_1
        '
        Me.Button_reset_1.Location = New System.Drawing.Point(15, 200)
        Me.Button_reset_1.Name = "Button_reset_1"
        Me.Button_reset_1.Size = New System.Drawing.Size(60, 22)
        Me.Button_reset_1.TabIndex = 2
        Me.Button_reset_1.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.Button_reset_1, "Reset initial values and clear form.")
        Me.Button_reset_1.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(12, 336)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(362, 15)
        Me.Label24.TabIndex = 6
        Me.Label24.Text = "You must be a qualified Nitrox diver to dive using Nitrox"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ButtonResetAll
        '
        Me.ButtonResetAll.Location = New System.Drawing.Point(400, 333)
        Me.ButtonResetAll.Name = "ButtonResetAll"
        Me.ButtonResetAll.Size = New System.Drawing.Size(75, 23)
        Me.ButtonResetAll.TabIndex = 4
        Me.ButtonResetAll.Text = "&Reset all"
        Me.ButtonResetAll.UseVisualStyleBackColor = True
        '
        'Form_Nitrox
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(572, 366)
        Me.Controls.Add(Me.ButtonResetAll)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.GroupBox_Main)
        Me.Controls.Add(Me.GroupBox_Water)
        Me.Controls.Add(Me.GroupBox_Units)
        Me.Controls.Add(Me.ButtonExit)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form_Nitrox"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recreational Nitrox Calculator ver 3.0"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox_Units.ResumeLayout(False)
        Me.GroupBox_Units.PerformLayout()
        Me.GroupBox_Water.ResumeLayout(False)
        Me.GroupBox_Water.PerformLayout()
        Me.GroupBox_Main.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonExit As System.Windows.Forms.Button
    Friend WithEvents GroupBox_Units As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox_Water As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton_Feet As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Metres As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Fresh As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Salt As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_Main As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button_calculate_3 As System.Windows.Forms.Button
    Friend WithEvents Button_reset_3 As System.Windows.Forms.Button
    Friend WithEvents Button_calculate_2 As System.Windows.Forms.Button
    Friend WithEvents Button_reset_2 As System.Windows.Forms.Button
    Friend WithEvents Button_calculate_1 As System.Windows.Forms.Button
    Friend WithEvents Button_reset_1 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox_O2percent_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_MOD_3 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_ppO2_2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox_MOD_2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox_ppO2_1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox_O2percent_1 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label_MOD_1 As System.Windows.Forms.Label
    Friend WithEvents Label_AP_2 As System.Windows.Forms.Label
    Friend WithEvents Label_ppN2_2 As System.Windows.Forms.Label
    Friend WithEvents Label_N2percent_2 As System.Windows.Forms.Label
    Friend WithEvents Label_EAD_2 As System.Windows.Forms.Label
    Friend WithEvents Label_O2percent_2 As System.Windows.Forms.Label
    Friend WithEvents Label_AP_1 As System.Windows.Forms.Label
    Friend WithEvents Label_ppN2_1 As System.Windows.Forms.Label
    Friend WithEvents Label_N2percent_1 As System.Windows.Forms.Label
    Friend WithEvents Label_EAD_1 As System.Windows.Forms.Label
    Friend WithEvents Label_AP_3 As System.Windows.Forms.Label
    Friend WithEvents Label_ppN2_3 As System.Windows.Forms.Label
    Friend WithEvents Label_N2percent_3 As System.Windows.Forms.Label
    Friend WithEvents Label_EAD_3 As System.Windows.Forms.Label
    Friend WithEvents Label_ppO2_3 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label_units6 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label_units5 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label_units4 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label_units3 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label_units2 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label_units1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonResetAll As System.Windows.Forms.Button
    Friend WithEvents ResetAllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label_SG As System.Windows.Forms.Label

End Class

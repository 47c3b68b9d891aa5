''' <summary>
''' Restores the three calculator panels of Form_Nitrox to their starting inputs and clears their
''' result labels, either one panel at a time or all at once. It also sets the shared water value
''' and metric flag from the unit and water-type radio buttons, then relabels the depth units to
''' match. Other routines set result-label colours, either gray or back to the system text colour.
''' Only WaterDensity reads the radio buttons, and its second half depends on the metric flag
''' written by its first half.
''' </summary>
Module Reset
    Sub reset1()
        With Form_Nitrox
            ' The integer 21 is implicitly converted to the text "21", so panel 1 starts at the
            ' oxygen percentage of air.
            .TextBox_O2percent_1.Text = 21
            ' Focus puts the cursor in the panel's input box so the user can type again right
            ' away.
            .TextBox_O2percent_1.Focus()
            ' Index 8 selects the ninth list entry; setting it throws ArgumentOutOfRangeException
            ' if the list holds fewer than nine items.
            .ComboBox_ppO2_1.SelectedIndex = 8
            ' Restores the default text colour in case another routine recoloured this combo.
            .ComboBox_ppO2_1.ForeColor = SystemColors.WindowText
            .Label_MOD_1.Text = ""
            .Label_EAD_1.Text = ""
            .Label_N2percent_1.Text = ""
            .Label_ppN2_1.Text = ""
            .Label_AP_1.Text = ""
        End With
    End Sub
    Sub reset2()
        With Form_Nitrox
            .TextBox_MOD_2.Clear()
            .TextBox_MOD_2.Focus()
            .ComboBox_ppO2_2.SelectedIndex = 8
            .ComboBox_ppO2_2.ForeColor = SystemColors.WindowText
            .Label_O2percent_2.Text = ""
            .Label_EAD_2.Text = ""
            .Label_N2percent_2.Text = ""
            .Label_ppN2_2.Text = ""
            .Label_AP_2.Text = ""
        End With
    End Sub
    Sub reset3()
        With Form_Nitrox
            .TextBox_MOD_3.Clear()
            .TextBox_MOD_3.Focus()
            ' Panel 3 takes the oxygen percentage as input and shows ppO2 as a label, so there is
            ' no combo to reset here.
            .TextBox_O2percent_3.Text = 21
            .Label_ppO2_3.Text = ""
            .Label_EAD_3.Text = ""
            .Label_N2percent_3.Text = ""
            .Label_ppN2_3.Text = ""
            .Label_AP_3.Text = ""
        End With
    End Sub
    ''' <summary>
    ''' Does the same as reset1, reset2 and reset3 together but moves focus nowhere, so no panel is
    ''' left active.
    ''' </summary>
    Sub resetall()
        With Form_Nitrox
            .Label_MOD_1.Text = ""
            .Label_EAD_1.Text = ""
            .Label_N2percent_1.Text = ""
            .Label_ppN2_1.Text = ""
            .Label_AP_1.Text = ""
            .TextBox_O2percent_1.Text = 21
            .ComboBox_ppO2_1.SelectedIndex = 8
            .ComboBox_ppO2_1.ForeColor = SystemColors.WindowText
            .Label_O2percent_2.Text = ""
            .Label_EAD_2.Text = ""
            .Label_N2percent_2.Text = ""
            .Label_ppN2_2.Text = ""
            .Label_AP_2.Text = ""
            .TextBox_MOD_2.Clear()
            .ComboBox_ppO2_2.SelectedIndex = 8
            .ComboBox_ppO2_2.ForeColor = SystemColors.WindowText
            .Label_ppO2_3.Text = ""
            .Label_EAD_3.Text = ""
            .Label_N2percent_3.Text = ""
            .Label_ppN2_3.Text = ""
            .Label_AP_3.Text = ""
            .TextBox_MOD_3.Clear()
            .TextBox_O2percent_3.Text = 21
        End With
    End Sub
    ''' <summary>
    ''' For example, Metres plus Fresh sets water to 10.3 and metric to True, shows "1.0" and labels
    ''' every unit "mtrs". If none of the four pairs is checked, water and metric keep their
    ''' previous values.
    ''' </summary>
    Sub WaterDensity()
        'for clarity, the variable "metric" indicates the unit of measure: metric = metres, imperial = feet
        'repeat for clarity with the two radiobuttons that show users what unit of measure were selected at startup
        If Form_Nitrox.RadioButton_Metres.Checked = True And Form_Nitrox.RadioButton_Salt.Checked = True Then
            'value of "water" is changed based on measuring unit and water type.
            water = 10
            metric = True
            'the next property is changed for cosmetic reason only.
            Form_Nitrox.Label_SG.Text = "1.03"
        ElseIf Form_Nitrox.RadioButton_Feet.Checked = True And Form_Nitrox.RadioButton_Salt.Checked = True Then
            water = 33
            metric = False
            Form_Nitrox.Label_SG.Text = "1.03" 'cosmetic
        ElseIf Form_Nitrox.RadioButton_Metres.Checked = True And Form_Nitrox.RadioButton_Fresh.Checked = True Then
            water = 10.3
            metric = True
            Form_Nitrox.Label_SG.Text = "1.0" 'cosmetic
        ElseIf Form_Nitrox.RadioButton_Feet.Checked = True And Form_Nitrox.RadioButton_Fresh.Checked = True Then
            water = 34
            metric = False
            Form_Nitrox.Label_SG.Text = "1.0" 'cosmetic
        End If
        'a variation of the above, unit of measure only, no water type is assumed.
        If metric = True Then
            Form_Nitrox.Label_units1.Text = "mtrs"
            Form_Nitrox.Label_units2.Text = "mtrs"
            Form_Nitrox.Label_units3.Text = "mtrs"
            Form_Nitrox.Label_units4.Text = "mtrs"
            Form_Nitrox.Label_units5.Text = "mtrs"
            Form_Nitrox.Label_units6.Text = "mtrs"
        ElseIf metric = False Then
            Form_Nitrox.Label_units1.Text = "feet"
            Form_Nitrox.Label_units2.Text = "feet"
            Form_Nitrox.Label_units3.Text = "feet"
            Form_Nitrox.Label_units4.Text = "feet"
            Form_Nitrox.Label_units5.Text = "feet"
            Form_Nitrox.Label_units6.Text = "feet"
        End If
    End Sub
    'subroutine with text colors
    Sub Labels_DarkGray()
        ' Grays a fixed set of result labels spread over all three panels; the Labels_Reset
        ' routines undo this one panel at a time.
        With Form_Nitrox
            .Label_MOD_1.ForeColor = Color.DarkGray
            .Label_EAD_1.ForeColor = Color.DarkGray
            .Label_O2percent_2.ForeColor = Color.DarkGray
            .Label_EAD_2.ForeColor = Color.DarkGray
            .Label_N2percent_2.ForeColor = Color.DarkGray
            .Label_ppN2_2.ForeColor = Color.DarkGray
            .Label_AP_2.ForeColor = Color.DarkGray
            .Label_ppO2_3.ForeColor = Color.DarkGray
            .Label_EAD_3.ForeColor = Color.DarkGray
            .Label_ppN2_3.ForeColor = Color.DarkGray
            .Label_AP_3.ForeColor = Color.DarkGray
        End With
    End Sub
    Sub Labels_Reset1()
        With Form_Nitrox
            ' SystemColors.ControlText follows the user's Windows theme, unlike a fixed colour.
            .Label_MOD_1.ForeColor = SystemColors.ControlText
            .Label_EAD_1.ForeColor = SystemColors.ControlText
            .Label_N2percent_1.ForeColor = SystemColors.ControlText
            .Label_ppN2_1.ForeColor = SystemColors.ControlText
            .Label_AP_1.ForeColor = SystemColors.ControlText
        End With
    End Sub
    Sub Labels_Reset2()
        With Form_Nitrox
            .Label_O2percent_2.ForeColor = SystemColors.ControlText
            .Label_EAD_2.ForeColor = SystemColors.ControlText
            .Label_N2percent_2.ForeColor = SystemColors.ControlText
            .Label_ppN2_2.ForeColor = SystemColors.ControlText
            .Label_AP_2.ForeColor = SystemColors.ControlText
        End With
    End Sub
    Sub Labels_Reset3()
        With Form_Nitrox
            .Label_ppO2_3.ForeColor = SystemColors.ControlText
            .Label_EAD_3.ForeColor = SystemColors.ControlText
            .Label_N2percent_3.ForeColor = SystemColors.ControlText
            .Label_ppN2_3.ForeColor = SystemColors.ControlText
            .Label_AP_3.ForeColor = SystemColors.ControlText
        End With
    End Sub
End Module

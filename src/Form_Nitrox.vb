Public Class Form_Nitrox

    Private Sub Form_Nitrox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Both lists run from 1.0 to 1.6 in steps of 0.05 and must stay the same. The boxes are
        ' DropDownList, so only these strings can reach Val.
        With ComboBox_ppO2_1.Items
            .Add("1.0")
            .Add("1.05")
            .Add("1.1")
            .Add("1.15")
            .Add("1.2")
            .Add("1.25")
            .Add("1.3")
            .Add("1.35")
            .Add("1.4")
            .Add("1.45")
            .Add("1.5")
            .Add("1.55")
            .Add("1.6")
        End With
        With ComboBox_ppO2_2.Items
            .Add("1.0")
            .Add("1.05")
            .Add("1.1")
            .Add("1.15")
            .Add("1.2")
            .Add("1.25")
            .Add("1.3")
            .Add("1.35")
            .Add("1.4")
            .Add("1.45")
            .Add("1.5")
            .Add("1.55")
            .Add("1.6")
        End With

        ' call the reset sub to initialise the values.
        Reset.WaterDensity()
        Reset.reset1()
        Reset.reset2()
        Reset.reset3()

    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        My.Forms.AboutBox1.ShowDialog()
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clicking selects all the text, so typing replaces the old value instead of adding to it.
    ''' </summary>
    Private Sub TextBox_O2percent_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_O2percent_1.Click
        Me.TextBox_O2percent_1.SelectAll()
    End Sub

    Private Sub TextBox_MOD_2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_MOD_2.Click
        Me.TextBox_MOD_2.SelectAll()
    End Sub

    Private Sub TextBox_MOD_3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_MOD_3.Click
        Me.TextBox_MOD_3.SelectAll()
    End Sub

    Private Sub TextBox_O2percent_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox_O2percent_3.Click
        Me.TextBox_O2percent_3.SelectAll()
    End Sub

    ''' <summary>
    ''' Only digits and control keys such as Backspace get through, so entries are whole numbers.
    ''' MaxLength limits O2% to two digits and MOD to three.
    ''' </summary>
    Private Sub TextBox_O2percent1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_O2percent_1.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_MOD2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_MOD_2.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_MOD3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_MOD_3.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub TextBox_O2percent3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_O2percent_3.KeyPress
        If Not Char.IsDigit(e.KeyChar) And Not Char.IsControl(e.KeyChar) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Button_reset_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_reset_1.Click
        Reset.reset1()
    End Sub

    Private Sub Button_reset_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_reset_2.Click
        Reset.reset2()
    End Sub

    Private Sub Button_reset_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_reset_3.Click
        Reset.reset3()
    End Sub

    Private Sub ButtonResetAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonResetAll.Click
        ' Setting Checked in code raises CheckedChanged, not Click, so the radio Click handlers
        ' below do not run here and WaterDensity is called directly.
        Call Reset.resetall()
        RadioButton_Metres.Checked = True
        RadioButton_Salt.Checked = True
        Call Reset.WaterDensity()
    End Sub

    Private Sub ResetAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetAllToolStripMenuItem.Click
        Call Reset.resetall()
        RadioButton_Metres.Checked = True
        RadioButton_Salt.Checked = True
        Call Reset.WaterDensity()
    End Sub

    Private Sub Button_calculate_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_calculate_1.Click
        ' The empty check must come before the range test, because Val reads empty text as 0 and
        ' the range message would be shown instead.
        If TextBox_O2percent_1.Text = "" Then
            ' Error message and return focus with O2% value is missing.
            MessageBox.Show("You must enter a value for O2%", "O2% value missing", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            TextBox_O2percent_1.Focus()
            TextBox_O2percent_1.SelectAll()
            Exit Sub
        End If
        ' O2% is accepted only from 21 to 40; the same limits apply in area 3.
        If Val(TextBox_O2percent_1.Text) < 21 Or Val(TextBox_O2percent_1.Text) > 40 Then
            ' Error message and return focus with O2% value outside limits.
            MessageBox.Show("Enter an O2% of between 21% and 40%", "O2% value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            TextBox_O2percent_1.Focus()
            TextBox_O2percent_1.SelectAll()
            Exit Sub
        End If


        ' Grab the variables entered by the user
        O2percent_1 = Val(TextBox_O2percent_1.Text)
        ' Val always reads "." as the decimal point, whatever the regional settings, so "1.45"
        ' gives 1.45.
        ppO2_1 = Val(ComboBox_ppO2_1.Text)

        ' Values above 1.4 up to the list maximum of 1.6 are accepted but shown in orange. The
        ' colour returns to normal when the box next gets focus.
        If ppO2_1 > 1.4 Then
            ComboBox_ppO2_1.ForeColor = Color.DarkOrange
        End If


        ' Call subroutine to perform the calculations for Area 1.
        Calculations.Area1_Calculations()

        ' Output of values to the form labels.
        Label_MOD_1.Text = MOD_1
        Label_EAD_1.Text = EAD_1
        Label_N2percent_1.Text = N2percent_1
        Label_ppN2_1.Text = ppN2_1
        Label_AP_1.Text = AP_1
        ' reset the form labels
        Reset.Labels_Reset1()

        ' Change colours of the MOD and EAD values to red if they are great than the safe levels.
        If metric And MOD_1 > 40 Then
            Label_MOD_1.ForeColor = Color.Red
        ElseIf Not metric And MOD_1 > 130 Then
            Label_MOD_1.ForeColor = Color.Red
        End If

        If metric And EAD_1 > 40 Then
            Label_EAD_1.ForeColor = Color.Red
        ElseIf Not metric And EAD_1 > 130 Then
            Label_EAD_1.ForeColor = Color.Red
        End If
    End Sub

    Private Sub Button_calculate_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_calculate_2.Click
        ' The empty check must come before the range tests, because Val reads empty text as 0 and
        ' the range message would be shown instead.
        If TextBox_MOD_2.Text = "" Then
            ' Error message and return focus with MOD value is missing.
            MessageBox.Show("You must enter a value for MOD", "MOD value missing", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            TextBox_MOD_2.Focus()
            TextBox_MOD_2.SelectAll()
            Exit Sub
        End If
        ' The MOD must be from 1 to 40 when metric is set, or from 1 to 130 when it is not.
        If metric = True And (Val(TextBox_MOD_2.Text) < 1 Or Val(TextBox_MOD_2.Text) > 40) Then
            ' Error message and return focus with MOD value outside limits.
            MessageBox.Show("Enter a MOD to 40 metres", "MOD input value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            TextBox_MOD_2.Focus()
            TextBox_MOD_2.SelectAll()
            Exit Sub
        End If
        If Not metric And (Val(TextBox_MOD_2.Text) < 1 Or Val(TextBox_MOD_2.Text) > 130) Then
            ' Error message and return focus with MOD value outside limits.
            MessageBox.Show("Enter a MOD to 130 feet", "MOD input value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            TextBox_MOD_2.Focus()
            TextBox_MOD_2.SelectAll()
            Exit Sub
        End If

        ' Grab the varibles entered by the user
        MOD_2 = Val(TextBox_MOD_2.Text)
        ppO2_2 = Val(ComboBox_ppO2_2.Text)

        If ppO2_2 > 1.4 Then
            ComboBox_ppO2_2.ForeColor = Color.DarkOrange
        End If


        ' Call subroutine to perform the calculations for Area 2.
        Calculations.Area2_Calculations()

        ' Output of values to the form labels.
        Label_O2percent_2.Text = O2percent_2
        Label_EAD_2.Text = EAD_2
        Label_N2percent_2.Text = N2percent_2
        Label_ppN2_2.Text = ppN2_2
        Label_AP_2.Text = AP_2
        ' reset the form labels
        Reset.Labels_Reset2()

        ' Change colours of the O2% value to red if it is greater than 40%.
        If O2percent_2 > 40 Then
            Label_O2percent_2.ForeColor = Color.Red
        End If

    End Sub

    Private Sub Button_calculate_3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_calculate_3.Click
        If TextBox_MOD_3.Text = "" Then
            ' Error message and return focus with MOD value is missing.
            MessageBox.Show("You must enter a value for MOD", "MOD value missing", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            TextBox_MOD_3.Focus()
            TextBox_MOD_3.SelectAll()
            Exit Sub
        End If
        If metric = True And (Val(TextBox_MOD_3.Text) < 1 Or Val(TextBox_MOD_3.Text) > 40) Then
            ' Error message and return focus with MOD value outside limits.
            MessageBox.Show("Enter a MOD to 40 metres", "MOD input value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            TextBox_MOD_3.Focus()
            TextBox_MOD_3.SelectAll()
            Exit Sub
        End If
        If Not metric And (Val(TextBox_MOD_3.Text) < 1 Or Val(TextBox_MOD_3.Text) > 130) Then
            ' Error message and return focus with MOD value outside limits.
            MessageBox.Show("Enter a MOD to 130 feet", "MOD input value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            TextBox_MOD_3.Focus()
            TextBox_MOD_3.SelectAll()
            Exit Sub
        End If

        If TextBox_O2percent_3.Text = "" Then
            ' Error message and return focus with O2% value is missing.
            MessageBox.Show("You must enter a value for O2%", "O2% value missing", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            TextBox_O2percent_3.Focus()
            TextBox_O2percent_3.SelectAll()
            Exit Sub
        End If
        If Val(TextBox_O2percent_3.Text) < 21 Or Val(TextBox_O2percent_3.Text) > 40 Then
            ' Error message and return focus with O2% value outside limits.
            MessageBox.Show("Enter an O2% of between 21% and 40%", "O2% value incorrect", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            TextBox_O2percent_3.Focus()
            TextBox_O2percent_3.SelectAll()
            Exit Sub
        End If

        ' Grab the varibles entered by the user
        MOD_3 = Val(TextBox_MOD_3.Text)
        O2percent_3 = Val(TextBox_O2percent_3.Text)

        ' Call subroutine to perform the calculations for Area 3.
        Calculations.Area3_Calculations()

        ' Output of values to the form labels.
        Label_ppO2_3.Text = ppO2_3
        Label_EAD_3.Text = EAD_3
        Label_N2percent_3.Text = N2percent_3
        Label_ppN2_3.Text = ppN2_3
        Label_AP_3.Text = AP_3
        ' reset the form labels
        Reset.Labels_Reset3()

        ' Change colours of the PO2 and EAD values to red or orange if they are greater than the safe levels.
        If ppO2_3 > 1.4 And ppO2_3 <= 1.601 Then
            Label_ppO2_3.ForeColor = Color.DarkOrange
        ElseIf ppO2_3 > 1.6 Then
            Label_ppO2_3.ForeColor = Color.Red
            ' Focus returns to the MOD box so a shallower depth can be entered and the values
            ' worked out again.
            MessageBox.Show("The PO2 value has exceeded 1.6 ata. Please recalulate for a safe value.", "PO2 level dangerous", MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            TextBox_MOD_3.Focus()
            TextBox_MOD_3.SelectAll()
        End If

        If metric And EAD_3 > 40 Then
            Label_EAD_3.ForeColor = Color.Red
        ElseIf Not metric And EAD_3 > 130 Then
            Label_EAD_3.ForeColor = Color.Red
        End If

    End Sub

    ''' <summary>
    ''' A change of units clears every area, because results already shown are in the old units.
    ''' </summary>
    Private Sub RadioButton_Metres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Metres.Click
        Call Reset.WaterDensity()
        Call Reset.resetall()
    End Sub

    Private Sub RadioButton_Feet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Feet.Click
        Call Reset.WaterDensity()
        Call Reset.resetall()
    End Sub

    ''' <summary>
    ''' A change of water type does not clear the areas; only the density is reapplied.
    ''' </summary>
    Private Sub RadioButton_Salt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Salt.Click
        Call Reset.WaterDensity()
    End Sub

    ''' <summary>
    ''' MouseDown fires before Click, so the results are greyed before the new water type is
    ''' applied. Existing values stay visible but are marked as computed with the previous water
    ''' type.
    ''' </summary>
    Private Sub RadioButton_Salt_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RadioButton_Salt.MouseDown
        Call Reset.Labels_DarkGray()
    End Sub

    Private Sub RadioButton_Fresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton_Fresh.Click
        Call Reset.WaterDensity()
    End Sub

    Private Sub RadioButton_Fresh_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RadioButton_Fresh.MouseDown
        Call Reset.Labels_DarkGray()
    End Sub

    ''' <summary>
    ''' Greying the results marks them as stale until Calculate runs again with the new O2%.
    ''' </summary>
    Private Sub TextBox_O2percent_1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_O2percent_1.TextChanged
        TextBox_O2percent_1.ForeColor = SystemColors.WindowText
        Label_MOD_1.ForeColor = Color.DarkGray
        Label_EAD_1.ForeColor = Color.DarkGray
        Label_N2percent_1.ForeColor = Color.DarkGray
        Label_ppN2_1.ForeColor = Color.DarkGray
        Label_AP_1.ForeColor = Color.DarkGray
    End Sub

    ''' <summary>
    ''' N2% is not greyed because it depends only on O2%, which this list does not change.
    ''' </summary>
    Private Sub ComboBox_ppO2_1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_ppO2_1.SelectedIndexChanged
        Label_MOD_1.ForeColor = Color.DarkGray
        Label_EAD_1.ForeColor = Color.DarkGray
        Label_ppN2_1.ForeColor = Color.DarkGray
        Label_AP_1.ForeColor = Color.DarkGray
    End Sub

    Private Sub ComboBox_ppO2_1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_ppO2_1.GotFocus
        ' The colour returns to normal here to clear the orange warning set by Calculate.
        ComboBox_ppO2_1.ForeColor = SystemColors.WindowText
    End Sub

    Private Sub TextBox_MOD_2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_MOD_2.TextChanged
        Label_O2percent_2.ForeColor = Color.DarkGray
        Label_EAD_2.ForeColor = Color.DarkGray
        Label_N2percent_2.ForeColor = Color.DarkGray
        Label_ppN2_2.ForeColor = Color.DarkGray
        Label_AP_2.ForeColor = Color.DarkGray
    End Sub

    ''' <summary>
    ''' Ambient pressure is not greyed because it depends only on the MOD, which this list does not
    ''' change.
    ''' </summary>
    Private Sub ComboBox_ppO2_2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_ppO2_2.SelectedIndexChanged
        Label_O2percent_2.ForeColor = Color.DarkGray
        Label_EAD_2.ForeColor = Color.DarkGray
        Label_N2percent_2.ForeColor = Color.DarkGray
        Label_ppN2_2.ForeColor = Color.DarkGray
    End Sub

    Private Sub ComboBox_ppO2_2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox_ppO2_2.GotFocus
        ComboBox_ppO2_2.ForeColor = SystemColors.WindowText
    End Sub

    ''' <summary>
    ''' N2% is not greyed because it depends only on O2%, not on the MOD.
    ''' </summary>
    Private Sub TextBox_MOD_3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_MOD_3.TextChanged
        Label_ppO2_3.ForeColor = Color.DarkGray
        Label_EAD_3.ForeColor = Color.DarkGray
        Label_ppN2_3.ForeColor = Color.DarkGray
        Label_AP_3.ForeColor = Color.DarkGray
    End Sub

    ''' <summary>
    ''' Ambient pressure is not greyed because it depends only on the MOD, not on O2%.
    ''' </summary>
    Private Sub TextBox_O2percent_3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox_O2percent_3.TextChanged
        Label_ppO2_3.ForeColor = Color.DarkGray
        Label_EAD_3.ForeColor = Color.DarkGray
        Label_N2percent_3.ForeColor = Color.DarkGray
        Label_ppN2_3.ForeColor = Color.DarkGray
    End Sub

End Class

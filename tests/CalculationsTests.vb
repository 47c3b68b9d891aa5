''' <summary>
''' The three Calculate jobs, through the window: the results, the messages and the warnings.
''' </summary>
Public Class CalculationsTests
    Inherits WindowTest

    <Fact>
    Public Sub Area1GivesModEadN2PN2AndAP()
        w.TextBox_O2percent_1.Text = "32"
        w.Button_calculate_1.PerformClick()
        ' With the default ppO2 of 1.4, AP = 1.4 / 0.32 = 4.375 and MOD = 3.375 × 10 = 33.75; EAD
        ' = 0.68 × 43.75 / 0.79 − 10 ≈ 27.66 and ppN2 = 0.68 × 4.375 ≈ 2.98.
        Assert.Equal({"33.75", "27.66", "68", "2.98", "4.38"}, {w.Label_MOD_1.Text, w.Label_EAD_1.Text, w.Label_N2percent_1.Text, w.Label_ppN2_1.Text, w.Label_AP_1.Text})
    End Sub

    <Fact>
    Public Sub Area2GivesBestMixEadN2PN2AndAP()
        w.TextBox_MOD_2.Text = "30"
        w.Button_calculate_2.PerformClick()
        ' AP = 30 / 10 + 1 = 4, so the best mix is 1.4 / 4 = 35% O2, with ppN2 = 0.65 × 4 = 2.6
        ' and EAD = 0.65 × 40 / 0.79 − 10 ≈ 22.91.
        Assert.Equal({"35", "22.91", "65", "2.6", "4"}, {w.Label_O2percent_2.Text, w.Label_EAD_2.Text, w.Label_N2percent_2.Text, w.Label_ppN2_2.Text, w.Label_AP_2.Text})
    End Sub

    <Fact>
    Public Sub Area3GivesPO2EadN2PN2AndAP()
        w.TextBox_MOD_3.Text = "30"
        w.TextBox_O2percent_3.Text = "32"
        w.Button_calculate_3.PerformClick()
        ' AP is 4 again, so ppO2 = 0.32 × 4 = 1.28 and EAD = 0.68 × 40 / 0.79 − 10 ≈ 24.43.
        Assert.Equal({"1.28", "24.43", "68", "2.72", "4"}, {w.Label_ppO2_3.Text, w.Label_EAD_3.Text, w.Label_N2percent_3.Text, w.Label_ppN2_3.Text, w.Label_AP_3.Text})
    End Sub

    <Fact>
    Public Sub FeetChangesOnlyTheDepthConstant()
        w.RadioButton_Feet.PerformClick()
        w.TextBox_MOD_2.Text = "99"
        w.Button_calculate_2.PerformClick()
        ' In feet water is 33, so 99 ft still gives AP = 4 and 35% O2, while EAD = 0.65 × 132 /
        ' 0.79 − 33 ≈ 75.61.
        Assert.Equal({"35", "75.61", "4"}, {w.Label_O2percent_2.Text, w.Label_EAD_2.Text, w.Label_AP_2.Text})
    End Sub

    <Theory>
    <InlineData(1, "", "", "O2% value missing")>
    <InlineData(1, "", "41", "O2% value incorrect")>
    <InlineData(2, "", "", "MOD value missing")>
    <InlineData(2, "41", "", "MOD input value incorrect")>
    <InlineData(3, "", "32", "MOD value missing")>
    <InlineData(3, "0", "32", "MOD input value incorrect")>
    <InlineData(3, "30", "", "O2% value missing")>
    <InlineData(3, "30", "20", "O2% value incorrect")>
    <InlineData(1, "", "abc", "O2% value incorrect")>
    <InlineData(2, "abc", "", "MOD input value incorrect")>
    <InlineData(3, "abc", "32", "MOD input value incorrect")>
    <InlineData(3, "30", "abc", "O2% value incorrect")>
    Public Sub MissingOutOfRangeOrPastedTextInputShowsItsMessage(ByVal area As Integer, ByVal depth As String, ByVal o2 As String, ByVal caption As String)
        ' All four boxes are filled each time but only the chosen area's button is clicked, so
        ' each row tests one area; setting Text directly lets in letters that the key-press guard
        ' would block.
        w.TextBox_O2percent_1.Text = o2
        w.TextBox_MOD_2.Text = depth
        w.TextBox_MOD_3.Text = depth
        w.TextBox_O2percent_3.Text = o2
        Dim button = {w.Button_calculate_1, w.Button_calculate_2, w.Button_calculate_3}(area - 1)
        Assert.Equal(caption, MessageCaption(AddressOf button.PerformClick))
    End Sub

    <Fact>
    Public Sub FeetMODIsCheckedAgainst130()
        w.RadioButton_Feet.PerformClick()
        w.TextBox_MOD_2.Text = "130"
        ' 130 ft opens no message box, so MessageCaption returns Nothing; 131 is rejected.
        Assert.Null(MessageCaption(AddressOf w.Button_calculate_2.PerformClick))
        w.TextBox_MOD_2.Text = "131"
        Assert.Equal("MOD input value incorrect", MessageCaption(AddressOf w.Button_calculate_2.PerformClick))
    End Sub

    <Fact>
    Public Sub UnsafeValuesShowOrangeOrRed()
        w.ComboBox_ppO2_1.SelectedIndex = 9
        w.Button_calculate_1.PerformClick()
        Assert.Equal(Color.DarkOrange, w.ComboBox_ppO2_1.ForeColor)
        w.ComboBox_ppO2_1.SelectedIndex = 8
        w.Button_calculate_1.PerformClick()
        Assert.Equal(Color.Red, w.Label_MOD_1.ForeColor)
        Assert.Equal(Color.Red, w.Label_EAD_1.ForeColor)

        ' At 10 m AP = 2, so the best mix would be 1.4 / 2 = 70% O2, shown in red.
        w.TextBox_MOD_2.Text = "10"
        w.Button_calculate_2.PerformClick()
        Assert.Equal(Color.Red, w.Label_O2percent_2.ForeColor)

        ' 0.36 × 4 gives ppO2 1.44, shown in orange; 40% at 40 m gives 0.40 × 5 = 2.0, which also
        ' opens a message box.
        w.TextBox_MOD_3.Text = "30"
        w.TextBox_O2percent_3.Text = "36"
        w.Button_calculate_3.PerformClick()
        Assert.Equal(Color.DarkOrange, w.Label_ppO2_3.ForeColor)
        w.TextBox_MOD_3.Text = "40"
        w.TextBox_O2percent_3.Text = "40"
        Assert.Equal("PO2 level dangerous", MessageCaption(AddressOf w.Button_calculate_3.PerformClick))
        Assert.Equal(Color.Red, w.Label_ppO2_3.ForeColor)
    End Sub
End Class

''' <summary>
''' The start, units, water, an area's reset, Exit and the input guard.
''' </summary>
Public Class WindowJobsTests
    Inherits WindowTest

    ''' <summary>
    ''' OnCreateMainForm is called through reflection, as the program's start would call it, to show
    ''' that the main form is the same default instance the tests use.
    ''' </summary>
    <Fact>
    Public Sub StartOpensTheDefaultInstanceWithItsDefaults()
        Dim app = Global.Recreational_Nitrox_Calculator.My.MyProject.Application
        Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Assert.Same(w, app.GetType().GetProperty("MainForm", flags).GetValue(app))

        ' These are the same defaults that Reset all and an area's reset bring back in the other
        ' tests.
        Assert.Equal("Recreational Nitrox Calculator ver 3.0", w.Text)
        Assert.Equal("21", w.TextBox_O2percent_1.Text)
        Assert.Equal("21", w.TextBox_O2percent_3.Text)
        Assert.Equal("1.4", w.ComboBox_ppO2_1.Text)
        Assert.Equal("1.4", w.ComboBox_ppO2_2.Text)
        Assert.True(w.RadioButton_Metres.Checked And w.RadioButton_Salt.Checked)
        Assert.Equal("1.03", w.Label_SG.Text)
        Assert.All(UnitLabels(), Sub(text) Assert.Equal("mtrs", text))
    End Sub

    <Fact>
    Public Sub FeetSetsTheConstantAndLabelsAndClearsTheAreas()
        w.TextBox_MOD_2.Text = "30"
        w.Button_calculate_2.PerformClick()
        ' Area 2 is calculated first, so the switch to feet is seen to clear both its input and
        ' its result as well as setting water to 33.
        w.RadioButton_Feet.PerformClick()
        Assert.Equal(33.0!, Declarations.water)
        Assert.False(Declarations.metric)
        Assert.All(UnitLabels(), Sub(text) Assert.Equal("feet", text))
        Assert.Equal("", w.TextBox_MOD_2.Text)
        Assert.Equal("", w.Label_O2percent_2.Text)
    End Sub

    <Fact>
    Public Sub FreshSetsTheGravityAndConstantAndGreysTheResults()
        w.Button_calculate_1.PerformClick()
        ' The mouse-down is raised before PerformClick so the radio button gets the same event
        ' order as a real click; Area 1 was calculated with its defaults so there is a result to
        ' grey.
        Raise(w.RadioButton_Fresh, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        w.RadioButton_Fresh.PerformClick()
        Assert.Equal("1.0", w.Label_SG.Text)
        Assert.Equal(10.3!, Declarations.water)
        Assert.Equal(Color.DarkGray, w.Label_MOD_1.ForeColor)
    End Sub

    <Fact>
    Public Sub AreaResetBringsItsDefaultsBack()
        w.TextBox_O2percent_1.Text = "32"
        w.ComboBox_ppO2_1.SelectedIndex = 12
        w.Button_calculate_1.PerformClick()
        ' A different O2%, a different ppO2 and a calculation come first, so the reset has inputs,
        ' a colour and results to undo.
        w.Button_reset_1.PerformClick()
        Assert.Equal("21", w.TextBox_O2percent_1.Text)
        Assert.Equal("1.4", w.ComboBox_ppO2_1.Text)
        Assert.Equal(SystemColors.WindowText, w.ComboBox_ppO2_1.ForeColor)
        Assert.Equal("", w.Label_MOD_1.Text)
        Assert.Equal("", w.Label_AP_1.Text)
    End Sub

    <Fact>
    Public Sub ExitButtonAndMenuCloseTheWindow()
        w.ButtonExit.PerformClick()
        Assert.True(w.IsDisposed)
        ' Once the first window is disposed, the default instance gives a new form, so the menu's
        ' Exit is tested on a fresh window.
        Dim again = Global.Recreational_Nitrox_Calculator.My.MyProject.Forms.Form_Nitrox
        again.Show()
        again.ExitToolStripMenuItem.PerformClick()
        Assert.True(again.IsDisposed)
    End Sub

    <Fact>
    Public Sub InputBoxesTakeDigitsSelectOnClickAndGreyStaleResults()
        Dim letter As New KeyPressEventArgs("a"c)
        Dim digit As New KeyPressEventArgs("5"c)
        Raise(w.TextBox_MOD_2, "OnKeyPress", letter)
        Raise(w.TextBox_MOD_2, "OnKeyPress", digit)
        Assert.True(letter.Handled)
        Assert.False(digit.Handled)

        ' The click selects the whole default 21, which is two characters.
        Raise(w.TextBox_O2percent_1, "OnClick", EventArgs.Empty)
        Assert.Equal(2, w.TextBox_O2percent_1.SelectionLength)
        w.TextBox_MOD_3.Text = "30"
        w.Button_calculate_3.PerformClick()
        ' Changing the depth greys ppO2, which depends on it, but N2%, which Area3_Calculations
        ' takes from O2% alone, keeps its colour.
        w.TextBox_MOD_3.Text = "20"
        Assert.Equal(Color.DarkGray, w.Label_ppO2_3.ForeColor)
        Assert.Equal(SystemColors.ControlText, w.Label_N2percent_3.ForeColor)
    End Sub
End Class

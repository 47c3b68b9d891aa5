''' <summary>
''' Help > About, and Reset all from the button and the menu.
''' </summary>
Public Class AboutAndResetAllTests
    Inherits WindowTest

    ''' <summary>
    ''' The About box is modal, so OnModal presses the menu item while a timer hands the open box to
    ''' the lambda, which reads the labels and then presses OK itself; without that press the click
    ''' would not return.
    ''' </summary>
    <Fact>
    Public Sub AboutShowsTitleAndVersionAndOKClosesIt()
        Dim about As AboutBox1 = Nothing
        Dim text As String = Nothing
        OnModal(AddressOf w.AboutToolStripMenuItem.PerformClick,
                Sub(box)
                    about = box
                    text = about.Label_Title.Text & " " & about.Label_Version.Text
                    about.OKButton.PerformClick()
                End Sub)
        ' Version.ToString(2) keeps only the major and minor parts, giving 3.0 here next to the
        ' assembly title.
        Assert.Equal("Recreational Nitrox Calculator Version 3.0", text)
        Assert.False(about.Visible)
    End Sub

    <Fact>
    Public Sub ResetAllBringsBackMetresSaltAndTheDefaults()
        ' Each pass first moves away from the defaults (feet, fresh water, edited boxes), so that
        ' both the button and the menu item are shown to restore them.
        For Each clickResetAll In New Action() {AddressOf w.ButtonResetAll.PerformClick, AddressOf w.ResetAllToolStripMenuItem.PerformClick}
            w.RadioButton_Feet.PerformClick()
            w.RadioButton_Fresh.PerformClick()
            w.TextBox_O2percent_1.Text = "32"
            w.TextBox_MOD_2.Text = "30"
            clickResetAll()
            Assert.True(w.RadioButton_Metres.Checked And w.RadioButton_Salt.Checked)
            Assert.Equal(10.0!, Declarations.water)
            Assert.True(Declarations.metric)
            Assert.Equal("1.03", w.Label_SG.Text)
            Assert.All(UnitLabels(), Sub(text) Assert.Equal("mtrs", text))
            Assert.Equal("21", w.TextBox_O2percent_1.Text)
            Assert.Equal("", w.TextBox_MOD_2.Text)
        Next
    End Sub
End Class

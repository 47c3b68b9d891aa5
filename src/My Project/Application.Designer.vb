Namespace My
    ' The start of the Visual Basic application framework: the main window is the default instance
    ' of Form_Nitrox, the one that Reset.vb writes to.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Recreational_Nitrox_Calculator.Form_Nitrox
        End Sub
    End Class
End Namespace

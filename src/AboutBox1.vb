Public Class AboutBox1

    Private Sub AboutBox1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Title and version come from the assembly, so they follow the build file.
        Me.Text = "About " & My.Application.Info.Title
        Me.Label_Title.Text = My.Application.Info.Title
        Me.Label_Version.Text = "Version " & My.Application.Info.Version.ToString(2)
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class

Public Class fm_about

    Private Sub fm_about_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "About " & My.Application.Info.Title
        lbl_title.Text = My.Application.Info.Title
        lbl_version.Text = "Version " & My.Application.Info.Version.ToString()
        lbl_copyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub actionOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionOK.Click
        Me.Close()
    End Sub

End Class

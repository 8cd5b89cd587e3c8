''' <summary>
''' Fills ds_recup_setup when the form loads, and writes it back with Update only from the
''' actionSave button.
''' </summary>
Public Class fm_recuperatesetup

    Private Sub fm_recuperatesetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_recup_setup.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_recup_setup.Update()
    End Sub

End Class

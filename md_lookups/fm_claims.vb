''' <summary>
''' Editing screen that fills ds_lu_claims on load and writes it back only through actionSave.
''' </summary>
Public Class fm_claims

    Private Sub fm_claims_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_lu_claims.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_lu_claims.Update()
    End Sub

End Class

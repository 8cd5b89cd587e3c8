''' <summary>
''' Fills ds_drug_setup when the form loads, and calls Update on it only from actionSave.
''' </summary>
Public Class fm_disorders

    Private Sub fm_disorders_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_drug_setup.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_drug_setup.Update()
    End Sub

End Class

''' <summary>
''' Fills ds_gen_studies when the form loads and writes its pending changes back with Update when
''' actionSave is clicked.
''' </summary>
Public Class fm_gen_studies

    Private Sub fm_gen_studies_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_gen_studies.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_gen_studies.Update()
    End Sub

End Class

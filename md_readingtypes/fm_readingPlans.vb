''' <summary>
''' Fills ds_ReadingPlans when the form loads and writes its pending changes back with Update when
''' actionSave is clicked.
''' </summary>
Public Class fm_readingPlans

    Private Sub fm_readingPlans_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_ReadingPlans.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_ReadingPlans.Update()
    End Sub

End Class

''' <summary>
''' Fills ds_supplement_result when the form loads and writes its pending changes back with Update
''' when actionSave is clicked.
''' </summary>
Public Class fm_testgroupresults

    Private Sub fm_testgroupresults_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_supplement_result.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_supplement_result.Update()
    End Sub

End Class

''' <summary>
''' Fills ds_testgroups when the form loads and writes its pending changes back with Update when
''' actionSave is clicked.
''' </summary>
Public Class fm_testgroup

    Private Sub fm_testgroup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_testgroups.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_testgroups.Update()
    End Sub

End Class

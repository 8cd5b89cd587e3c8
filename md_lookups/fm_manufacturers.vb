''' <summary>
''' Fills ds_lu_manuf when the form loads and writes its pending changes back with Update when
''' actionSave is clicked.
''' </summary>
Public Class fm_manufacturers

    Private Sub fm_manufacturers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ds_lu_manuf.Fill()
    End Sub

    Private Sub actionSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles actionSave.Click
        ds_lu_manuf.Update()
    End Sub

End Class

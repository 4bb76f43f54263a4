Public Class frmModifiche

    ''' <summary>
    ''' ClearBeforeFill is set, so the table is emptied before loading.
    ''' </summary>
    Private Sub frmModifiche_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.FrazioniTableAdapter.Fill(Me.FrazioniDataSet.Frazioni)

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Validate then EndEdit push the grid's pending cell edit into the table; without them
        ' Update would miss it.
        Validate()
        Me.FrazioniBindingSource.EndEdit()
        Me.FrazioniTableAdapter.Update(Me.FrazioniDataSet.Frazioni)
        DialogResult = DialogResult.OK
        Close()
    End Sub

    Private Sub btnAnnulla_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnnulla.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub
End Class

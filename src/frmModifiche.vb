Public Class frmModifiche

    ''' <summary>
    ''' ClearBeforeFill is set, so the table is emptied before loading.
    ''' </summary>
    Private Sub frmModifiche_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's grid mishandles its new-row line: a fill turns it into a pending blank row that Ok
        ' saves, and typing into it crashes. Rows are added with BindingNavigatorAddNewItem.
        Me.FrazioniDataGridView.AllowUserToAddRows = False
        Me.FrazioniTableAdapter.Fill(Me.FrazioniDataSet.Frazioni)

    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' Validate then EndEdit push the grid's pending cell edit into the table; without them
        ' Update would miss it. Mono's Validate does nothing, so the grid ends its edit itself.
        Validate()
        Me.FrazioniDataGridView.EndEdit()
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

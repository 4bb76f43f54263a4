''' <summary>
''' Search form: fills the hamlet table by hamlet or by municipality and reports the match count in
''' the status bar.
''' </summary>
Public Class frmFrazioni
    '-------------------------------------------------------------------------------------------------
    ' APPLICAZIONE : Frazioni
    ' DESCRIZIONE  : Mostra le frazioni ed i comuni collegati
    '-------------------------------------------------------------------------------------------------

#Region " Oggetti - Form "

    Private Sub frmFrazioni_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono lays a ToolStripTextBox out at its TextBox's preferred width, 0 while the box is empty:
        ' the minimum keeps it at its designed width.
        txtCriterio.TextBox.MinimumSize = New Size(250, 0)

        ' Selezione della casella di ricerca
        txtCriterio.SelectAll()
        txtCriterio.Focus()

        ' Impostazione dell'area di ricerca
        cbTipoCriterio.SelectedIndex = 0

        ' Messaggio della barra di stato
        BarraDiStato("Pronto", "")
    End Sub

    Private Sub btnCerca_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCerca.Click
        ' Inizio ricerca
        Cerca()
    End Sub

    Private Sub txtCriterio_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCriterio.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Inizio ricerca
            Cerca()
        End If
    End Sub

    Private Sub CopiaToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopiaToolStripMenuItem.Click
        ' Copia negli appunti il contenuto della griglia
        Dim Contenuto As DataObject = FrazioniDataGridView.GetClipboardContent()
        ' GetClipboardContent returns Nothing when no cell is selected, and SetText rejects an
        ' empty string.
        If Contenuto IsNot Nothing AndAlso Not String.IsNullOrEmpty(Contenuto.GetText()) Then
            My.Computer.Clipboard.SetText(Contenuto.GetText())
        End If
    End Sub

    Private Sub FrazioniDataGridView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles FrazioniDataGridView.KeyDown
        ' Mono registers a menu shortcut only when it is set before the item joins its menu, so
        ' the menu's Ctrl+C reaches the grid as a plain key.
        If e.KeyData = CopiaToolStripMenuItem.ShortcutKeys Then CopiaToolStripMenuItem.PerformClick()
    End Sub

    Private Sub btnModifiche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModifiche.Click
        ' Mostra il form per le modifiche al database delle frazioni
        frmModifiche.ShowDialog()
    End Sub

    Private Sub btnLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLink.Click
        ' Apertura del browser sul sito ufficiale
        ' Mono cannot shell-execute an address on Linux, so there the desktop's opener is handed it.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            System.Diagnostics.Process.Start("xdg-open", "http://www.pelvotro.it")
        Else
            System.Diagnostics.Process.Start("http://www.pelvotro.it")
        End If
    End Sub

    Private Sub btnEsci_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEsci.Click
        Application.Exit()
    End Sub

#End Region

#Region " Subs - Ricerca "

    ''' <summary>
    ''' Runs on the UI thread. A failed fill shows its message, and the match count is still
    ''' reported afterwards.
    ''' </summary>
    Private Sub Cerca()
        Dim ErroreRicerca As Exception
        Dim RigheTrovate As Integer

        ' Inizio ricerca

        ' Setta il cursore come 'occupato'
        Me.Cursor = Cursors.WaitCursor

        ' Converte la ricerca in maiuscolo
        txtCriterio.Text = UCase(txtCriterio.Text)

        ' Disabilitazione controlli
        txtCriterio.Enabled = False
        cbTipoCriterio.Enabled = False
        btnCerca.Enabled = False

        ' Stato
        BarraDiStato("Ricerca in corso...", "")

        ' Ricerca
        Try
            ' Impostazione della ricerca
            Select Case cbTipoCriterio.SelectedIndex

                ' Indexes 0 and 1 follow the order of the combo items "Frazioni" and "Comuni".
                Case 0 ' Ricerca in frazione
                    ' Cerca in frazione
                    FrazioniTableAdapter.FillByFrazione(Me.FrazioniDataSet.Frazioni, txtCriterio.Text)

                Case 1 ' Ricerca in comune
                    ' Cerca in comune
                    FrazioniTableAdapter.FillByComune(Me.FrazioniDataSet.Frazioni, txtCriterio.Text)

                ' Reached when SelectedIndex is -1, for example after the user types into the
                ' combo.
                Case Else ' Non impostato, errore
                    MessageBox.Show("Impossibile effettuare la ricerca in '" & cbTipoCriterio.Text & "'.", "Attenzione")

                    cbTipoCriterio.SelectedIndex = 0

                    ' Ricerca non possibile
                    txtCriterio.Enabled = True
                    cbTipoCriterio.Enabled = True
                    btnCerca.Enabled = True

                    ' Stato
                    BarraDiStato("Pronto", "")

                    ' Exit Sub skips the common restore below, so this branch re-enables the
                    ' controls and resets the cursor itself.
                    Me.Cursor = Cursors.Default

                    ' Esce
                    Exit Sub

            End Select

        Catch ErroreRicerca
            ' Mostra l'errore
            MessageBox.Show(ErroreRicerca.Message)
        End Try

        ' Test righe trovate
        RigheTrovate = Me.FrazioniDataGridView.RowCount

        ' AllowUserToAddRows is False, so no placeholder row inflates this count.
        Select Case RigheTrovate
            Case 0 ' Nessuna riga trovata
                BarraDiStato("Pronto", "Nessuna corrispondenta trovata per la ricerca di '" & txtCriterio.Text & "' in " & cbTipoCriterio.SelectedItem.ToString)
            Case 1 ' Una singola riga trovata
                BarraDiStato("Pronto", "Trovata 1 corrispondenza per la ricerca di '" & txtCriterio.Text & "' in " & cbTipoCriterio.SelectedItem.ToString)
            Case Else ' Numerose righe trovate
                ' FormatNumber groups digits by regional settings, so 1234 shows as "1.234" under
                ' Italian settings.
                BarraDiStato("Pronto", "Trovate " & FormatNumber(RigheTrovate, 0) & " corrispondenze per la ricerca di '" & txtCriterio.Text & "' in " & cbTipoCriterio.SelectedItem.ToString)
        End Select

        ' Riabilitazione dei comandi
        txtCriterio.Enabled = True
        cbTipoCriterio.Enabled = True
        btnCerca.Enabled = True

        ' Selezione testo
        txtCriterio.SelectAll()
        ' Focus only works on an enabled control, so this must follow the re-enabling above.
        txtCriterio.Focus()

        ' Ripristino del cursore
        Me.Cursor = Cursors.Default
    End Sub

#End Region

#Region " Subs - Varie "

    Private Sub BarraDiStato(ByVal Stato As String, ByVal Info As String)
        lblStatoSx.Text = Stato
        lblStatoDx.Text = Info

        ' Forces a repaint so "Ricerca in corso..." appears before the blocking fill starts.
        statoFrazioni.Refresh()
    End Sub

#End Region

End Class

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program the way it starts itself, through its application framework's Run, or shows
''' the main window directly, and checks the window's state as first shown.
''' </summary>
Public Class AvvioTests

    <Fact>
    Sub IlProgrammaSiAvviaPronto()
        ' With no rows the test still gets its own copy of the data file in a fresh folder, so no
        ' earlier test's inserts can leak in.
        NuovoDatabase()
        Dim stato As String = Nothing, dove As String = Nothing
        ' The handler must be registered before Run, because Run blocks until the window closes;
        ' it fires inside the program's own loop, captures the labels and closes the window so
        ' that Run returns.
        AlPrimoIdle(Sub()
                        Dim finestra = Global.Frazioni.My.MyProject.Forms.frmFrazioni
                        stato = finestra.lblStatoSx.Text
                        dove = finestra.cbTipoCriterio.Text
                        finestra.Close()
                    End Sub)
        Global.Frazioni.My.MyProject.Application.Run(New String() {})
        ' The values were captured in the closure while the window was alive; after Run returns
        ' they are only read here.
        Assert.Equal("Pronto", stato)
        Assert.Equal("Frazioni", dove)
    End Sub

    <Fact>
    Sub ChiudiTerminaIlProgramma()
        NuovoDatabase()
        ' Starts False, so the test also fails if the idle handler never runs.
        Dim chiusa As Boolean
        AlPrimoIdle(Sub()
                        Dim finestra = Global.Frazioni.My.MyProject.Forms.frmFrazioni
                        finestra.btnEsci.PerformClick()
                        ' A modelessly shown form is disposed when it closes, so IsDisposed tells
                        ' whether the button really closed the window.
                        chiusa = finestra.IsDisposed
                        ' Should Chiudi fail, the window is closed here so that Run still returns.
                        If Not chiusa Then finestra.Close()
                    End Sub)
        Global.Frazioni.My.MyProject.Application.Run(New String() {})
        Assert.True(chiusa)
    End Sub

    <Fact>
    Sub LaCasellaDiRicercaHaLarghezza()
        NuovoDatabase()
        Dim finestra = FinestraPrincipale()
        ' txtCriterio hosts a TextBox, so both the tool strip item and the control inside it are
        ' checked to have been given a width.
        Assert.True(finestra.txtCriterio.Width > 0)
        Assert.True(finestra.txtCriterio.TextBox.Width > 0)
        finestra.Close()
    End Sub

End Class

Public Class RicercaTests

    <Fact>
    Sub CercaPerFrazione()
        ' Two hamlets begin with "Borg" and one contains "Olmo"; all three share the province, so
        ' only the hamlet name separates them.
        NuovoDatabase({"Borgo San Dalmazzo", "Cuneo", "CN"}, {"Madonna dell'Olmo", "Cuneo", "CN"}, {"Borgata Ruà", "Alba", "CN"})
        Dim finestra = FinestraPrincipale()
        ' The status repeats the criterion in upper case ("zzz" becomes 'ZZZ') and changes wording
        ' with the count: one match reads "Trovata 1 corrispondenza", two read "Trovate 2
        ' corrispondenze".
        Assert.Equal("Nessuna corrispondenta trovata per la ricerca di 'ZZZ' in Frazioni", Cerca(finestra, "zzz"))
        Assert.Empty(Frazioni(finestra))
        Assert.Equal("Trovata 1 corrispondenza per la ricerca di 'OLMO' in Frazioni", Cerca(finestra, "olmo"))
        Assert.Equal({"Madonna dell'Olmo"}, Frazioni(finestra))
        Assert.Equal("Trovate 2 corrispondenze per la ricerca di 'BORG' in Frazioni", Cerca(finestra, "borg"))
        ' The expected order is the insertion order, not alphabetical; sorted by name, "Borgata
        ' Ruà" would come first.
        Assert.Equal({"Borgo San Dalmazzo", "Borgata Ruà"}, Frazioni(finestra))
        ' Letters beyond ASCII match whatever their case.
        Assert.Equal("Trovata 1 corrispondenza per la ricerca di 'RUÀ' in Frazioni", Cerca(finestra, "ruà"))
        ' Once the search has finished, the left status label is back at "Pronto".
        Assert.Equal("Pronto", finestra.lblStatoSx.Text)
        finestra.Close()
    End Sub

    <Fact>
    Sub CercaPerComune()
        ' "Cuneo Vecchia" contains the word but lies in Alba, so a search by comune must skip it
        ' and find 2 rows, not 3.
        NuovoDatabase({"Borgo San Dalmazzo", "Cuneo", "CN"}, {"Madonna dell'Olmo", "Cuneo", "CN"}, {"Cuneo Vecchia", "Alba", "CN"}, {"Vecchiazzano", "Forlì", "FC"})
        Dim finestra = FinestraPrincipale()
        ' Index 1 switches the search to the comune column, which the status names "Comuni".
        finestra.cbTipoCriterio.SelectedIndex = 1
        Assert.Equal("Trovate 2 corrispondenze per la ricerca di 'CUNEO' in Comuni", Cerca(finestra, "cuneo"))
        Assert.Equal({"Borgo San Dalmazzo", "Madonna dell'Olmo"}, Frazioni(finestra))
        ' "forlì" must come back as 'FORLÌ', so upper-casing covers the accented letter too.
        Assert.Equal("Trovata 1 corrispondenza per la ricerca di 'FORLÌ' in Comuni", Cerca(finestra, "forlì"))
        finestra.Close()
    End Sub

    <Fact>
    Sub CercaDoveNonPrevistoAvvisaERipristina()
        NuovoDatabase({"Borgo San Dalmazzo", "Cuneo", "CN"})
        Dim finestra = FinestraPrincipale()
        ' Typing into "dove" leaves it with no item selected.
        finestra.cbTipoCriterio.SelectedIndex = -1
        ' Text is set to a value that is not among the items.
        finestra.cbTipoCriterio.Text = "Ovunque"
        Dim messaggio As String = Nothing
        ' The warning is a modal message box: it is read and closed from inside its own loop.
        AlPrimoIdle(Sub()
                        ' Single throws unless exactly one open form carries the "Attenzione"
                        ' caption, so a missing or doubled warning fails the test.
                        Dim avviso = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Text = "Attenzione")
                        ' The text is read from a non-public field of the message box form, since
                        ' the dialog offers no public property for it.
                        messaggio = CStr(avviso.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(avviso))
                        avviso.Close()
                    End Sub)
        ' The click stays inside the modal box until the idle handler closes it; the returned
        ' status is not needed here.
        Cerca(finestra, "borgo")
        Assert.Equal("Impossibile effettuare la ricerca in 'Ovunque'.", messaggio)
        ' After the warning the criterion is reset to "Frazioni" and the controls are enabled
        ' again.
        Assert.Equal("Frazioni", finestra.cbTipoCriterio.Text)
        Assert.Equal("Pronto", finestra.lblStatoSx.Text)
        Assert.True(finestra.txtCriterio.Enabled AndAlso finestra.cbTipoCriterio.Enabled AndAlso finestra.btnCerca.Enabled)
        finestra.Close()
    End Sub

    <Fact>
    Sub CopiaLaCellaSelezionata()
        NuovoDatabase({"Borgo San Dalmazzo", "Cuneo", "CN"})
        Dim finestra = FinestraPrincipale()
        Cerca(finestra, "borgo")
        ' Column 1 of the main grid is Comune, so the copied value must be "Cuneo".
        finestra.FrazioniDataGridView.CurrentCell = finestra.FrazioniDataGridView.Rows(0).Cells(1)
        finestra.CopiaToolStripMenuItem.PerformClick()
        Assert.Equal("Cuneo", Clipboard.GetText())
        ' With no cell selected the clipboard keeps what it held.
        finestra.FrazioniDataGridView.ClearSelection()
        finestra.CopiaToolStripMenuItem.PerformClick()
        Assert.Equal("Cuneo", Clipboard.GetText())
        finestra.Close()
    End Sub

    <Fact>
    Sub CtrlCCopiaLaCellaSelezionata()
        NuovoDatabase({"Borgo San Dalmazzo", "Cuneo", "CN"})
        Dim finestra = FinestraPrincipale()
        Cerca(finestra, "borgo")
        ' A different value is placed first, so the assertion proves that Ctrl+C wrote to the
        ' clipboard.
        Clipboard.SetText("vuoto")
        Dim griglia = finestra.FrazioniDataGridView
        ' Column 2 is Provincia, giving "CN".
        griglia.CurrentCell = griglia.Rows(0).Cells(2)
        ' The key goes to the grid's own key handling, as a key pressed in the grid does.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(griglia, {New KeyEventArgs(Keys.Control Or Keys.C)})
        Assert.Equal("CN", Clipboard.GetText())
        finestra.Close()
    End Sub

    <Fact>
    Sub IlLinkApreIlSitoDellAutore()
        NuovoDatabase()
        ' The desktop's opener is replaced by one that writes down the address it is handed.
        Dim cartella = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(cartella)
        Dim indirizzo = IO.Path.Combine(cartella, "indirizzo")
        Dim apri = IO.Path.Combine(cartella, "xdg-open")
        ' The script writes its first argument, the address it was handed, into the file.
        IO.File.WriteAllText(apri, "#!/bin/sh" & vbLf & "echo ""$1"" > """ & indirizzo & """" & vbLf)
        ' The script must be executable before the program can launch it; WaitForExit makes sure
        ' chmod has finished.
        Process.Start("chmod", "+x " & apri).WaitForExit()
        ' Putting the folder first on PATH, with Unix's ':' separator, makes this script the one
        ' found by name.
        Environment.SetEnvironmentVariable("PATH", cartella & ":" & Environment.GetEnvironmentVariable("PATH"))
        Dim finestra = FinestraPrincipale()
        finestra.btnLink.PerformClick()
        ' The opener runs as a separate process, so the file is polled up to 50 times at 100 ms,
        ' about five seconds in all.
        For attesa = 1 To 50
            If IO.File.Exists(indirizzo) AndAlso IO.File.ReadAllText(indirizzo).Length > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' Trim drops the newline that echo appends.
        Assert.Equal("http://www.pelvotro.it", IO.File.ReadAllText(indirizzo).Trim())
        finestra.Close()
    End Sub

End Class

Public Class ModificheTests

    ''' <summary>Adds a row with the navigator's button and types its cells: Comune, Frazione, Provincia.</summary>
    Private Shared Sub Aggiungi(dialogo As Global.Frazioni.frmModifiche, ParamArray valori As String())
        dialogo.BindingNavigatorAddNewItem.PerformClick()
        ' The new row is the last in the binding source, at index Count - 1.
        Scrivi(dialogo, dialogo.FrazioniBindingSource.Count - 1, valori)
    End Sub

    ''' <summary>Types the values into the row's cells from the first on; the last stays in the cell editor.</summary>
    Private Shared Sub Scrivi(dialogo As Global.Frazioni.frmModifiche, riga As Integer, ParamArray valori As String())
        Dim griglia = dialogo.FrazioniDataGridView
        For colonna = 0 To valori.Length - 1
            ' Moving the current cell ends the previous cell's edit and pushes its value to the
            ' row.
            griglia.CurrentCell = griglia.Rows(riga).Cells(colonna)
            ' BeginEdit(True) selects the cell's contents, so setting the editor's text replaces
            ' them.
            griglia.BeginEdit(True)
            griglia.EditingControl.Text = valori(colonna)
        Next
    End Sub

    ''' <summary>The grid row that shows the hamlet.</summary>
    Private Shared Function Riga(dialogo As Global.Frazioni.frmModifiche, frazione As String) As Integer
        ' Column 1 here is Frazione; First throws if no row shows the name.
        Return dialogo.FrazioniDataGridView.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = frazione).Index
    End Function

    ''' <summary>Clicks "Modifiche" in the main window and acts in the dialog once it is shown.</summary>
    Private Shared Sub NelDialogo(finestra As Global.Frazioni.frmFrazioni, azione As Action(Of Global.Frazioni.frmModifiche))
        ' The handler is registered before the click, since the click returns only when the
        ' dialog's own loop ends; the action must therefore finish with Ok or Annulla.
        AlPrimoIdle(Sub() azione(Global.Frazioni.My.MyProject.Forms.frmModifiche))
        finestra.btnModifiche.PerformClick()
    End Sub

    Private Shared Sub Elimina(dialogo As Global.Frazioni.frmModifiche, frazione As String)
        ' Making a cell of the row current is what points the navigator's delete at that row.
        dialogo.FrazioniDataGridView.CurrentCell = dialogo.FrazioniDataGridView.Rows(Riga(dialogo, frazione)).Cells(0)
        dialogo.BindingNavigatorDeleteItem.PerformClick()
    End Sub

    <Fact>
    Sub LeRigheAggiunteConOkSiTrovano()
        NuovoDatabase()
        Dim finestra = FinestraPrincipale()
        NelDialogo(finestra, Sub(dialogo)
                                 Aggiungi(dialogo, "Cuneo", "Borgo San Dalmazzo", "CN")
                                 Aggiungi(dialogo, "Cuneo", "Madonna dell'Olmo", "CN")
                                 ' Ok also commits the last province, which is still in the
                                 ' editor.
                                 dialogo.btnOk.PerformClick()
                             End Sub)
        Assert.Equal("Trovata 1 corrispondenza per la ricerca di 'OLMO' in Frazioni", Cerca(finestra, "olmo"))
        finestra.cbTipoCriterio.SelectedIndex = 1
        Assert.Equal("Trovate 2 corrispondenze per la ricerca di 'CUNEO' in Comuni", Cerca(finestra, "cuneo"))
        finestra.Close()
    End Sub

    <Fact>
    Sub LeRigheCambiateEdEliminateConOkSiSalvano()
        NuovoDatabase({"Borgo San Dalmazzo", "Cuneo", "CN"}, {"Madonna dell'Olmo", "Cuneo", "CN"})
        Dim finestra = FinestraPrincipale()
        NelDialogo(finestra, Sub(dialogo)
                                 Elimina(dialogo, "Borgo San Dalmazzo")
                                 ' A single value fills only column 0, moving the hamlet from
                                 ' Cuneo to Alba.
                                 Scrivi(dialogo, Riga(dialogo, "Madonna dell'Olmo"), "Alba")
                                 dialogo.btnOk.PerformClick()
                             End Sub)
        finestra.cbTipoCriterio.SelectedIndex = 1
        ' Neither row is left in Cuneo: one was deleted and the other moved.
        Assert.StartsWith("Nessuna corrispondenta", Cerca(finestra, "cuneo"))
        Assert.Equal("Trovata 1 corrispondenza per la ricerca di 'ALBA' in Comuni", Cerca(finestra, "alba"))
        Assert.Equal({"Madonna dell'Olmo"}, Frazioni(finestra))
        finestra.Close()
    End Sub

    <Fact>
    Sub AnnullaNonSalvaNulla()
        NuovoDatabase({"Borgo San Dalmazzo", "Cuneo", "CN"}, {"Madonna dell'Olmo", "Cuneo", "CN"})
        Dim finestra = FinestraPrincipale()
        NelDialogo(finestra, Sub(dialogo)
                                 Aggiungi(dialogo, "Cuneo", "Cuneo Vecchia", "CN")
                                 Elimina(dialogo, "Borgo San Dalmazzo")
                                 Scrivi(dialogo, Riga(dialogo, "Madonna dell'Olmo"), "Alba")
                                 ' Annulla has to discard the added row, the deletion and the edit
                                 ' together.
                                 dialogo.btnAnnulla.PerformClick()
                             End Sub)
        finestra.cbTipoCriterio.SelectedIndex = 1
        Cerca(finestra, "cuneo")
        ' Both original rows are back in Cuneo, and "Cuneo Vecchia" was never saved.
        Assert.Equal({"Borgo San Dalmazzo", "Madonna dell'Olmo"}, Frazioni(finestra))
        finestra.Close()
    End Sub

End Class

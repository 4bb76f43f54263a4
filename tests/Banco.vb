Imports System.IO
Imports Mono.Data.Sqlite

''' <summary>
''' Test helpers: a fresh copy of the shipped data file for each test, and a hook that acts once
''' inside the next message loop (the program's own, or a modal dialog's).
''' </summary>
Friend Module Banco

    ''' <summary>
    ''' Copies the program's Frazioni.db into a new temporary folder, points |DataDirectory| at it
    ''' and inserts the rows given as {Frazione, Comune, Provincia}.
    ''' </summary>
    Sub NuovoDatabase(ParamArray righe As String()())
        Dim cartella = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(cartella)
        Dim file = Path.Combine(cartella, "Frazioni.db")
        IO.File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Frazioni.db"), file)
        AppDomain.CurrentDomain.SetData("DataDirectory", cartella)
        Using connessione As New SqliteConnection("Data Source=" & file)
            connessione.Open()
            For Each riga In righe
                Using comando As New SqliteCommand("INSERT INTO Frazioni (Frazione, Comune, Provincia) VALUES (@Frazione, @Comune, @Provincia)", connessione)
                    comando.Parameters.AddWithValue("@Frazione", riga(0))
                    comando.Parameters.AddWithValue("@Comune", riga(1))
                    comando.Parameters.AddWithValue("@Provincia", riga(2))
                    comando.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    ''' <summary>Runs azione once, when the next message loop first idles.</summary>
    Sub AlPrimoIdle(azione As Action)
        Dim gestore As EventHandler = Nothing
        gestore = Sub(sender, e)
                      RemoveHandler Application.Idle, gestore
                      azione()
                  End Sub
        AddHandler Application.Idle, gestore
    End Sub

    ''' <summary>The main window, shown as the program shows it.</summary>
    Function FinestraPrincipale() As Global.Frazioni.frmFrazioni
        Dim finestra = Global.Frazioni.My.MyProject.Forms.frmFrazioni
        finestra.Show()
        Application.DoEvents()
        Return finestra
    End Function

    ''' <summary>Types testo into the search box, clicks the search button and returns the status text.</summary>
    Function Cerca(finestra As Global.Frazioni.frmFrazioni, testo As String) As String
        finestra.txtCriterio.Text = testo
        finestra.btnCerca.PerformClick()
        Return finestra.lblStatoDx.Text
    End Function

    ''' <summary>The Frazione column of the grid, top to bottom.</summary>
    Function Frazioni(finestra As Global.Frazioni.frmFrazioni) As String()
        Return finestra.FrazioniDataGridView.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)).ToArray()
    End Function

End Module

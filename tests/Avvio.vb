Imports Xunit

''' <summary>The start.</summary>
Public Class Avvio

    <Fact>
    Public Sub ApreIlPrimoFormatoConToolbarESchede()
        Formati(1, 2)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   ' The toolbar is the ToolStrip docked in barDockControlTop. Only
                   ' ToolStripButton items are counted, so separators and other item kinds are not
                   ' part of the 13.
                   Dim ts As ToolStrip = frm.barDockControlTop.Controls.OfType(Of ToolStrip).Single
                   Assert.Equal(13, ts.Items.OfType(Of ToolStripButton).Count)
                   ' The tab order checked here, three groups and then the subquery page, is the
                   ' one the filter tests rely on when they select tab indexes.
                   Assert.Equal({"&1° Gruppo", "&2° Gruppo", "&3° Gruppo", "&4 Filtri Subquery"}, frm.tsFiltri.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray)
                   Assert.Equal(40, frm.NtsTabPage4.Controls(0).Controls.Count)
                   ' The form opens on the lowest code, and the code field is locked because the
                   ' record already exists.
                   Assert.Equal("1", frm.edPz_Codform.Text)
                   Assert.Equal("Formato 1", frm.edPz_Titstam.Text)
                   Assert.False(frm.edPz_Codform.Enabled)
                   Assert.Empty(Dialoghi)
               End Sub)
    End Sub

    <Fact>
    Public Sub SenzaModuloNellaCartellaInitRiportaLErrore()
        Esegui(Sub()
                   Risposte.Enqueue(Premi("cmdOK"))
                   ' There is no module in that folder, so Init fails and Apri returns Nothing.
                   ' StartsWith is used because the error text goes on after the file line. cmdOK
                   ' closes the single error dialog.
                   Assert.Null(Apri("/nessuna/cartella"))
                   Assert.Single(Dialoghi)
                   Assert.StartsWith("Errore: ERRORE in fase di creazione Entity:" & vbCrLf & "|File BN__ISTP.dll non trovato", Dialoghi(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub GuidaMostraLArgomentoEsciChiude()
        Formati(1)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   frm.edPz_Titstam.Focus()
                   Risposte.Enqueue(Premi("cmdOK"))
                   Clicca(frm, "tlbGuida")
                   Assert.Equal({"Guida: Guida in linea: IMPOSTAZIONE STAMPE / VISUALIZZAZIONI PARAMETRICHE (FRM__ISTP)"}, Dialoghi)
                   Clicca(frm, "tlbEsci")
                   ' Either a disposed or a hidden form counts as closed.
                   Assert.True(frm.IsDisposed OrElse Not frm.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ITastiEIlPulsanteDelCampoEseguonoLeVoci()
        Formati(1, 2, 3)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   ' xdotool sends the keys to the active window, which Apri waited for. With
                   ' codes 1, 2 and 3, ctrl+u shows the last one and ctrl+r the one before it.
                   Tasto("ctrl+u")
                   Assert.Equal("3", frm.edPz_Codform.Text)
                   Tasto("ctrl+r")
                   Assert.Equal("2", frm.edPz_Codform.Text)
                   Tasto("F2")
                   Assert.True(frm.edPz_Codform.Enabled)
                   ' The three formats sit at positions 0 to 2, so position 3 is a new fourth row:
                   ' F2 starts a new record and unlocks the code.
                   Assert.Equal(3, frm.dcIstp.Position)
                   Risposte.Enqueue(Premi("cmdAnnulla"))
                   ' The field's button is a child Button of the editor. Clicking it opens the
                   ' lookup titled "Formati di stampa", which has no lbTesto text, and cmdAnnulla
                   ' closes it.
                   frm.edPz_Titstam.Controls.OfType(Of Button).Single.PerformClick()
                   Assert.Equal({"Formati di stampa: "}, Dialoghi)
               End Sub)
    End Sub
End Class

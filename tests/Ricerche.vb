Imports System.IO
Imports Xunit

''' <summary>The lookups of F5 (tlbZoom) on the focused field.</summary>
Public Class Ricerche

    ''' <summary>Focuses the field on its tab page, as the operator does before F5.</summary>
    Private Sub Fuoco(ByVal frm As FRM__ISTP, ByVal nPagina As Integer, ByVal campo As Control)
        ' The tab page is selected before Focus because a control on a hidden page can't take
        ' focus. DoEvents then lets the page change and focus settle before the test clicks the
        ' toolbar.
        frm.tsFiltri.SelectedTabPageIndex = nPagina
        campo.Focus()
        Application.DoEvents()
    End Sub

    ''' <summary>An answer that picks the row of grdLista whose first cell is strValore and presses OK; Annulla if none is.</summary>
    Private Function Scegli(ByVal strValore As String) As Action(Of Form)
        ' The returned action is queued in Risposte before the click, and the tests expect it to
        ' handle the list dialog that the click opens.
        Return Sub(dlg)
                   Dim grd As DataGridView = CType(dlg.Controls.Find("grdLista", True)(0), DataGridView)
                   ' The first row whose first cell's text equals strValore exactly is taken.
                   ' Other columns are ignored.
                   Dim riga As DataGridViewRow = grd.Rows.Cast(Of DataGridViewRow).FirstOrDefault(Function(r) r.Cells(0).Value.ToString = strValore)
                   ' With no matching row the dialog is still closed, with Annulla, so the lookup
                   ' leaves the field as it was and the test's assertions on the field fail.
                   If riga Is Nothing Then Premi("cmdAnnulla")(dlg) : Return
                   ' The matching row is made current before OK, because OK is expected to return
                   ' the current row.
                   grd.CurrentCell = riga.Cells(0)
                   Premi("cmdOk")(dlg)
               End Sub
    End Function

    <Fact>
    Public Sub SulTitoloSceltoIlFormato2LoMostra()
        ' Three formats are set up. Choosing code 2 must bring back both the code and its title,
        ' which the assertions expect to be "Formato 2".
        Formati(1, 2, 3)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Fuoco(frm, 0, frm.edPz_Titstam)
                   Risposte.Enqueue(Scegli("2"))
                   Clicca(frm, "tlbZoom")
                   ' Dialoghi holds one entry for each dialog shown, in order, so exactly one list
                   ' was opened here.
                   Assert.Equal({"Formati di stampa: "}, Dialoghi)
                   Assert.Equal("2", frm.edPz_Codform.Text)
                   Assert.Equal("Formato 2", frm.edPz_Titstam.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub SulFileExcelIlPercorsoSceltoEntraESiSalva()
        Formati(1)
        Dim strFile As String = Path.GetTempFileName()
        Try
            Esegui(Sub()
                       Dim frm As FRM__ISTP = Apri()
                       Fuoco(frm, 0, frm.edPz_xlsfile)
                       Risposte.Enqueue(Scrivi(strFile))
                       Clicca(frm, "tlbZoom")
                       Assert.Equal(strFile, frm.edPz_xlsfile.Text)
                       Risposte.Enqueue(Premi("cmdYes"))
                       Clicca(frm, "tlbSalva")
                       ' Both the file picker and the save question were shown, in that order.
                       ' Answering cmdYes is what lets the save go ahead.
                       Assert.Equal({"Selezione file Excel: File", "Domanda: Salvo il formato di stampa?"}, Dialoghi)
                   End Sub)
            ' The stored row is read after Esegui returns, so the check runs against the database
            ' rather than the form.
            Assert.Equal(strFile, Sql("SELECT pz_xlsfile FROM parstag WHERE codditt = @p0 AND pz_codform = 1", DITTA))
        Finally
            ' GetTempFileName creates the file on disk, so it is removed even when an assertion
            ' fails.
            File.Delete(strFile)
        End Try
    End Sub

    <Fact>
    Public Sub SullaDescrizioneLaColonnaSceltaRiempieIlFiltroDelCampo()
        Formati(1)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Fuoco(frm, 0, frm.edPz_Descam3)
                   Risposte.Enqueue(Scegli("PARSTAG.PZ_TITSTAM"))
                   Clicca(frm, "tlbZoom")
                   ' Choosing a column fills three fields at once: the description, the column
                   ' name and the type combo. Here those belong to main filter 3.
                   Assert.Equal({"Titolo della stampa", "PARSTAG.PZ_TITSTAM", "10"},
                                {frm.edPz_Descam3.Text, frm.edPz_Column3.Text, CStr(frm.cbPz_Tipo3.SelectedValue)})

                   ' Page 3 holds the subquery filters. Only subquery filter 2 is focused, so only
                   ' it is filled.
                   Fuoco(frm, 3, frm.edPz_Descams2)
                   Risposte.Enqueue(Scegli("PARSTAG.PZ_CODFORM"))
                   Clicca(frm, "tlbZoom")
                   Assert.Equal({"Codice formato di stampa", "PARSTAG.PZ_CODFORM", "4"},
                                {frm.edPz_Descams2.Text, frm.edPz_Columns2.Text, CStr(frm.cbPz_Tipos2.SelectedValue)})
                   ' The neighbouring subquery filter 1 stays empty, so the lookup writes only to
                   ' the filter it was opened from.
                   Assert.Equal("", frm.edPz_Descams1.Text & frm.edPz_Columns1.Text)
                   Assert.Equal({"Colonne: ", "Colonne: "}, Dialoghi)
               End Sub)
    End Sub

    <Fact>
    Public Sub SulValoreDiUnaColonnaIlValoreSceltoVaNelSuoFiltro()
        Formati(1, 2)
        ' Subquery filter 1 has another column: a zoom on value 3 must not look up that one or fill value 1.
        Sql("UPDATE parstag SET pz_descam3 = 'Codice', pz_column3 = 'PARSTAG.PZ_CODFORM', pz_descams2 = 'Ditta', pz_columns2 = 'PARSTAG.CODDITT', " &
            "pz_descams1 = 'Codice', pz_columns1 = 'PARSTAG.PZ_CODFORM' WHERE pz_codform = 1")
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Fuoco(frm, 0, frm.edPz_Val3)
                   Risposte.Enqueue(Scegli("2"))
                   Clicca(frm, "tlbZoom")
                   ' Main value 3 looks up its own column, PZ_CODFORM, and receives the chosen
                   ' code 2.
                   Assert.Equal("2", frm.edPz_Val3.Text)

                   Fuoco(frm, 3, frm.edPz_Vals2)
                   ' Subquery value 2 has column CODDITT, so its list is expected to contain the
                   ' DITTA code.
                   Risposte.Enqueue(Scegli(DITTA))
                   Clicca(frm, "tlbZoom")
                   Assert.Equal(DITTA, frm.edPz_Vals2.Text)
                   ' Subquery value 1 also has a column (PZ_CODFORM) but must stay untouched.
                   Assert.Equal("", frm.edPz_Vals1.Text)
                   Assert.Equal({"Valori: ", "Valori: "}, Dialoghi)
               End Sub)
    End Sub

    <Fact>
    Public Sub SulValoreDiUnaTabellaLaZoomDellHostChiedeIlCodice()
        Formati(1)
        ' The UPDATE has no WHERE, so every parstag row gets a zone column on main filter 1 and an
        ' account column on subquery filter 1.
        Sql("UPDATE parstag SET pz_descam1 = 'Zona', pz_column1 = 'TABZONE.TB_CODZONE', pz_descams1 = 'Conto', pz_columns1 = 'ANAGRA.AN_CONTO'")
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Fuoco(frm, 0, frm.edPz_Val1)
                   Risposte.Enqueue(Scrivi("12"))
                   Clicca(frm, "tlbZoom")
                   Assert.Equal("12", frm.edPz_Val1.Text)

                   ' The same code as main value 1: the subquery value is compared with its own field, not with that one.
                   Fuoco(frm, 3, frm.edPz_Vals1)
                   Risposte.Enqueue(Scrivi("12"))
                   Clicca(frm, "tlbZoom")
                   Assert.Equal("12", frm.edPz_Vals1.Text)

                   ' The dialog is given 99 and then cancelled. The field must keep 12, so a
                   ' cancelled lookup writes nothing.
                   Risposte.Enqueue(Sub(dlg)
                                        Digita(dlg.Controls.Find("edTesto", True)(0), "99")
                                        Premi("cmdCancel")(dlg)
                                    End Sub)
                   Clicca(frm, "tlbZoom")
                   Assert.Equal("12", frm.edPz_Vals1.Text)
                   ' The zone column opens ZOOMTABZONE once. The account column opens ZOOMANAGRAC
                   ' twice, for the entry and then for the cancelled retry.
                   Assert.Equal({"ZOOMTABZONE: Codice (ditta PROVA)", "ZOOMANAGRAC: Codice (ditta PROVA)", "ZOOMANAGRAC: Codice (ditta PROVA)"}, Dialoghi)
               End Sub)
    End Sub

    <Fact>
    Public Sub SulleCausaliDiMagazzinoESullaValutaLaZoomDellHostGiusta()
        Formati(1)
        Sql("UPDATE parstag SET pz_descam1 = 'Causale', pz_column1 = 'TESTMAG.TM_CAUSALE', pz_descam2 = 'Causale trasf.', pz_column2 = 'TESTMAG.TM_CAUSTRA', " &
            "pz_descam3 = 'Valuta', pz_column3 = 'PRINOT.PN_CODVALU', pz_descams1 = 'Causale', pz_columns1 = 'TESTMAG.TM_CAUSALE', " &
            "pz_descams2 = 'Causale trasf.', pz_columns2 = 'TESTMAG.TM_CAUSTRA', pz_descams3 = 'Valuta', pz_columns3 = 'PRINOT.PN_CODVALU'")
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   ' The loop order fixes the order of the dialogs checked below: main values 1 to
                   ' 3, then subquery values 1 to 3.
                   For Each campo As Control In New Control() {frm.edPz_Val1, frm.edPz_Val2, frm.edPz_Val3, frm.edPz_Vals1, frm.edPz_Vals2, frm.edPz_Vals3}
                       ' Fields named edPz_Vals* live on page 3, and the other fields on page 0.
                       Fuoco(frm, If(campo.Name.StartsWith("edPz_Vals"), 3, 0), campo)
                       Clicca(frm, "tlbZoom")
                   Next
                   ' Only the text before the first colon is compared. Both causale columns
                   ' (TM_CAUSALE and TM_CAUSTRA) must open ZOOMTABCAUM, and PN_CODVALU must open
                   ' ZOOMTABVALU, for main and subquery filters alike.
                   Assert.Equal({"ZOOMTABCAUM", "ZOOMTABCAUM", "ZOOMTABVALU", "ZOOMTABCAUM", "ZOOMTABCAUM", "ZOOMTABVALU"}, Dialoghi.Select(Function(d) d.Split(":"c)(0)))
               End Sub)
    End Sub

    <Fact>
    Public Sub SulValoreSenzaDescrizioneNonApreNulla()
        Formati(1)
        ' Filter 2 gets a column but no description, on both the main and subquery side.
        Sql("UPDATE parstag SET pz_column2 = 'PARSTAG.PZ_TITSTAM', pz_columns2 = 'PARSTAG.PZ_TITSTAM'")
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Fuoco(frm, 0, frm.edPz_Val2)
                   Clicca(frm, "tlbZoom")
                   Fuoco(frm, 3, frm.edPz_Vals2)
                   Clicca(frm, "tlbZoom")
                   ' No answer is queued, and no dialog may open. A value whose filter has no
                   ' description gets no lookup, and the field stays blank.
                   Assert.Empty(Dialoghi)
                   Assert.Equal("", frm.edPz_Val2.Text & frm.edPz_Vals2.Text)
               End Sub)
    End Sub
End Class

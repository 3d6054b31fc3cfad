Imports Xunit

''' <summary>The record jobs, run from the toolbar as the operator does.</summary>
Public Class Record

    ''' <summary>
    ''' This is the save question as Dialoghi records it, as the dialog title and then the text of
    ''' lbTesto.
    ''' </summary>
    Private Const SALVO As String = "Domanda: Salvo il formato di stampa?"

    ''' <summary>The stored fields of the company's format, joined by "|"; Nothing when it is not stored.</summary>
    Private Shared Function Salvato(ByVal nCodice As Integer, ByVal strCampi As String) As Object
        ' concat_ws in PostgreSQL skips NULL columns but keeps empty strings, so "Formato 1|"
        ' means pz_op1 holds an empty string. The table query returns no row for a missing code,
        ' and ExecuteScalar then gives Nothing.
        Return Sql("SELECT concat_ws('|', " & strCampi & ") FROM parstag WHERE codditt = @p0 AND pz_codform = @p1", DITTA, nCodice)
    End Function

    <Fact>
    Public Sub NuovoSalvaIlCodiceDigitatoERifiutaQuelloVuoto()
        Formati(1)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Clicca(frm, "tlbNuovo")
                   Assert.True(frm.edPz_Codform.Enabled)
                   Digita(frm.edPz_Titstam, "Vendite")
                   ' With no code the save stops at the error, without asking the question first.
                   ' The row count stays 1; count(*) is bigint, hence 1L.
                   Clicca(frm, "tlbSalva")
                   Assert.Equal({"Errore: Campo obbligatorio: Formato di Stampa"}, Dialoghi)
                   Assert.Equal(1L, Sql("SELECT count(*) FROM parstag"))

                   Digita(frm.edPz_Codform, "7")
                   Risposte.Enqueue(Premi("cmdYes"))
                   ' After the code is typed, the question appears and cmdYes stores the record
                   ' under 7. The code field then locks.
                   Clicca(frm, "tlbSalva")
                   Assert.Equal("Vendite", Salvato(7, "pz_titstam"))
                   Assert.False(frm.edPz_Codform.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub DuplicaAccodaLaCopiaColCodiceLibero()
        ' Codes 1 and 3 exist, and the copy gets 4, the highest code plus one, not the free 2.
        ' Appended after the two rows, it sits at position 2.
        Formati(1, 3)
        Sql("UPDATE parstag SET pz_sqlsql = 'SELECT 1', pz_stroprel = '1', pz_column1 = 'PARSTAG.PZ_TITSTAM', pz_descam1 = 'Titolo', " &
            "pz_tipo1 = 10, pz_op1 = '=', pz_val1 = 'V' WHERE pz_codform = 1")
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Clicca(frm, "tlbDuplica")
                   Assert.Equal(2, frm.dcIstp.Position)
                   Assert.Equal({"4", "Formato 1", "SELECT 1", "1", "PARSTAG.PZ_TITSTAM", "Titolo", "10", "=", "V"},
                                {frm.edPz_Codform.Text, frm.edPz_Titstam.Text, frm.edPz_Sqlsql.Text, frm.edPz_strOprel.Text, frm.edPz_Column1.Text,
                                 frm.edPz_Descam1.Text, CStr(frm.cbPz_Tipo1.SelectedValue), CStr(frm.cbPz_Op1.SelectedValue), frm.edPz_Val1.Text})
                   Assert.False(frm.edPz_Codform.Enabled)

                   Risposte.Enqueue(Premi("cmdYes"))
                   Clicca(frm, "tlbSalva")
                   ' Reading the same columns for both codes shows that every listed field of
                   ' format 1 was saved into the copy.
                   Assert.Equal(Salvato(1, "pz_titstam, pz_sqlsql, pz_stroprel, pz_column1, pz_descam1, pz_tipo1, pz_op1, pz_val1"),
                                Salvato(4, "pz_titstam, pz_sqlsql, pz_stroprel, pz_column1, pz_descam1, pz_tipo1, pz_op1, pz_val1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SalvaScriveOgniCampoModificato()
        Formati(1)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Digita(frm.edPz_Titstam, "Vendite")
                   ' The stored value is VEN.RPT, upper-cased with .RPT added, as in
                   ' NomeReportAllUscitaDalCampo.
                   Digita(frm.edPz_Nomrpt, "ven")
                   Digita(frm.edPz_Sqlsql, "SELECT * FROM parstag")
                   Digita(frm.edPz_maintab, "PARSTAG")
                   Digita(frm.edPz_xlsfile, "/tmp/vendite.xlsx")
                   Digita(frm.edPz_xlsfoglio, "Foglio1")
                   ' The column is set only through its lookup, from the description field.
                   frm.edPz_Descam1.Focus()
                   ' This answer picks the lookup row whose first cell is PARSTAG.PZ_MAINTAB and
                   ' confirms. First throws when no such row exists, which fails the test.
                   Risposte.Enqueue(Sub(dlg)
                                        Dim grd As DataGridView = CType(dlg.Controls.Find("grdLista", True)(0), DataGridView)
                                        grd.CurrentCell = grd.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "PARSTAG.PZ_MAINTAB").Cells(0)
                                        Premi("cmdOk")(dlg)
                                    End Sub)
                   Clicca(frm, "tlbZoom")
                   Digita(frm.edPz_Descam1, "Tabella")
                   ' The combo's values are integers, so 11 is set as a number. It is read back
                   ' from the table as the text "11".
                   frm.cbPz_Tipo1.SelectedValue = 11
                   frm.cbPz_Op1.SelectedValue = "Like"
                   Digita(frm.edPz_Val1, "par%")
                   Risposte.Enqueue(Premi("cmdYes"))
                   Clicca(frm, "tlbSalva")
                   Assert.Equal("Vendite|VEN.RPT|SELECT * FROM parstag|PARSTAG|/tmp/vendite.xlsx|Foglio1|PARSTAG.PZ_MAINTAB|Tabella|11|Like|PAR%",
                                Salvato(1, "pz_titstam, pz_nomrpt, pz_sqlsql, pz_maintab, pz_xlsfile, pz_xlsfoglio, pz_column1, pz_descam1, pz_tipo1, pz_op1, pz_val1"))
               End Sub)
    End Sub

    <Fact>
    Public Sub SalvaNoScartaLeModifiche()
        Formati(1, 2)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Digita(frm.edPz_Titstam, "Vendite")
                   frm.cbPz_Op1.SelectedValue = "Like"
                   Risposte.Enqueue(Premi("cmdNo"))
                   ' cmdNo makes tlbSalva reload the stored record, so the title returns and the
                   ' operator change is dropped.
                   Clicca(frm, "tlbSalva")
                   Assert.Equal("Formato 1", frm.edPz_Titstam.Text)
                   Assert.Equal("Formato 1|", Salvato(1, "pz_titstam, pz_op1"))
                   ' Nothing is left pending: moving on asks nothing.
                   Clicca(frm, "tlbSuccessivo")
                   Assert.Equal({SALVO}, Dialoghi)
               End Sub)
    End Sub

    <Fact>
    Public Sub CodiceUsatoOFuoriIntervalloRifiutato()
        Formati(1)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Clicca(frm, "tlbNuovo")
                   ' Each attempt's save question takes the queued cmdYes. The error that follows
                   ' finds the queue empty, so the timer closes it with Cancel. "1" is already
                   ' used, and "-1" falls outside 1 to 9999.
                   For Each strCodice As String In {"1", "-1"}
                       Digita(frm.edPz_Codform, strCodice)
                       Risposte.Enqueue(Premi("cmdYes"))
                       Clicca(frm, "tlbSalva")
                   Next
                   Assert.Equal({SALVO, "Errore: Il formato di stampa 1 esiste già",
                                 SALVO, "Errore: Il codice del formato di stampa deve essere compreso tra 1 e 9999"}, Dialoghi)
                   ' Only the original row remains. The form stays on the new record with its code
                   ' unlocked.
                   Assert.Equal("1|Formato 1", Sql("SELECT string_agg(pz_codform || '|' || pz_titstam, ',') FROM parstag"))
                   Assert.True(frm.edPz_Codform.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub CancellaMostraUnAltroFormatoEDopoLUltimoUnNuovo()
        Formati(1, 2)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Risposte.Enqueue(Premi("cmdYes"))
                   ' Deleting the first of two formats moves the form to the one left.
                   Clicca(frm, "tlbCancella")
                   Assert.Equal("2", Sql("SELECT string_agg(pz_codform::text, ',') FROM parstag"))
                   Assert.Equal({"2", "Formato 2"}, {frm.edPz_Codform.Text, frm.edPz_Titstam.Text})
                   Assert.False(frm.edPz_Codform.Enabled)

                   Risposte.Enqueue(Premi("cmdYes"))
                   Clicca(frm, "tlbCancella")
                   ' Once the last format is deleted the form shows a new empty record. Its code
                   ' unlocks, and count(*) gives a bigint, hence 0L.
                   Assert.Equal(0L, Sql("SELECT count(*) FROM parstag"))
                   Assert.True(frm.edPz_Codform.Enabled)
                   Assert.Equal("", frm.edPz_Titstam.Text)
                   ' The new record is bound: what is typed is saved.
                   Digita(frm.edPz_Codform, "5")
                   Digita(frm.edPz_Titstam, "Vendite")
                   Risposte.Enqueue(Premi("cmdYes"))
                   Clicca(frm, "tlbSalva")
                   Assert.Equal("Vendite", Salvato(5, "pz_titstam"))
               End Sub)
    End Sub

    <Fact>
    Public Sub RipristinaMostraIValoriSalvati()
        Formati(1)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Digita(frm.edPz_Titstam, "Vendite")
                   Digita(frm.edPz_Val1, "x")
                   Risposte.Enqueue(Premi("cmdYes"))
                   ' Restoring asks once and then shows the stored values again: the original
                   ' title and an empty first value.
                   Clicca(frm, "tlbRipristina")
                   Assert.Equal({"Formato 1", ""}, {frm.edPz_Titstam.Text, frm.edPz_Val1.Text})
                   Assert.Equal({"Domanda: Ripristinare le modifiche apportate al formato di stampa?"}, Dialoghi)
               End Sub)
    End Sub

    <Fact>
    Public Sub RipristinaDelSoloNuovoRecordNeLasciaUnoVuoto()
        ' With no codes the table is empty, so the form opens on a new record. Restoring it leaves
        ' the record empty with its code unlocked, and the confirmation is the only dialog.
        Formati()
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Digita(frm.edPz_Titstam, "Vendite")
                   Risposte.Enqueue(Premi("cmdYes"))
                   Clicca(frm, "tlbRipristina")
                   Assert.Equal("", frm.edPz_Titstam.Text)
                   Assert.True(frm.edPz_Codform.Enabled)
                   Assert.Single(Dialoghi)
               End Sub)
    End Sub

    <Fact>
    Public Sub NavigaTraIFormatiChiedendoDiSalvare()
        Formati(1, 2, 3)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Dim visti As New List(Of String)
                   ' Unchanged records move without a question: Ultimo gives 3, Precedente 2,
                   ' Primo 1 and Successivo 2.
                   For Each strItem As String In {"tlbUltimo", "tlbPrecedente", "tlbPrimo", "tlbSuccessivo"}
                       Clicca(frm, strItem)
                       visti.Add(frm.edPz_Codform.Text & " " & frm.edPz_Titstam.Text)
                   Next
                   Assert.Equal({"3 Formato 3", "2 Formato 2", "1 Formato 1", "2 Formato 2"}, visti)
                   Assert.Empty(Dialoghi)

                   Digita(frm.edPz_Titstam, "Vendite")
                   ' The edited format 2 triggers the save question. cmdYes stores it, and the
                   ' move to 3 still happens.
                   Risposte.Enqueue(Premi("cmdYes"))
                   Clicca(frm, "tlbSuccessivo")
                   Assert.Equal({SALVO}, Dialoghi)
                   Assert.Equal("Vendite", Salvato(2, "pz_titstam"))
                   Assert.Equal("3", frm.edPz_Codform.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub NomeReportAllUscitaDalCampo()
        Formati(1)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   ' Tab reaches the field through the TastoTab filter in Operatore, so leaving
                   ' the field normalizes the name. "abc" becomes "ABC.RPT", "ABC.DOC" keeps its
                   ' own extension, and "*.RPT" is cleared.
                   Dim esci = Function(strNome As String) As String
                                  Digita(frm.edPz_Nomrpt, strNome)
                                  Tasto("Tab")
                                  Return frm.edPz_Nomrpt.Text
                              End Function
                   Assert.Equal({"ABC.RPT", "ABC.DOC", ""}, {esci("abc"), esci("ABC.DOC"), esci("*.RPT")})
                   Assert.Empty(Dialoghi)
                   Risposte.Enqueue(Premi("cmdOK"))
                   ' Ten characters exceed the limit of 8. The error appears and the focus stays
                   ' in the field.
                   esci("abcdefghij")
                   Assert.Equal({"Errore: Il nome del File non deve superare gli 8 caratteri"}, Dialoghi)
                   Assert.True(frm.edPz_Nomrpt.Focused)
                   ' Esci shows the message at most once more, and the window closes.
                   Risposte.Enqueue(Premi("cmdOK"))
                   Clicca(frm, "tlbEsci")
                   Assert.True(frm.IsDisposed)
                   Assert.InRange(Dialoghi.Count, 1, 2)
               End Sub)
    End Sub
End Class

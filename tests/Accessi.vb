Imports Xunit

''' <summary>The operators allowed to use a format (tlbAccessi, FRM__GACC).</summary>
Public Class Accessi

    ''' <summary>An answer that adds the names one by one, then presses the button.</summary>
    Private Function Aggiungi(ByVal strBottone As String, ParamArray nomi() As String) As Action(Of Form)
        ' The answer runs inside the timer's tick while the access dialog is modal. Each name is
        ' typed into edOperatore and added with cmdAggiungi, and only after the last name does
        ' strBottone close the dialog. Digita pumps messages, so the timer ticks meanwhile, and
        ' the inRisposta set in Operatore keeps it from answering the same dialog twice.
        Return Sub(dlg)
                   For Each strNome As String In nomi
                       Digita(dlg.Controls.Find("edOperatore", True)(0), strNome)
                       Premi("cmdAggiungi")(dlg)
                   Next
                   Premi(strBottone)(dlg)
               End Sub
    End Function

    ''' <summary>An answer that copies the listed operators into lista, then cancels.</summary>
    Private Function Leggi(ByVal lista As List(Of String)) As Action(Of Form)
        Return Sub(dlg)
                   ' The items are copied while the dialog is still open, and cmdAnnulla then
                   ' closes it, so reading the list never confirms anything.
                   lista.AddRange(CType(dlg.Controls.Find("lstOperatori", True)(0), ListBox).Items.Cast(Of String))
                   Premi("cmdAnnulla")(dlg)
               End Sub
    End Function

    <Fact>
    Public Sub OperatoriAggiuntiRestanoAlFormato()
        ' Formati also empties parstacc, so both formats start with no operators. The form opens
        ' on format 7, the first.
        Formati(7, 8)
        Dim del7 As New List(Of String), del8 As New List(Of String)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   ' Answers are taken in the order the dialogs open. The first tlbAccessi click
                   ' gets the additions and cmdOk, and the second gets the read into del7.
                   Risposte.Enqueue(Aggiungi("cmdOk", "MARIO", "ANNA"))
                   Risposte.Enqueue(Leggi(del7))
                   Clicca(frm, "tlbAccessi")
                   Clicca(frm, "tlbAccessi")
                   Clicca(frm, "tlbSuccessivo")
                   ' This checks that tlbSuccessivo really reached format 8 before its list is
                   ' read.
                   Assert.Equal("8", frm.edPz_Codform.Text)
                   Risposte.Enqueue(Leggi(del8))
                   Clicca(frm, "tlbAccessi")
               End Sub)
        ' Sorting makes the check independent of the order the dialog lists the names in.
        Assert.Equal({"ANNA", "MARIO"}, del7.OrderBy(Function(s) s))
        Assert.Empty(del8)
    End Sub

    <Fact>
    Public Sub RimossoRestaSoloMarioAnnullatoNulla()
        Formati(7)
        ' Both rows reuse @p0, the company, so format 7 starts with MARIO and ANNA.
        Sql("INSERT INTO parstacc (codditt, pz_codform, pa_opnome) VALUES (@p0, 7, 'MARIO'), (@p0, 7, 'ANNA')", DITTA)
        Dim dopoOk As New List(Of String), dopoAnnulla As New List(Of String)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Risposte.Enqueue(Sub(dlg)
                                        CType(dlg.Controls.Find("lstOperatori", True)(0), ListBox).SelectedItem = "ANNA"
                                        Premi("cmdRimuovi")(dlg)
                                        Premi("cmdOk")(dlg)
                                    End Sub)
                   Risposte.Enqueue(Leggi(dopoOk))
                   ' The third answer adds LUCA and then cancels. The fourth reads the list again,
                   ' so dopoAnnulla holding only MARIO shows that the cancelled addition was not
                   ' kept.
                   Risposte.Enqueue(Aggiungi("cmdAnnulla", "LUCA"))
                   Risposte.Enqueue(Leggi(dopoAnnulla))
                   ' There is one click per queued answer, and each click's dialog uses the next
                   ' answer in turn.
                   For i As Integer = 1 To 4
                       Clicca(frm, "tlbAccessi")
                   Next
               End Sub)
        Assert.Equal({"MARIO"}, dopoOk)
        Assert.Equal({"MARIO"}, dopoAnnulla)
    End Sub

    <Fact>
    Public Sub FormatoNuovoRifiutatoNonApre()
        Formati(7)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Clicca(frm, "tlbNuovo")
                   ' tlbNuovo leaves an empty code, so tlbAccessi shows only the error, titled
                   ' Errore. cmdOK closes it, and the access dialog never opens.
                   Risposte.Enqueue(Premi("cmdOK"))
                   Clicca(frm, "tlbAccessi")
                   Assert.Equal({"Errore: Campo obbligatorio: Formato di Stampa"}, Dialoghi)
               End Sub)
    End Sub
End Class

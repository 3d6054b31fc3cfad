Imports Xunit

''' <summary>The filter composition.</summary>
Public Class Filtri

    ''' <summary>
    ''' The clicks run in the order given. One DoEvents afterwards lets the messages they queued be
    ''' handled before the test reads the fields.
    ''' </summary>
    Private Shared Sub PremiBottoni(ByVal frm As FRM__ISTP, ParamArray bottoni() As Button)
        For Each cmd As Button In bottoni
            cmd.PerformClick()
        Next
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub IBottoniCompongonoIFiltriESiSalvano()
        Formati(1)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   ' The first page's buttons build "1 AND  (3 OR  NOT". The expected strings keep
                   ' the double spaces the operator buttons produce, so the comparison is exact.
                   PremiBottoni(frm, frm.cmdnFiltro1, frm.cmdOpAnd, frm.cmdAprip, frm.cmdnFiltro3, frm.cmdOpOr, frm.cmdOpNot)
                   ' Index 2 is the third group's page. Filter 12 and the closing bracket still go
                   ' into edPz_strOprel, the expression shared by the three groups.
                   frm.tsFiltri.SelectedTabPageIndex = 2
                   PremiBottoni(frm, frm.cmdnFiltro12, frm.cmdChiudip)
                   Assert.Equal("1 AND  (3 OR  NOT 12 )", frm.edPz_strOprel.Text)
                   ' Index 3 is the subquery page, whose buttons write into edPz_strOprel2. The
                   ' unchanged first expression checked afterwards shows that the buttons write
                   ' only to the selected page's expression.
                   frm.tsFiltri.SelectedTabPageIndex = 3
                   PremiBottoni(frm, frm.cmdnFiltros2, frm.cmdOpAnd, frm.cmdAprip, frm.cmdOpNot, frm.cmdnFiltros5, frm.cmdChiudip, frm.cmdOpOr, frm.cmdnFiltros1)
                   Assert.Equal("2 AND  ( NOT 5 ) OR 1", frm.edPz_strOprel2.Text)
                   Assert.Equal("1 AND  (3 OR  NOT 12 )", frm.edPz_strOprel.Text)
                   ' Saving asks for confirmation first, and cmdYes lets it write.
                   Risposte.Enqueue(Premi("cmdYes"))
                   Clicca(frm, "tlbSalva")
               End Sub)
        ' The check reads the table after Esegui has closed the form. The || operator is
        ' PostgreSQL string concatenation.
        Assert.Equal("1 AND  (3 OR  NOT 12 )|2 AND  ( NOT 5 ) OR 1", Sql("SELECT pz_stroprel || '|' || pz_stroprel2 FROM parstag WHERE pz_codform = 1"))
    End Sub

    <Fact>
    Public Sub IValoriRestanoMaiuscoli()
        Formati(1)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   ' The text is typed in lower case. Digita waits for the text while ignoring
                   ' case, so it returns once the field holds the upper-cased value.
                   Digita(frm.edPz_Val1, "rossi")
                   frm.tsFiltri.SelectedTabPageIndex = 1
                   Digita(frm.edPz_Val10, "zona a")
                   frm.tsFiltri.SelectedTabPageIndex = 3
                   Digita(frm.edPz_Vals3, "bianchi")
                   Assert.Equal({"ROSSI", "ZONA A", "BIANCHI"}, {frm.edPz_Val1.Text, frm.edPz_Val10.Text, frm.edPz_Vals3.Text})
                   Risposte.Enqueue(Premi("cmdYes"))
                   Clicca(frm, "tlbSalva")
               End Sub)
        Assert.Equal("ROSSI|ZONA A|BIANCHI", Sql("SELECT pz_val1 || '|' || pz_val10 || '|' || pz_vals3 FROM parstag WHERE pz_codform = 1"))
    End Sub

    <Fact>
    Public Sub LEspansioneSegueOgniModifica()
        Formati(1, 2)
        ' Conditions 1 and 2 of format 2 are filled and condition 10 is not, so the 10 in its
        ' expression stays a bare number when expanded.
        Sql("UPDATE parstag SET pz_descam1 = 'Cliente', pz_op1 = '=', pz_val1 = 'ROSSI', pz_descam2 = 'Zona', pz_op2 = '<>', pz_val2 = '3', pz_stroprel = '1 AND ( 2 OR 10 )' WHERE pz_codform = 2")
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   ' The column fields stay locked because a column is set only through its
                   ' lookup.
                   Assert.False(frm.edPz_Column1.Enabled)
                   Assert.False(frm.edPz_Column15.Enabled)
                   Assert.False(frm.edPz_Columns5.Enabled)
                   Digita(frm.edPz_Descam1, "Cliente")
                   frm.cbPz_Op1.SelectedValue = "Like"
                   Digita(frm.edPz_Val1, "r%")
                   Digita(frm.edPz_strOprel, "NOT 1")
                   ' The tooltip expands each number into "description operator value" with the
                   ' value upper-cased. So "NOT 1" becomes "NOT Cliente Like R%", and it follows
                   ' every later change to the description or the operator.
                   Assert.Equal("NOT Cliente Like R%", frm.edPz_strOprel.Tooltip)
                   Digita(frm.edPz_Descam1, "Cliente Italia")
                   Assert.Equal("NOT Cliente Italia Like R%", frm.edPz_strOprel.Tooltip)
                   frm.cbPz_Op1.SelectedValue = "<>"
                   Assert.Equal("NOT Cliente Italia <> R%", frm.edPz_strOprel.Tooltip)
                   ' cmdNo discards the edits to format 1 on leaving it. Format 2's "1 AND ( 2 OR
                   ' 10 )" then expands to the text checked next.
                   Risposte.Enqueue(Premi("cmdNo"))
                   Clicca(frm, "tlbSuccessivo")
                   Assert.Equal("Cliente = ROSSI AND ( Zona <> 3 OR 10 )", frm.edPz_strOprel.Tooltip)
               End Sub)
    End Sub
End Class

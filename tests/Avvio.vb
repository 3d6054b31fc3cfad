Imports Xunit

''' <summary>Issue 2: the start.</summary>
Public Class Avvio

    <Fact>
    Public Sub ApreIlPrimoFormatoConToolbarESchede()
        Formati(1, 2)
        Esegui(Sub()
                   Dim frm As FRM__ISTP = Apri()
                   Dim ts As ToolStrip = frm.barDockControlTop.Controls.OfType(Of ToolStrip).Single
                   Assert.Equal(13, ts.Items.OfType(Of ToolStripButton).Count)
                   Assert.Equal({"&1° Gruppo", "&2° Gruppo", "&3° Gruppo", "&4 Filtri Subquery"}, frm.tsFiltri.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray)
                   Assert.Equal(40, frm.NtsTabPage4.Controls(0).Controls.Count)
                   Assert.Equal("1", frm.edPz_Codform.Text)
                   Assert.Equal("Formato 1", frm.edPz_Titstam.Text)
                   Assert.False(frm.edPz_Codform.Enabled)
                   Assert.Empty(Dialoghi)
               End Sub)
    End Sub
End Class

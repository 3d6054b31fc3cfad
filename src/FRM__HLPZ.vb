' Lookup of the company's print formats (code, title), opened by tlbZoom on the title field.
Public Class FRM__HLPZ
    Inherits FRM__HLGR

    Public Overrides Sub InitEntity(ByVal oCleIstp As CLE__ISTP)
        MyBase.InitEntity(oCleIstp)
        ' The caller tests strHlpzTitstam after the dialog: empty means nothing was picked.
        oCleIstp.strHlpzTitstam = ""
    End Sub

    Protected Overrides Sub Intestazioni()
        Me.Name = "FRM__HLPZ"
        Me.Text = oApp.Tr(Me, 134100000000000003, "Formati di stampa")
        Colonna("pz_codform", oApp.Tr(Me, 134100000000000001, "Codice"), 80)
        Colonna("pz_titstam", oApp.Tr(Me, 134100000000000002, "Titolo"), 360)
    End Sub

    Protected Overrides Function Righe() As DataTable
        Return oCleIstp.ElencoFormati()
    End Function

    Protected Overrides Sub Scelta(ByVal dr As DataRow)
        oCleIstp.nHlpzCodform = CInt(dr!pz_codform)
        oCleIstp.strHlpzTitstam = dr!pz_titstam.ToString
    End Sub

End Class

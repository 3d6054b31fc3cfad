' Lookup of the database's columns (TABLE.FIELD, description, type code), opened by ApriHlcp.
' strParstagColumn, strParstagDescam and nParstagTipo were reset by the caller and stay so when
' nothing is picked.
Public Class FRM__HLCP
    Inherits FRM__HLGR

    Protected Overrides Sub Intestazioni()
        Me.Name = "FRM__HLCP"
        Me.Text = oApp.Tr(Me, 134100000000000014, "Colonne")
        Colonna("colonna", oApp.Tr(Me, 134100000000000011, "Colonna"), 200)
        Colonna("descrizione", oApp.Tr(Me, 134100000000000012, "Descrizione"), 190)
        Colonna("tipo", oApp.Tr(Me, 134100000000000013, "Tipo"), 50)
    End Sub

    Protected Overrides Function Righe() As DataTable
        Return oCleIstp.ElencoColonne()
    End Function

    Protected Overrides Sub Scelta(ByVal dr As DataRow)
        oCleIstp.strParstagColumn = dr!colonna.ToString
        oCleIstp.strParstagDescam = dr!descrizione.ToString
        oCleIstp.nParstagTipo = CInt(dr!tipo)
    End Sub

End Class

' Lookup of the distinct values of column strHlvlCampo of table strHlvlTabella, opened by
' ApriZoomTabella and ApriZoomTabellaS.
Public Class FRM__HLVL
    Inherits FRM__HLGR

    Public Overrides Sub InitEntity(ByVal oCleIstp As CLE__ISTP)
        MyBase.InitEntity(oCleIstp)
        ' The caller saves strHlvlValore only when it is not empty, so a cancel leaves it empty.
        oCleIstp.strHlvlValore = ""
    End Sub

    Protected Overrides Sub Intestazioni()
        Me.Name = "FRM__HLVL"
        Me.Text = oApp.Tr(Me, 134100000000000022, "Valori")
        Colonna("valore", oApp.Tr(Me, 134100000000000021, "Valore"), 440)
    End Sub

    Protected Overrides Function Righe() As DataTable
        Return oCleIstp.ElencoValori(oCleIstp.strHlvlTabella, oCleIstp.strHlvlCampo)
    End Function

    Protected Overrides Sub Scelta(ByVal dr As DataRow)
        oCleIstp.strHlvlValore = dr!valore.ToString
    End Sub

End Class

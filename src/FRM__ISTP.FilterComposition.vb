Partial Public Class FRM__ISTP
    Inherits FRM__CHIL

#Region "Composizione filtri"

    ''' <summary>
    ''' Shows, as the tooltip of edPz_strOprel, the reduced composition with each filter number N
    ''' replaced by that filter's condition "DescamN OpN ValN": "1 AND ( 2 OR 1 )" gives
    ''' "Cliente = ROSSI AND ( Zona &lt;&gt; 3 OR Cliente = ROSSI )". A number whose filter has no
    ''' description stays as written.
    ''' </summary>
    Public Overridable Sub EspandiFiltri()
        Try
            edPz_strOprel.Tooltip = System.Text.RegularExpressions.Regex.Replace(edPz_strOprel.Text, "\d+", Function(m) CondizioneFiltro(m.Value))
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Private Function CondizioneFiltro(ByVal strNumero As String) As String
        Dim ctlDescam() As Control = Controls.Find("edPz_Descam" & strNumero, True)
        If ctlDescam.Length = 0 OrElse ctlDescam(0).Text = "" Then Return strNumero
        Return Trim(ctlDescam(0).Text & " " & Controls.Find("cbPz_Op" & strNumero, True)(0).Text & " " & Controls.Find("edPz_Val" & strNumero, True)(0).Text)
    End Function

    ''' <summary>The column names are set through the column lookup only.</summary>
    Public Overridable Sub disabilitaPz_Column()
        Try
            For i As Integer = 1 To 15
                Controls.Find("edPz_Column" & i, True)(0).Enabled = False
            Next
            For i As Integer = 1 To 5
                Controls.Find("edPz_Columns" & i, True)(0).Enabled = False
            Next
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

#End Region

End Class

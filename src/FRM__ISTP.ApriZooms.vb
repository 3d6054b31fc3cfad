Partial Public Class FRM__ISTP
	Inherits SytaVan.FRM__CHIL

    ''' <summary>
    ''' Opens the lookup for parameter field i (1 to 5). Any other i skips the Select Case and
    ''' leaves the per-field values empty.
    ''' </summary>
    Public Overridable Sub ApriZooms(ByVal i As Integer)
        Dim vuota As String = ""
        Dim tabella As String = ""
        Dim Campo As Integer = 0
        Dim rZoom As New CLE__PATB
        Try
            Select Case i
                Case 1
                    ' Only prepares the lookup when that field's value box has focus and its
                    ' description is filled in.
                    If edPz_Vals1.Focused And edPz_Descams1.Text <> "" Then
                        ' InStr is 1-based and returns 0 when there is no dot. That makes Campo
                        ' -1, and Mid then throws, which the handler below catches. For example,
                        ' "ABC.DEF" gives 4 - 1 = 3, so tabella is "ABC".
                        Campo = InStr(edPz_Columns1.Text, ".") - 1
                        tabella = Mid(edPz_Columns1.Text, 1, Campo)
                        vuota = edPz_Columns1.Text
                    End If
                Case 2
                    If edPz_Vals2.Focused And edPz_Descams2.Text <> "" Then
                        Campo = InStr(edPz_Columns2.Text, ".") - 1
                        tabella = Mid(edPz_Columns2.Text, 1, Campo)
                        vuota = edPz_Columns2.Text
                    End If
                Case 3
                    If edPz_Vals3.Focused And edPz_Descams3.Text <> "" Then
                        Campo = InStr(edPz_Columns3.Text, ".") - 1
                        tabella = Mid(edPz_Columns3.Text, 1, Campo)
                        vuota = edPz_Columns3.Text
                    End If
                Case 4
                    If edPz_Vals4.Focused And edPz_Descams4.Text <> "" Then
                        Campo = InStr(edPz_Columns4.Text, ".") - 1
                        tabella = Mid(edPz_Columns4.Text, 1, Campo)
                        vuota = edPz_Columns4.Text
                    End If
                Case 5
                    If edPz_Vals5.Focused And edPz_Descams5.Text <> "" Then
                        Campo = InStr(edPz_Columns5.Text, ".") - 1
                        tabella = Mid(edPz_Columns5.Text, 1, Campo)
                        vuota = edPz_Columns5.Text
                    End If
            End Select
            'nuova verifica per controllare se è stato selezionato .TB_
            If (Left(vuota, 3).ToUpper = "TAB" And Mid(vuota, 8, 7).ToUpper = ".TB_COD" And Mid(vuota, 4, 4).ToUpper = Mid(vuota, 15, 4).ToUpper) Then
                ' se il tipo bene non è passato il pointer si perde
                NTSZOOM.ZoomStrIn("ZOOMTAB" & Mid(vuota, 4, 4).ToUpper, DittaCorrente, rZoom)

                ' Stores the chosen code only when the lookup returned something non-empty that
                ' differs from the current value.
                If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then
                    setPz_Vals(i)
                End If
            Else
                'nessun caso particolare
                ApriZoomTabellaS(i, tabella, vuota)
            End If
        Catch ex As Exception
            ' Errors are reported through GestError. The returned text is not used further.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

End Class

' Opens a lookup zoom for one of five parameter rows, picked by i. The prefix before the dot in
' the row's column text is taken as the table name. A column that names a TAB table's own TB_COD
' code field gets a dedicated table zoom, and its result is written back to the row. Every other
' column goes to ApriZoomTabellaS, and any exception is routed to the standard error handler.
Partial Public Class FRM__ISTP
	Inherits SytaVan.FRM__CHIL

    Public Overridable Sub ApriZooms(ByVal i As Integer)
        Dim strPzColumn As String = ""
        Dim strTabella As String = ""
        Dim nLunghezzaPrefissoTabella As Integer = 0
        Dim oCLE__PATB As New CLE__PATB
        Try
            Select Case i
                Case 1
                    ' And does not short-circuit, so both tests always run; if the value field
                    ' lacks focus or the description is empty, both strings stay empty and
                    ' ApriZoomTabellaS is still called with them, as it is for any i outside 1 to
                    ' 5.
                    If edPz_Vals1.Focused And edPz_Descams1.Text <> "" Then
                        ' InStr is 1-based and returns 0 when there is no dot. That makes
                        ' nLunghezzaPrefissoTabella -1, and Mid then throws, which the handler below
                        ' catches. For example, "ABC.DEF" gives 4 - 1 = 3, so strTabella is "ABC".
                        nLunghezzaPrefissoTabella = InStr(edPz_Columns1.Text, ".") - 1
                        ' A column text starting with the dot gives a length of 0 here, so
                        ' strTabella becomes an empty string.
                        strTabella = Mid(edPz_Columns1.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Columns1.Text
                    End If
                Case 2
                    If edPz_Vals2.Focused And edPz_Descams2.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Columns2.Text, ".") - 1
                        strTabella = Mid(edPz_Columns2.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Columns2.Text
                    End If
                Case 3
                    If edPz_Vals3.Focused And edPz_Descams3.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Columns3.Text, ".") - 1
                        strTabella = Mid(edPz_Columns3.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Columns3.Text
                    End If
                Case 4
                    If edPz_Vals4.Focused And edPz_Descams4.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Columns4.Text, ".") - 1
                        strTabella = Mid(edPz_Columns4.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Columns4.Text
                    End If
                Case 5
                    If edPz_Vals5.Focused And edPz_Descams5.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Columns5.Text, ".") - 1
                        strTabella = Mid(edPz_Columns5.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Columns5.Text
                    End If
            End Select
            'nuova verifica per controllare se è stato selezionato .TB_
            If (Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper) Then
                ' se il tipo bene non è passato il pointer si perde
                NTSZOOM.ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)

                ' For example, "TABABCD.TB_CODABCD" passes the check above and opens zoom
                ' ZOOMTABABCD; the row's value is replaced only when the zoom returned a non-empty
                ' string that differs from it.
                If NTSZOOM.strIn <> getPz_Vals(i) And NTSZOOM.strIn <> "" Then
                    setPz_Vals(i)
                End If
            Else
                'nessun caso particolare
                ApriZoomTabellaS(i, strTabella, strPzColumn)
            End If
        Catch ex As Exception
            ' This also catches the Mid failure on a column text without a dot, so that case ends
            ' here without opening any zoom.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

End Class

' Routes a request for one of fifteen numbered slots on the form to one of two lookup calls. Each
' slot is a set of three controls: a value box edPz_ValN, a description box edPz_DescamN and a
' column box edPz_ColumnN. ApriZoom picks the slot by number and does nothing unless that slot's
' value box has focus and its description is not empty. It then checks the shape of the column
' text. Text shaped like TABxxxx.TB_CODxxxx, with the same four characters in both places, goes to
' ZoomStrIn with the key ZOOMTABxxxx, and setPz_Val follows only if strIn then holds a new,
' non-empty value. Every other column text goes to ApriZoomTabella, and any exception raised on
' either path is handed to GestError.
Imports System.Windows.Forms
Imports SytaVan.Solnonex_DbType
Imports System.Math
Imports SytaVan.CLN__STD
Imports SytaVan.CLDF__COMU
Imports MNU__STATIC

Partial Public Class FRM__ISTP
    Inherits FRM__CHIL

#Region "Prompt Zoom"

    ''' <summary>
    ''' Overridable, so a derived form can replace the whole routing. The slot number i is both the
    ''' Select Case selector and the argument passed on to getPz_Val, setPz_Val and ApriZoomTabella,
    ''' so those calls always refer to the same slot whose controls were read.
    ''' </summary>
    Public Overridable Sub ApriZoom(ByVal i As Integer)
        ' Length of the text before the first dot of the column box, taken as the table part of
        ' the column name.
        Dim nLunghezzaPrefissoTabella As Integer
        ' A new instance is created on every call and passed to ZoomStrIn, so no state in it
        ' carries over from one zoom to the next.
        Dim oCLE__PATB As New CLE__PATB
        ' strTabella is filled in every slot but is used only on the ApriZoomTabella path; the TAB
        ' pattern path uses only strPzColumn.
        Dim strTabella, strPzColumn As String
        Try
            ' There is no Case Else, so a slot number outside 1 to 15 falls through and the method
            ' returns without doing anything.
            Select Case i
                Case 1
                    ' Both conditions must hold: the value box must currently have focus and the
                    ' description must be non-empty. If either fails, nothing is opened and no
                    ' value changes. VB And evaluates both sides, which is harmless here because
                    ' both are plain property reads.
                    If edPz_Val1.Focused And edPz_Descam1.Text <> "" Then
                        ' InStr is 1-based, so subtracting one gives the count of characters
                        ' before the dot. For example, "TABCLIE.TB_CODCLIE" has its dot at
                        ' position 8, which gives 7. With no dot, or with empty text, InStr
                        ' returns 0, the length becomes -1, and Mid below raises an exception that
                        ' the Catch at the end passes to GestError.
                        nLunghezzaPrefissoTabella = InStr(edPz_Column1.Text, ".") - 1
                        ' With the example above, strTabella becomes "TABCLIE", the text up to but
                        ' not including the first dot.
                        strTabella = Mid(edPz_Column1.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Column1.Text
                        ' The test works by fixed character positions. The first three characters
                        ' must be TAB, characters 8 to 14 must be .TB_COD, and characters 4 to 7
                        ' must equal characters 15 to 18. For "TABCLIE.TB_CODCLIE" the pieces are
                        ' "TAB", ".TB_COD", "CLIE" and "CLIE", so it matches. "TABCLIE.TB_DESCLIE"
                        ' fails on the second piece. ToUpper makes every comparison
                        ' case-insensitive. For column text too short to reach these positions,
                        ' Left and Mid return shorter or empty strings, so the test simply fails
                        ' and control goes to the Else branch.
                        If Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper Then
                            ' The lookup key is ZOOMTAB plus the four shared characters in upper
                            ' case, so "tabclie.tb_codclie" also produces "ZOOMTABCLIE".
                            ' DittaCorrente is passed unchanged alongside it.
                            ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)
                            ' strIn is read only after ZoomStrIn has returned. setPz_Val is
                            ' skipped when strIn is empty or already equals the slot's current
                            ' value from getPz_Val, so an empty or unchanged result leaves the
                            ' slot as it was.
                            If strIn <> getPz_Val(i) And strIn <> "" Then
                                setPz_Val(i)
                            End If
                        Else
                            ' Any other column goes to the generic table lookup. It receives the
                            ' slot number, the text before the first dot, and the full column
                            ' text.
                            ApriZoomTabella(i, strTabella, strPzColumn)
                        End If
                    End If
                ' Slot 2 repeats slot 1 step for step. The only difference is that it reads
                ' edPz_Val2, edPz_Descam2 and edPz_Column2, so any change made to one slot's logic
                ' has to be copied into all fifteen cases to keep them consistent.
                Case 2
                    If edPz_Val2.Focused And edPz_Descam2.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Column2.Text, ".") - 1
                        strTabella = Mid(edPz_Column2.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Column2.Text
                        ' Same positional test as slot 1. Note that i here is 2, and it is i, not
                        ' a literal, that reaches getPz_Val and setPz_Val.
                        If Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper Then
                            ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)
                            If strIn <> getPz_Val(i) And strIn <> "" Then
                                setPz_Val(i)
                            End If
                        Else
                            ApriZoomTabella(i, strTabella, strPzColumn)
                        End If
                    End If

                ' Slots 3 to 15 follow the same pattern. Each guards on its own value and
                ' description boxes, derives strTabella and strPzColumn from its own column box,
                ' and calls the same three helpers with i.
                Case 3
                    If edPz_Val3.Focused And edPz_Descam3.Text <> "" Then
                        ' As in slot 1, a column box with no dot makes the computed length -1, and
                        ' the following Mid raises an exception handled by the Catch.
                        nLunghezzaPrefissoTabella = InStr(edPz_Column3.Text, ".") - 1
                        strTabella = Mid(edPz_Column3.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Column3.Text
                        If Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper Then
                            ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)
                            If strIn <> getPz_Val(i) And strIn <> "" Then
                                setPz_Val(i)
                            End If
                        Else
                            ApriZoomTabella(i, strTabella, strPzColumn)
                        End If
                    End If

                Case 4
                    If edPz_Val4.Focused And edPz_Descam4.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Column4.Text, ".") - 1
                        strTabella = Mid(edPz_Column4.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Column4.Text
                        If Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper Then
                            ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)
                            If strIn <> getPz_Val(i) And strIn <> "" Then
                                setPz_Val(i)
                            End If
                        Else
                            ApriZoomTabella(i, strTabella, strPzColumn)
                        End If
                    End If

                Case 5
                    If edPz_Val5.Focused And edPz_Descam5.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Column5.Text, ".") - 1
                        strTabella = Mid(edPz_Column5.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Column5.Text
                        If Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper Then
                            ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)
                            If strIn <> getPz_Val(i) And strIn <> "" Then
                                setPz_Val(i)
                            End If
                        Else
                            ApriZoomTabella(i, strTabella, strPzColumn)
                        End If
                    End If

                ' Slot 6 again differs only in the controls it reads. The zoom key and the
                ' ApriZoomTabella arguments come solely from edPz_Column6.
                Case 6
                    If edPz_Val6.Focused And edPz_Descam6.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Column6.Text, ".") - 1
                        strTabella = Mid(edPz_Column6.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Column6.Text
                        If Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper Then
                            ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)
                            If strIn <> getPz_Val(i) And strIn <> "" Then
                                setPz_Val(i)
                            End If
                        Else
                            ApriZoomTabella(i, strTabella, strPzColumn)
                        End If
                    End If

                Case 7
                    If edPz_Val7.Focused And edPz_Descam7.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Column7.Text, ".") - 1
                        strTabella = Mid(edPz_Column7.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Column7.Text
                        If Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper Then
                            ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)
                            If strIn <> getPz_Val(i) And strIn <> "" Then
                                setPz_Val(i)
                            End If
                        Else
                            ApriZoomTabella(i, strTabella, strPzColumn)
                        End If
                    End If

                Case 8
                    If edPz_Val8.Focused And edPz_Descam8.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Column8.Text, ".") - 1
                        strTabella = Mid(edPz_Column8.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Column8.Text
                        If Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper Then
                            ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)
                            If strIn <> getPz_Val(i) And strIn <> "" Then
                                setPz_Val(i)
                            End If
                        Else
                            ApriZoomTabella(i, strTabella, strPzColumn)
                        End If
                    End If

                Case 9
                    If edPz_Val9.Focused And edPz_Descam9.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Column9.Text, ".") - 1
                        strTabella = Mid(edPz_Column9.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Column9.Text
                        If Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper Then
                            ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)
                            If strIn <> getPz_Val(i) And strIn <> "" Then
                                setPz_Val(i)
                            End If
                        Else
                            ApriZoomTabella(i, strTabella, strPzColumn)
                        End If
                    End If

                ' Slot 10 follows the same steps. With column text "TABARTI.TB_CODARTI", for
                ' example, the key becomes "ZOOMTABARTI".
                Case 10
                    If edPz_Val10.Focused And edPz_Descam10.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Column10.Text, ".") - 1
                        strTabella = Mid(edPz_Column10.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Column10.Text
                        If Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper Then
                            ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)
                            If strIn <> getPz_Val(i) And strIn <> "" Then
                                setPz_Val(i)
                            End If
                        Else
                            ApriZoomTabella(i, strTabella, strPzColumn)
                        End If
                    End If

                Case 11
                    If edPz_Val11.Focused And edPz_Descam11.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Column11.Text, ".") - 1
                        strTabella = Mid(edPz_Column11.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Column11.Text
                        If Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper Then
                            ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)
                            If strIn <> getPz_Val(i) And strIn <> "" Then
                                setPz_Val(i)
                            End If
                        Else
                            ApriZoomTabella(i, strTabella, strPzColumn)
                        End If
                    End If

                Case 12
                    If edPz_Val12.Focused And edPz_Descam12.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Column12.Text, ".") - 1
                        strTabella = Mid(edPz_Column12.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Column12.Text
                        If Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper Then
                            ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)
                            If strIn <> getPz_Val(i) And strIn <> "" Then
                                setPz_Val(i)
                            End If
                        Else
                            ApriZoomTabella(i, strTabella, strPzColumn)
                        End If
                    End If

                ' Slot 13 follows the same steps. Text such as "ORDINI.NUMERO" fails the TAB test
                ' and goes to ApriZoomTabella with strTabella "ORDINI".
                Case 13
                    If edPz_Val13.Focused And edPz_Descam13.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Column13.Text, ".") - 1
                        strTabella = Mid(edPz_Column13.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Column13.Text
                        If Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper Then
                            ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)
                            If strIn <> getPz_Val(i) And strIn <> "" Then
                                setPz_Val(i)
                            End If
                        Else
                            ApriZoomTabella(i, strTabella, strPzColumn)
                        End If
                    End If

                Case 14
                    If edPz_Val14.Focused And edPz_Descam14.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Column14.Text, ".") - 1
                        strTabella = Mid(edPz_Column14.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Column14.Text
                        If Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper Then
                            ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)
                            If strIn <> getPz_Val(i) And strIn <> "" Then
                                setPz_Val(i)
                            End If
                        Else
                            ApriZoomTabella(i, strTabella, strPzColumn)
                        End If
                    End If

                ' Slot 15 is the highest handled. A higher number reaches no case, so nothing
                ' happens for it.
                Case 15
                    If edPz_Val15.Focused And edPz_Descam15.Text <> "" Then
                        nLunghezzaPrefissoTabella = InStr(edPz_Column15.Text, ".") - 1
                        strTabella = Mid(edPz_Column15.Text, 1, nLunghezzaPrefissoTabella)
                        strPzColumn = edPz_Column15.Text
                        If Left(strPzColumn, 3).ToUpper = "TAB" And Mid(strPzColumn, 8, 7).ToUpper = ".TB_COD" And Mid(strPzColumn, 4, 4).ToUpper = Mid(strPzColumn, 15, 4).ToUpper Then
                            ZoomStrIn("ZOOMTAB" & Mid(strPzColumn, 4, 4).ToUpper, DittaCorrente, oCLE__PATB)
                            If strIn <> getPz_Val(i) And strIn <> "" Then
                                setPz_Val(i)
                            End If
                        Else
                            ' The last fallback call, reached when slot 15's column text does not
                            ' have the TABxxxx.TB_CODxxxx shape.
                            ApriZoomTabella(i, strTabella, strPzColumn)
                        End If
                    End If

            End Select
        Catch ex As Exception
            ' Every exception in the block ends here, including the negative-length Mid case and
            ' any failure raised inside ZoomStrIn, setPz_Val or ApriZoomTabella. The form itself
            ' is passed as Me together with the application's InfoError and ErrorLogFile settings,
            ' and the method then returns normally, so the caller never sees the exception.
            GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

#End Region

End Class

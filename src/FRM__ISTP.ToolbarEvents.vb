' Toolbar and field event handlers for a form that edits print-format records, held in the
' "PARSTAG" table of dsIstp, shown through the dcIstp cursor and handled by the oCleIstp entity.
' Most toolbar actions call Salva first and stop if it returns False, so pending edits are settled
' before the current record changes. Deleting or restoring the only row clears the form's data
' bindings, creates a fresh record through tlbNuovo_ItemClick, then binds again, so the controls
' are never bound to an empty table. The zoom handler checks which editor has focus and opens the
' matching lookup, file dialog or value zoom. Field handlers normalise the report file name and
' rebuild the filters whenever a filter value changes.
Imports System
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraBars

Imports SytaVan.CLN__STD
Imports SytaVan.CFS__GRD
Imports SytaVan.CLE__CLDP
Imports SytaVan.CLE__APP
Imports SytaVan.CFG__SKIN
Imports SytaVan.CLC__ENTPDC

Partial Public Class FRM__ISTP
    Inherits FRM__CHIL
#Region " Eventi generati dai controlli "

#Region " Toolbar "

    ''' <summary>
    ''' Creates a new record. Nothing is created if Salva returns False, so an unsaved or invalid
    ''' current record blocks the action.
    ''' </summary>
    Public Overridable Sub tlbNuovo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbNuovo.ItemClick
        Try
            If Not Salva() Then Exit Sub

            oCleIstp.Nuovo()
            ' MoveLast assumes the row added by Nuovo sits at the end of the bound list, so the
            ' form shows the new record.
            dcIstp.MoveLast()

            ' The code field is editable only on a new record; the delete and restore handlers
            ' disable it when an existing record stays current.
            edPz_Codform.Enabled = True
            edPz_Codform.Focus()

            GctlApplicaDefaultValue(False)

        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Duplicates the row under the cursor, taken from the current DataRowView. The cursor moves to
    ''' the last position only when Duplica returns True.
    ''' </summary>
    Public Overridable Sub tlbDuplica_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbDuplica.ItemClick
        Try
            If Not Salva() Then Exit Sub

            Dim dr As DataRow = CType(dcIstp.Current, DataRowView).Row
            If Not oCleIstp.Duplica(dr) Then Exit Sub

            dcIstp.MoveLast()

        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' The result of Salva is ignored here because there is no later step to cancel.
    ''' </summary>
    Public Overridable Sub tlbSalva_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSalva.ItemClick
        Try
            Salva()

        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' bReloadRecord is declared outside the Try block so the Catch block can tell whether the
    ''' bindings were cleared and must be restored.
    ''' </summary>
    Public Overridable Sub tlbCancella_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbCancella.ItemClick
        Dim bReloadRecord As Boolean = False
        Try
            Select Case oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 128306256431033721, "Cancellare il formato di stampa?"))
                Case MsgBoxResult.No
                    Exit Sub
                Case MsgBoxResult.Yes

                    ' Removing the only row would leave the table empty under bound controls, so
                    ' the bindings are cleared first. For example, with 1 row: bindings cleared,
                    ' row removed, saved, a new blank row is created and bindings are re-added.
                    If dsIstp.Tables("PARSTAG").Rows.Count = 1 Then
                        bReloadRecord = True
                        NTSFormClearDataBinding(Me)
                    End If

                    dcIstp.RemoveAt(dcIstp.Position)

                    ' The removal is persisted at once; no separate save click is needed.
                    oCleIstp.Salva(True)

                    If bReloadRecord Then
                        ' tlbNuovo_ItemClick runs Salva again and catches its own errors, so a
                        ' failure there still reaches the rebinding line below.
                        tlbNuovo_ItemClick(tlbNuovo, Nothing)
                        NTSFormAddDataBinding(dcIstp, Me)
                        bReloadRecord = False
                        edPz_Codform.Enabled = True
                    Else
                        edPz_Codform.Enabled = False
                    End If
            End Select

        Catch ex As Exception
            ' Reattaches the bindings if the failure came after they were cleared, so the form is
            ' not left unbound.
            If bReloadRecord Then NTSFormAddDataBinding(dcIstp, Me)
            GestError(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Discards unsaved changes. A call with a Nothing sender skips the confirmation and behaves as
    ''' if the user answered Yes.
    ''' </summary>
    Public Overridable Sub tlbRipristina_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbRipristina.ItemClick
        Dim bReloadRecord As Boolean = False
        Try
            ValidaLastControl()

            Dim dlgRes As DialogResult
            If Not sender Is Nothing Then
                ' The result is held as a DialogResult but compared with MsgBoxResult members; Yes
                ' and No have the same numeric values (6 and 7) in both enumerations.
                dlgRes = oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 128306256614868393, "Ripristinare le modifiche apportate al formato di stampa?"))
            Else
                dlgRes = DialogResult.Yes
            End If

            Select Case dlgRes
                Case MsgBoxResult.No
                    Exit Sub
                Case MsgBoxResult.Yes

                    ' Only a single row that was never saved (Added) triggers the reload path,
                    ' because restoring it removes it and empties the table. A single row that was
                    ' already saved is reloaded in place, and the bindings stay attached.
                    If dsIstp.Tables("PARSTAG").Rows.Count = 1 And dsIstp.Tables("PARSTAG").Rows(0).RowState = DataRowState.Added Then
                        bReloadRecord = True
                        NTSFormClearDataBinding(Me)
                    End If

                    oCleIstp.Ripristina(dcIstp.Position, dcIstp.Filter)

                    If bReloadRecord Then
                        tlbNuovo_ItemClick(tlbNuovo, Nothing)
                        NTSFormAddDataBinding(dcIstp, Me)
                        bReloadRecord = False
                        edPz_Codform.Enabled = True
                    Else
                        edPz_Codform.Enabled = False
                    End If

            End Select

        Catch ex As Exception
            ' Same recovery as in the delete handler: bindings cleared before the failure are
            ' reattached.
            If bReloadRecord Then NTSFormAddDataBinding(dcIstp, Me)
            GestError(ex, Me)
        End Try
    End Sub

#End Region

#Region " Navigazione in lookup "

    ''' <summary>
    ''' Opens the lookup that fits the focused control. Only one control can hold focus, so at most
    ''' one branch of each chain does real work.
    ''' </summary>
    Public Overridable Sub tlbZoom_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbZoom.ItemClick
        Dim oCldp As New CLE__CLDP
        Dim frmZoom As FRM__HLPZ = Nothing

        Try
            ' The zoom form is created before the focus checks, so the Finally block disposes it
            ' even when it is never shown.
            frmZoom = DirectCast(NTSNewFormModal("FRM__HLPZ"), FRM__HLPZ)
            If edPz_Titstam.Focused Then
                frmZoom.Init(oMenu, oCldp, DittaCorrente, Nothing)
                frmZoom.InitEntity(oCleIstp)
                frmZoom.ShowDialog()

                ' A non-empty strHlpzTitstam after the dialog means a record was picked; the form
                ' then moves to that record's code, passed as a string.
                If Not oCleIstp.strHlpzTitstam = "" Then posizionaAfterZoom(NTSCStr(oCleIstp.nHlpzCodform))
            End If

            If edPz_xlsfile.Focused Then
                Dim oFileDialog As New NTSOpenFileDialog
                oFileDialog.CheckFileExists = True
                oFileDialog.ShowReadOnly = False
                oFileDialog.ShowHelp = False
                oFileDialog.DefaultExt = "xlsx"
                oFileDialog.Title = "Selezione file Excel"
                oFileDialog.Filter = "File Excel (*.xls;*.xlsx)|*.XLS;*.XLSX"
                oFileDialog.InitialDirectory = "c:\"
                oFileDialog.FileName = ""
                oFileDialog.oMenu = oMenu

                ' Any result other than Cancel is accepted. The path is stored only when a file
                ' name was actually chosen.
                If oFileDialog.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
                    If oFileDialog.FileName <> "" Then
                        edPz_xlsfile.NTSTextDB = oFileDialog.FileName
                    End If
                End If
            ElseIf edPz_Descam1.Focused Or edPz_Column1.Focused Then
                ApriHlcp(1)
            ElseIf edPz_Descam2.Focused Or edPz_Column2.Focused Then
                ApriHlcp(2)
            ElseIf edPz_Descam3.Focused Or edPz_Column3.Focused Then
                ApriHlcp(3)
            ElseIf edPz_Descam4.Focused Or edPz_Column4.Focused Then
                ApriHlcp(4)
            ElseIf edPz_Descam5.Focused Or edPz_Column5.Focused Then
                ApriHlcp(5)
            ElseIf edPz_Descam6.Focused Or edPz_Column6.Focused Then
                ApriHlcp(6)
            ElseIf edPz_Descam7.Focused Or edPz_Column7.Focused Then
                ApriHlcp(7)
            ElseIf edPz_Descam8.Focused Or edPz_Column8.Focused Then
                ApriHlcp(8)
            ElseIf edPz_Descam9.Focused Or edPz_Column9.Focused Then
                ApriHlcp(9)
            ElseIf edPz_Descam10.Focused Or edPz_Column10.Focused Then
                ApriHlcp(10)
            ElseIf edPz_Descam11.Focused Or edPz_Column11.Focused Then
                ApriHlcp(11)
            ElseIf edPz_Descam12.Focused Or edPz_Column12.Focused Then
                ApriHlcp(12)
            ElseIf edPz_Descam13.Focused Or edPz_Column13.Focused Then
                ApriHlcp(13)
            ElseIf edPz_Descam14.Focused Or edPz_Column14.Focused Then
                ApriHlcp(14)
            ElseIf edPz_Descam15.Focused Or edPz_Column15.Focused Then
                ApriHlcp(15)

            ElseIf edPz_Descams1.Focused Or edPz_Columns1.Focused Then
                ApriHlcp(1)
            ElseIf edPz_Descams2.Focused Or edPz_Columns2.Focused Then
                ApriHlcp(2)
            ElseIf edPz_Descams3.Focused Or edPz_Columns3.Focused Then
                ApriHlcp(3)
            ElseIf edPz_Descams4.Focused Or edPz_Columns4.Focused Then
                ApriHlcp(4)
            ElseIf edPz_Descams5.Focused Or edPz_Columns5.Focused Then
                ApriHlcp(5)
            End If

            ' A value zoom opens only when the matching description field has text. For example,
            ' focus on edPz_Val4 while edPz_Descam4 is empty does nothing.
            If edPz_Val1.Focused And edPz_Descam1.Text <> "" Then
                ApriZoom(1)
            ElseIf edPz_Val2.Focused And edPz_Descam2.Text <> "" Then
                ApriZoom(2)
            ElseIf edPz_Val3.Focused And edPz_Descam3.Text <> "" Then
                ApriZoom(3)
            ElseIf edPz_Val4.Focused And edPz_Descam4.Text <> "" Then
                ApriZoom(4)
            ElseIf edPz_Val5.Focused And edPz_Descam5.Text <> "" Then
                ApriZoom(5)
            ElseIf edPz_Val6.Focused And edPz_Descam6.Text <> "" Then
                ApriZoom(6)
            ElseIf edPz_Val7.Focused And edPz_Descam7.Text <> "" Then
                ApriZoom(7)
            ElseIf edPz_Val8.Focused And edPz_Descam8.Text <> "" Then
                ApriZoom(8)
            ElseIf edPz_Val9.Focused And edPz_Descam9.Text <> "" Then
                ApriZoom(9)
            ElseIf edPz_Val10.Focused And edPz_Descam10.Text <> "" Then
                ApriZoom(10)
            ElseIf edPz_Val11.Focused And edPz_Descam11.Text <> "" Then
                ApriZoom(11)
            ElseIf edPz_Val12.Focused And edPz_Descam12.Text <> "" Then
                ApriZoom(12)
            ElseIf edPz_Val13.Focused And edPz_Descam13.Text <> "" Then
                ApriZoom(13)
            ElseIf edPz_Val14.Focused And edPz_Descam14.Text <> "" Then
                ApriZoom(14)
            ElseIf edPz_Val15.Focused And edPz_Descam15.Text <> "" Then
                ApriZoom(15)

            ElseIf edPz_Vals1.Focused And edPz_Descams1.Text <> "" Then
                ApriZooms(1)
            ElseIf edPz_Vals2.Focused And edPz_Descams2.Text <> "" Then
                ApriZooms(2)
            ElseIf edPz_Vals3.Focused And edPz_Descams3.Text <> "" Then
                ApriZooms(3)
            ElseIf edPz_Vals4.Focused And edPz_Descams4.Text <> "" Then
                ApriZooms(4)
            ElseIf edPz_Vals5.Focused And edPz_Descams5.Text <> "" Then
                ApriZooms(5)

            End If

        Catch ex As Exception
            GestError(ex, Me)
        Finally
            ' Runs on both the normal and the error path.
            If Not frmZoom Is Nothing Then frmZoom.Dispose()
            frmZoom = Nothing
        End Try
    End Sub

#End Region

#Region " Accessi "

    ''' <summary>
    ''' Opens the access dialog for the current format code.
    ''' </summary>
    Public Overridable Sub tlbAccessi_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbAccessi.ItemClick
        Dim frmACC As FRM__GACC = Nothing
        Try
            If Not Salva() Then Exit Sub
            ' Salva can return True and still leave the record changed; the dialog opens only for
            ' a record with no pending changes.
            If oCleIstp.RecordIsChanged Then Exit Sub

            frmACC = DirectCast(NTSNewFormModal("FRM__GACC"), FRM__GACC)
            frmACC.Init(oMenu, oCallParams, DittaCorrente, Nothing)
            ' The code text is converted with NTSCInt, so the dialog receives the numeric format
            ' code.
            frmACC.InitEntity(oCleIstp, NTSCInt(edPz_Codform.Text))
            frmACC.ShowDialog()

        Catch ex As Exception
            GestError(ex, Me)
        Finally
            If Not frmACC Is Nothing Then frmACC.Dispose()
            frmACC = Nothing
        End Try
    End Sub

#End Region

#Region " Navigazione tra record "

    ''' <summary>
    ''' Each navigation button saves first, and the cursor does not move if Salva returns False.
    ''' </summary>
    Public Overridable Sub tlbPrimo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbPrimo.ItemClick
        Try
            If Not Salva() Then Exit Sub

            dcIstp.MoveFirst()

        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' MovePrevious at the first row, like MoveNext at the last, leaves the position unchanged, as
    ''' the cursor keeps it in range.
    ''' </summary>
    Public Overridable Sub tlbPrecedente_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbPrecedente.ItemClick
        Try
            If Not Salva() Then Exit Sub

            dcIstp.MovePrevious()

        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

    Public Overridable Sub tlbSuccessivo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbSuccessivo.ItemClick
        Try
            If Not Salva() Then Exit Sub

            dcIstp.MoveNext()

        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

    Public Overridable Sub tlbUltimo_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbUltimo.ItemClick
        Try
            If Not Salva() Then Exit Sub

            dcIstp.MoveLast()

        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Help is shown by simulating an F1 key press; SendWait blocks until the key message has been
    ''' processed.
    ''' </summary>
    Public Overridable Sub tlbGuida_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbGuida.ItemClick
        SendKeys.SendWait("{F1}")
    End Sub

    ''' <summary>
    ''' Closing goes through the form's normal closing sequence; any exception it raises is reported
    ''' through GestError.
    ''' </summary>
    Public Overridable Sub tlbEsci_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles tlbEsci.ItemClick
        Try
            Me.Close()

        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

#End Region

#End Region

    ''' <summary>
    ''' Normalises the report file name when the field loses focus: the name is uppercased, and if
    ''' it has no extension and at most 8 characters, ".RPT" is added. For example "fatt" becomes
    ''' "FATT.RPT". A 9-character name such as "FATTURE01" shows an error and gets no suffix.
    ''' </summary>
    Public Overridable Sub edPz_Nomrpt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Nomrpt.LostFocus
        Try
            If edPz_Nomrpt.Text <> "" Then
                edPz_Nomrpt.Text = edPz_Nomrpt.Text.ToUpper
                If Len(oCleIstp.Estensione(edPz_Nomrpt.Text)) = 0 And Len(oCleIstp.NomeFile(edPz_Nomrpt.Text)) <= 8 And edPz_Nomrpt.Text <> "" Then
                    edPz_Nomrpt.Text = edPz_Nomrpt.Text & ".RPT"
                ElseIf Len(oCleIstp.NomeFile(edPz_Nomrpt.Text)) > 8 Then
                    oApp.MsgBoxErr(oApp.Tr(Me, 128309554159677403, "Il nome del File non deve superare gli 8 caratteri"))
                    ' Focus returns to the field only when it is enabled, because Focus on a
                    ' disabled control has no effect.
                    If edPz_Nomrpt.Enabled Then edPz_Nomrpt.Focus()
                End If
                ' A result of just "*.RPT" or ".RPT" names no real file, so the field is cleared.
                If edPz_Nomrpt.Text = "*.RPT" Or edPz_Nomrpt.Text = ".RPT" Then edPz_Nomrpt.Text = ""
            End If
        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Filters are rebuilt only when the operator text is non-empty, so clearing the field leaves
    ''' the expanded filters as they were.
    ''' </summary>
    Public Overridable Sub edPz_strOprel_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edPz_strOprel.TextChanged
        Try
            If Len(edPz_strOprel.Text) > 0 Then
                EspandiFiltri()
            End If
        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

    ''' <summary>
    ''' Filter values are kept in uppercase, and the filters are rebuilt on every change, including
    ''' when the field is emptied. The handlers for edPz_Val2 through edPz_Val7 repeat the same
    ''' pattern.
    ''' </summary>
    Public Overridable Sub edPz_Val1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edPz_Val1.TextChanged
        Try
            ' Setting Text from inside TextChanged replaces what the user typed with its uppercase
            ' form before EspandiFiltri reads it.
            edPz_Val1.Text = edPz_Val1.Text.ToUpper
            EspandiFiltri()
        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

    Public Overridable Sub edPz_Val2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edPz_Val2.TextChanged
        Try
            edPz_Val2.Text = edPz_Val2.Text.ToUpper
            EspandiFiltri()
        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

    Public Overridable Sub edPz_Val3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edPz_Val3.TextChanged
        Try
            edPz_Val3.Text = edPz_Val3.Text.ToUpper
            EspandiFiltri()
        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

    Public Overridable Sub edPz_Val4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edPz_Val4.TextChanged
        Try
            edPz_Val4.Text = edPz_Val4.Text.ToUpper
            EspandiFiltri()
        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

    Public Overridable Sub edPz_Val5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edPz_Val5.TextChanged
        Try
            edPz_Val5.Text = edPz_Val5.Text.ToUpper
            EspandiFiltri()
        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

    Public Overridable Sub edPz_Val6_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edPz_Val6.TextChanged
        Try
            edPz_Val6.Text = edPz_Val6.Text.ToUpper
            EspandiFiltri()
        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

    Public Overridable Sub edPz_Val7_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles edPz_Val7.TextChanged
        Try
            edPz_Val7.Text = edPz_Val7.Text.ToUpper
            EspandiFiltri()
        Catch ex As Exception
            GestError(ex, Me)
        End Try
    End Sub

End Class

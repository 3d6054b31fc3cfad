' Handles the buttons and setup steps of a child form that edits filter settings for a company.
' Numbered filter buttons forward a fixed index to cmdnFiltro or cmdnFiltros. Parenthesis and
' AND/OR/NOT buttons append tokens to one of two expression text boxes, and which box is chosen
' depends on the selected filter tab. Apri loads the settings through oCleIstp into dsIstp and
' binds the PARSTAG table. ApriHlcp opens a modal dialog on the same entity and then saves its
' result. Every handler sends exceptions to CLN__STD.GestError instead of letting them propagate.
Imports SytaVan.CLN__STD
Imports SytaVan.CLS__CPNT
Imports SytaVan.CLS_CRYSTAL__CPNT

Partial Public Class FRM__ISTP
    Inherits FRM__CHIL

#Region " Form functions "
    ''' <summary>
    ''' Each of these handlers passes its own hard-coded index (12 to 15) to cmdnFiltro, so a new
    ''' button needs a handler with a matching number.
    ''' </summary>
    Public Overridable Sub cmdnFiltro12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltro12.Click
        Try
            cmdnFiltro(12)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdnFiltro13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltro13.Click
        Try
            cmdnFiltro(13)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdnFiltro14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltro14.Click
        Try
            cmdnFiltro(14)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdnFiltro15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltro15.Click
        Try
            cmdnFiltro(15)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as above, but indices 1 to 5 go to cmdnFiltros instead of cmdnFiltro.
    ''' </summary>
    Public Overridable Sub cmdnFiltros1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltros1.Click
        Try
            cmdnFiltros(1)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdnFiltros2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltros2.Click
        Try
            cmdnFiltros(2)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdnFiltros3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltros3.Click
        Try
            cmdnFiltros(3)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdnFiltros4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltros4.Click
        Try
            cmdnFiltros(4)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdnFiltros5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltros5.Click
        Try
            cmdnFiltros(5)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdAprip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAprip.Click

        Try
            ' Tab index 3 routes the token to edPz_strOprel2, and any other tab routes it to
            ' edPz_strOprel. Every expression button and ApriHlcp repeat this same check.
            If tsFiltri.SelectedTabPageIndex = 3 Then
                ' The leading space keeps the token apart from earlier text, so "A" becomes "A (".
                edPz_strOprel2.Text = edPz_strOprel2.Text & " ("
                ' Focus goes back to the box so typing can continue, but only when the box is
                ' enabled.
                If edPz_strOprel2.Enabled Then edPz_strOprel2.Focus()
            Else
                edPz_strOprel.Text = edPz_strOprel.Text & " ("
                If edPz_strOprel.Enabled Then edPz_strOprel.Focus()
            End If

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try

    End Sub

    Public Overridable Sub cmdChiudip_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdChiudip.Click

        Try
            If tsFiltri.SelectedTabPageIndex = 3 Then
                edPz_strOprel2.Text = edPz_strOprel2.Text & " )"
                If edPz_strOprel2.Enabled Then edPz_strOprel2.Focus()
            Else
                edPz_strOprel.Text = edPz_strOprel.Text & " )"
                If edPz_strOprel.Enabled Then edPz_strOprel.Focus()
            End If
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' The keyword is padded on both sides, so "A" becomes "A AND ". Unlike the parenthesis
    ''' buttons, the operator buttons leave focus where it is.
    ''' </summary>
    Public Overridable Sub cmdOpAnd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOpAnd.Click
        Try
            If tsFiltri.SelectedTabPageIndex = 3 Then
                edPz_strOprel2.Text = edPz_strOprel2.Text & " AND "
            Else
                edPz_strOprel.Text = edPz_strOprel.Text & " AND "
            End If
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdOpOr_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOpOr.Click
        Try
            If tsFiltri.SelectedTabPageIndex = 3 Then
                edPz_strOprel2.Text = edPz_strOprel2.Text & " OR "
            Else
                edPz_strOprel.Text = edPz_strOprel.Text & " OR "
            End If
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdOpNot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdOpNot.Click
        Try
            If tsFiltri.SelectedTabPageIndex = 3 Then
                edPz_strOprel2.Text = edPz_strOprel2.Text & " NOT "
            Else
                edPz_strOprel.Text = edPz_strOprel.Text & " NOT "
            End If
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Function Apri() As Boolean
        Try
            NTSFormClearDataBinding(Me)

            ' If the entity cannot load the settings, the form closes itself and reports False to
            ' the caller.
            If Not oCleIstp.Apri(DittaCorrente, dsIstp) Then
                Me.Close()
                Return False
            End If

            dcIstp.DataSource = dsIstp.Tables("PARSTAG")
            ' AcceptChanges marks the freshly loaded rows as unchanged, so only later edits show
            ' up as pending changes.
            dsIstp.AcceptChanges()
            ' Once records exist, the code field is locked and their code cannot be edited here.
            If dsIstp.Tables("PARSTAG").Rows.Count > 0 Then edPz_Codform.Enabled = False

            Bindcontrols()
            GctlSetRoules()

            ' With an empty table the new-record handler runs after binding, so the form opens on
            ' a blank record ready to edit instead of on nothing.
            If dsIstp.Tables("PARSTAG").Rows.Count = 0 Then
                tlbNuovo_ItemClick(tlbNuovo, Nothing)
            End If

            ' ResetBindings(False) refreshes the bound values without rereading the schema, and
            ' the cursor then moves to the first row.
            dcIstp.ResetBindings(False)
            dcIstp.MoveFirst()
            Return True

        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
        ' False is returned when the entity could not open the settings, or when an exception was caught above.
        Return False
    End Function

    ''' <summary>
    ''' The value i is only passed through to the save call and picks which entry the dialog result
    ''' is stored under.
    ''' </summary>
    Public Overridable Sub ApriHlcp(ByVal i As Integer)
        Dim frm As FRM__HLCP = Nothing
        Dim oCldp As New CLE__CLDP

        Try
            frm = CType(NTSNewFormModal("FRM__HLCP"), FRM__HLCP)
            ' These three entity fields are cleared because the dialog receives this same oCleIstp
            ' object, so values left from an earlier call do not carry over.
            oCleIstp.strParstagDescam = ""
            oCleIstp.strParstagColumn = ""
            oCleIstp.nParstagTipo = 0
            frm.Init(oMenu, oCldp, DittaCorrente, Nothing)
            frm.InitEntity(oCleIstp)
            frm.ShowDialog()
            ' The save runs after ShowDialog returns, however the dialog was closed. Tab 3 selects
            ' SalvaHlcpS, and any other tab selects SalvaHlcp, both keyed by the current form
            ' code.
            If tsFiltri.SelectedTabPageIndex = 3 Then
                oCleIstp.SalvaHlcpS(i, edPz_Codform.Text)
            Else
                oCleIstp.SalvaHlcp(i, edPz_Codform.Text)
            End If
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        Finally
            ' The modal form is disposed in Finally, so it is released even when creation, the
            ' dialog or the save throws.
            If Not frm Is Nothing Then frm.Dispose()
            frm = Nothing
        End Try
    End Sub


#End Region

End Class

' Lookup of the distinct values of column strHlvlCampo of table strHlvlTabella, opened by
' ApriZoomTabella and ApriZoomTabellaS.
Partial Public Class FRM__HLVL
    Inherits FRM__CHIL

    Public oCleIstp As CLE__ISTP
    Public WithEvents grdLista As DataGridView
    Public WithEvents cmdOk As NTSButton
    Public WithEvents cmdAnnulla As NTSButton

    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        oMenu = Menu
        oApp = oMenu.App
        If Ditta <> "" Then DittaCorrente = Ditta Else DittaCorrente = oApp.Ditta
        InitializeComponent()
        Return True
    End Function

    Public Overridable Sub InitEntity(ByVal oCleIstp As CLE__ISTP)
        Me.oCleIstp = oCleIstp
        ' The caller saves strHlvlValore only when it is not empty, so a cancel leaves it empty.
        oCleIstp.strHlvlValore = ""
    End Sub

    Private Sub InitializeComponent()
        grdLista = New DataGridView
        cmdOk = New NTSButton
        cmdAnnulla = New NTSButton

        grdLista.Name = "grdLista"
        grdLista.SetBounds(8, 8, 464, 300)
        grdLista.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        grdLista.ReadOnly = True
        grdLista.AllowUserToAddRows = False
        grdLista.AllowUserToDeleteRows = False
        grdLista.MultiSelect = False
        grdLista.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        grdLista.RowHeadersVisible = False
        grdLista.AutoGenerateColumns = False
        grdLista.Columns.Add(New DataGridViewTextBoxColumn With {.Name = "valore", .DataPropertyName = "valore", .HeaderText = oApp.Tr(Me, 134100000000000021, "Valore"), .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill})

        cmdOk.Name = "cmdOk"
        cmdOk.Text = "&Ok"
        cmdOk.SetBounds(316, 316, 75, 25)
        cmdOk.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right

        cmdAnnulla.Name = "cmdAnnulla"
        cmdAnnulla.Text = "&Annulla"
        cmdAnnulla.SetBounds(397, 316, 75, 25)
        cmdAnnulla.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        cmdAnnulla.DialogResult = DialogResult.Cancel

        Me.Name = "FRM__HLVL"
        Me.Text = oApp.Tr(Me, 134100000000000022, "Valori")
        Me.ClientSize = New Size(480, 349)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.ShowInTaskbar = False
        Me.Controls.AddRange(New Control() {grdLista, cmdOk, cmdAnnulla})
        Me.AcceptButton = cmdOk
        Me.CancelButton = cmdAnnulla
    End Sub

    Public Overridable Sub FRM__HLVL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            grdLista.DataSource = oCleIstp.ElencoValori(oCleIstp.strHlvlTabella, oCleIstp.strHlvlCampo)
        Catch ex As Exception
            Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub Scegli()
        Try
            ' With no row to pick, OK closes the dialog as Cancel does.
            If grdLista.CurrentRow Is Nothing Then Me.Close() : Exit Sub
            Dim dr As DataRow = CType(grdLista.CurrentRow.DataBoundItem, DataRowView).Row
            oCleIstp.strHlvlValore = dr!valore.ToString
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Scegli()
    End Sub

    Public Overridable Sub grdLista_CellDoubleClick(ByVal sender As System.Object, ByVal e As DataGridViewCellEventArgs) Handles grdLista.CellDoubleClick
        If e.RowIndex >= 0 Then Scegli()
    End Sub

End Class

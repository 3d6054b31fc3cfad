' Lookup of the database's columns (TABLE.FIELD, description, type code), opened by ApriHlcp.
Partial Public Class FRM__HLCP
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
        ' strParstagColumn, strParstagDescam and nParstagTipo were reset by the caller and stay
        ' so when nothing is picked.
        Me.oCleIstp = oCleIstp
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
        grdLista.Columns.Add(New DataGridViewTextBoxColumn With {.Name = "colonna", .DataPropertyName = "colonna", .HeaderText = oApp.Tr(Me, 134100000000000011, "Colonna"), .Width = 200})
        grdLista.Columns.Add(New DataGridViewTextBoxColumn With {.Name = "descrizione", .DataPropertyName = "descrizione", .HeaderText = oApp.Tr(Me, 134100000000000012, "Descrizione"), .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill})
        grdLista.Columns.Add(New DataGridViewTextBoxColumn With {.Name = "tipo", .DataPropertyName = "tipo", .HeaderText = oApp.Tr(Me, 134100000000000013, "Tipo"), .Width = 50})

        cmdOk.Name = "cmdOk"
        cmdOk.Text = "&Ok"
        cmdOk.SetBounds(316, 316, 75, 25)
        cmdOk.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right

        cmdAnnulla.Name = "cmdAnnulla"
        cmdAnnulla.Text = "&Annulla"
        cmdAnnulla.SetBounds(397, 316, 75, 25)
        cmdAnnulla.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        cmdAnnulla.DialogResult = DialogResult.Cancel

        Me.Name = "FRM__HLCP"
        Me.Text = oApp.Tr(Me, 134100000000000014, "Colonne")
        Me.ClientSize = New Size(480, 349)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.ShowInTaskbar = False
        Me.Controls.AddRange(New Control() {grdLista, cmdOk, cmdAnnulla})
        Me.AcceptButton = cmdOk
        Me.CancelButton = cmdAnnulla
    End Sub

    Public Overridable Sub FRM__HLCP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            grdLista.DataSource = oCleIstp.ElencoColonne()
        Catch ex As Exception
            Dim strErr As String = CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub Scegli()
        Try
            ' With no row to pick, OK closes the dialog as Cancel does.
            If grdLista.CurrentRow Is Nothing Then Me.Close() : Exit Sub
            Dim dr As DataRow = CType(grdLista.CurrentRow.DataBoundItem, DataRowView).Row
            oCleIstp.strParstagColumn = dr!colonna.ToString
            oCleIstp.strParstagDescam = dr!descrizione.ToString
            oCleIstp.nParstagTipo = CInt(dr!tipo)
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

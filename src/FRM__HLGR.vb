' Base of the module's lookup dialogs FRM__HLPZ, FRM__HLCP and FRM__HLVL: a grid of rows; OK or a
' double-click picks the current row, Cancel picks nothing.
Public MustInherit Class FRM__HLGR
    Inherits FRM__CHIL

    Public oCleIstp As CLE__ISTP
    Public WithEvents grdLista As DataGridView
    Public WithEvents cmdOk As NTSButton
    Public WithEvents cmdAnnulla As NTSButton

    ''' <summary>
    ''' oApp must be set before InitializeComponent, whose last step calls Intestazioni, and the
    ''' subclasses' Intestazioni read oApp.Tr.
    ''' </summary>
    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        oMenu = Menu
        oApp = oMenu.App
        If Ditta <> "" Then DittaCorrente = Ditta Else DittaCorrente = oApp.Ditta
        InitializeComponent()
        Return True
    End Function

    ''' <summary>
    ''' Call before the dialog loads, since Righe and Scelta in the subclasses work through
    ''' oCleIstp.
    ''' </summary>
    Public Overridable Sub InitEntity(ByVal oCleIstp As CLE__ISTP)
        Me.oCleIstp = oCleIstp
    End Sub

    ''' <summary>The dialog's title and the grid's columns.</summary>
    Protected MustOverride Sub Intestazioni()

    ''' <summary>The rows to pick from.</summary>
    Protected MustOverride Function Righe() As DataTable

    ''' <summary>Hands the picked row to the entity.</summary>
    Protected MustOverride Sub Scelta(ByVal dr As DataRow)

    ''' <summary>
    ''' Binds by DataPropertyName to a column of the table Righe returns; with AutoGenerateColumns
    ''' off, only columns added here appear. Usable only once grdLista exists, that is from
    ''' Intestazioni.
    ''' </summary>
    Protected Sub Colonna(ByVal strNome As String, ByVal strIntestazione As String, ByVal nLarghezza As Integer)
        grdLista.Columns.Add(New DataGridViewTextBoxColumn With {.Name = strNome, .DataPropertyName = strNome, .HeaderText = strIntestazione, .Width = nLarghezza})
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

        cmdOk.Name = "cmdOk"
        cmdOk.Text = "&Ok"
        cmdOk.SetBounds(316, 316, 75, 25)
        cmdOk.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right

        cmdAnnulla.Name = "cmdAnnulla"
        cmdAnnulla.Text = "&Annulla"
        cmdAnnulla.SetBounds(397, 316, 75, 25)
        cmdAnnulla.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        cmdAnnulla.DialogResult = DialogResult.Cancel

        Me.ClientSize = New Size(480, 349)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.ShowInTaskbar = False
        Me.Controls.AddRange(New Control() {grdLista, cmdOk, cmdAnnulla})
        Me.AcceptButton = cmdOk
        Me.CancelButton = cmdAnnulla
        Intestazioni()
    End Sub

    ''' <summary>
    ''' Rows are read again each time a dialog opens, so they reflect what is stored at that moment.
    ''' </summary>
    Public Overridable Sub FRM__HLGR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            grdLista.DataSource = Righe()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub Scegli()
        Try
            ' With no row to pick, OK closes the dialog as Cancel does.
            If grdLista.CurrentRow Is Nothing Then Me.Close() : Exit Sub
            ' DataBoundItem is a DataRowView because the grid is bound to a DataTable; Scelta
            ' writes the pick into the entity's exchange fields, which the caller reads after the
            ' dialog closes.
            Scelta(CType(grdLista.CurrentRow.DataBoundItem, DataRowView).Row)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Scegli()
    End Sub

    Public Overridable Sub grdLista_CellDoubleClick(ByVal sender As System.Object, ByVal e As DataGridViewCellEventArgs) Handles grdLista.CellDoubleClick
        ' A RowIndex of -1 is a double-click on the header, which picks nothing.
        If e.RowIndex >= 0 Then Scegli()
    End Sub

End Class

' Operators who may use one print format of the company, opened by tlbAccessi for a saved format.
Partial Public Class FRM__GACC
    Inherits FRM__CHIL

    Public oCleIstp As CLE__ISTP
    Public nCodform As Integer
    Public WithEvents lstOperatori As ListBox
    Public WithEvents edOperatore As TextBox
    Public WithEvents cmdAggiungi As NTSButton
    Public WithEvents cmdRimuovi As NTSButton
    Public WithEvents cmdOk As NTSButton
    Public WithEvents cmdAnnulla As NTSButton

    ''' <summary>
    ''' Sets oMenu and oApp before building the controls, because InitializeComponent calls oApp.Tr
    ''' for the title and fails if oApp is still unset.
    ''' </summary>
    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean
        oMenu = Menu
        oApp = oMenu.App
        If Ditta <> "" Then DittaCorrente = Ditta Else DittaCorrente = oApp.Ditta
        InitializeComponent()
        Return True
    End Function

    ''' <summary>
    ''' Call before the form loads: Load reads the operators of nCodform through oCleIstp, and Ok
    ''' saves back to the same format.
    ''' </summary>
    Public Overridable Sub InitEntity(ByVal oCleIstp As CLE__ISTP, ByVal nCodform As Integer)
        Me.oCleIstp = oCleIstp
        Me.nCodform = nCodform
    End Sub

    Private Sub InitializeComponent()
        lstOperatori = New ListBox
        edOperatore = New TextBox
        cmdAggiungi = New NTSButton
        cmdRimuovi = New NTSButton
        cmdOk = New NTSButton
        cmdAnnulla = New NTSButton

        lstOperatori.Name = "lstOperatori"
        lstOperatori.SetBounds(8, 8, 240, 240)
        lstOperatori.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right

        edOperatore.Name = "edOperatore"
        edOperatore.SetBounds(256, 8, 136, 20)
        edOperatore.Anchor = AnchorStyles.Top Or AnchorStyles.Right

        cmdAggiungi.Name = "cmdAggiungi"
        cmdAggiungi.Text = "&Aggiungi"
        cmdAggiungi.SetBounds(256, 36, 136, 25)
        cmdAggiungi.Anchor = AnchorStyles.Top Or AnchorStyles.Right

        cmdRimuovi.Name = "cmdRimuovi"
        cmdRimuovi.Text = "&Rimuovi"
        cmdRimuovi.SetBounds(256, 67, 136, 25)
        cmdRimuovi.Anchor = AnchorStyles.Top Or AnchorStyles.Right

        cmdOk.Name = "cmdOk"
        cmdOk.Text = "&Ok"
        cmdOk.SetBounds(236, 256, 75, 25)
        cmdOk.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right

        cmdAnnulla.Name = "cmdAnnulla"
        cmdAnnulla.Text = "&Annulla"
        cmdAnnulla.SetBounds(317, 256, 75, 25)
        cmdAnnulla.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        cmdAnnulla.DialogResult = DialogResult.Cancel

        Me.Name = "FRM__GACC"
        Me.Text = oApp.Tr(Me, 134100000000000031, "Accessi per operatore")
        Me.ClientSize = New Size(400, 289)
        Me.StartPosition = FormStartPosition.CenterParent
        Me.MinimizeBox = False
        Me.MaximizeBox = False
        Me.ShowInTaskbar = False
        Me.Controls.AddRange(New Control() {lstOperatori, edOperatore, cmdAggiungi, cmdRimuovi, cmdOk, cmdAnnulla})
        Me.AcceptButton = cmdOk
        Me.CancelButton = cmdAnnulla
    End Sub

    ''' <summary>
    ''' Lists the stored operators of the format; if the read fails partway, the list keeps the
    ''' names added so far.
    ''' </summary>
    Public Overridable Sub FRM__GACC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            For Each strOperatore As String In oCleIstp.ElencoOperatori(nCodform)
                lstOperatori.Items.Add(strOperatore)
            Next
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdAggiungi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAggiungi.Click
        Try
            Dim strOperatore As String = edOperatore.Text.Trim
            ' The name is trimmed; blank names and names already listed are skipped, matched by
            ' string equality, so names differing only in case are both kept.
            If strOperatore <> "" And Not lstOperatori.Items.Contains(strOperatore) Then lstOperatori.Items.Add(strOperatore)
            edOperatore.Text = ""
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    Public Overridable Sub cmdRimuovi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRimuovi.Click
        Try
            ' Does nothing when no row is selected.
            If lstOperatori.SelectedIndex >= 0 Then lstOperatori.Items.RemoveAt(lstOperatori.SelectedIndex)
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces the format's whole stored list in one transaction, so an empty list removes every
    ''' operator; on failure the error is shown and the dialog stays open without an OK result.
    ''' </summary>
    Public Overridable Sub cmdOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOk.Click
        Try
            Dim lstNomi As New List(Of String)
            For Each strOperatore As String In lstOperatori.Items
                lstNomi.Add(strOperatore)
            Next
            oCleIstp.SalvaOperatori(nCodform, lstNomi)
            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

End Class

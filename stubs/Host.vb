' Stand-in for the host ERP's framework that loads the child form (application, menu, base child
' form, standard library, zooms, file dialog). The host program is not rebuilt: this holds only the
' members the module calls, doing their work on plain Windows Forms; the host's user rules, default
' values, scripts and remoting are not configured here.

Imports System.ComponentModel
Imports System.IO
Imports System.Reflection

Namespace SytaVan

    Public Delegate Sub NTSEventHandler(ByVal sender As Object, ByVal e As NTSEventArgs)

    Public Class NTSEventArgs
        Inherits EventArgs

        Public ReadOnly Property TipoEvento As String
        Public ReadOnly Property Message As String

        Public Sub New(ByVal strTipoEvento As String, ByVal strMessaggio As String)
            TipoEvento = strTipoEvento
            Message = strMessaggio
        End Sub
    End Class

    Public Class CLE__CLDP
    End Class

    Public Class CLE__EVNT
    End Class

    Public Class CLE__PATB
        Public strCodPdc As String = ""
        Public nEscomp As Integer
    End Class

    ''' <summary>The host application: company, folders, log, database connection and messages.</summary>
    Public Class CLE__APP
        Public Ditta As String = ""
        Public ServerDir As String = ""
        Public NetDir As String = ""
        Public ChildImageDir As String = ""
        Public InfoError As String = ""
        Public ErrorLogFile As String = ""
        Public ConnectionString As String = ""

        Public Function Tr(ByVal oForm As Object, ByVal nChiave As Long, ByVal strTesto As String) As String
            Return strTesto
        End Function

        Public Sub MsgBoxErr(ByVal strTesto As String)
            NTSDialog.Mostra("Errore", strTesto, MessageBoxButtons.OK)
        End Sub

        Public Function MsgBoxInfoYesNo_DefYes(ByVal strTesto As String) As MsgBoxResult
            Return If(NTSDialog.Mostra("Domanda", strTesto, MessageBoxButtons.YesNo) = DialogResult.Yes, MsgBoxResult.Yes, MsgBoxResult.No)
        End Function
    End Class

    Public Class CLE__MENU
        Public App As CLE__APP
        Public oCleComm As Object

        ''' <summary>No remoting in this stand-in: every module runs in process.</summary>
        Public Function Remoting(ByVal strModulo As String, ByRef strServer As String, ByRef strPort As String) As Boolean
            strServer = ""
            strPort = ""
            Return False
        End Function
    End Class

    ''' <summary>The host's message, question and input boxes: one plain modal dialog.</summary>
    Public Class NTSDialog
        Inherits Form

        Public ReadOnly edTesto As New TextBox With {.Name = "edTesto", .Dock = DockStyle.Top}

        Public Sub New(ByVal strTitolo As String, ByVal strTesto As String, ByVal buttons As MessageBoxButtons, ByVal bInput As Boolean)
            Text = strTitolo
            FormBorderStyle = FormBorderStyle.FixedDialog
            StartPosition = FormStartPosition.CenterParent
            MinimizeBox = False
            MaximizeBox = False
            ShowInTaskbar = False
            ClientSize = New Size(380, If(bInput, 110, 90))
            Dim pnButtons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.RightToLeft, .Height = 34}
            Dim risposte() As DialogResult = If(buttons = MessageBoxButtons.YesNo, {DialogResult.No, DialogResult.Yes},
                                               If(buttons = MessageBoxButtons.OKCancel, {DialogResult.Cancel, DialogResult.OK}, {DialogResult.OK}))
            For Each res As DialogResult In risposte
                Dim cmd As New Button With {.Name = "cmd" & res.ToString, .Text = "&" & res.ToString, .DialogResult = res}
                pnButtons.Controls.Add(cmd)
                If res = DialogResult.Yes OrElse res = DialogResult.OK Then AcceptButton = cmd
                If res = DialogResult.No OrElse res = DialogResult.Cancel Then CancelButton = cmd
            Next
            If bInput Then Controls.Add(edTesto)
            Controls.Add(New Label With {.Name = "lbTesto", .Text = strTesto, .Dock = DockStyle.Top, .Height = 40})
            Controls.Add(pnButtons)
        End Sub

        Public Shared Function Mostra(ByVal strTitolo As String, ByVal strTesto As String, ByVal buttons As MessageBoxButtons) As DialogResult
            Using dlg As New NTSDialog(strTitolo, strTesto, buttons, False)
                Return dlg.ShowDialog(Form.ActiveForm)
            End Using
        End Function
    End Class

    ''' <summary>The host's archive zooms: a plain dialog where the operator types the code.</summary>
    Public Module NTSZOOM
        Public strIn As String = ""

        Public Sub ZoomStrIn(ByVal strZoom As String, ByVal strDitta As String, ByVal oPatb As CLE__PATB)
            Using dlg As New NTSDialog(strZoom, "Codice (ditta " & strDitta & ")", MessageBoxButtons.OKCancel, True)
                strIn = If(dlg.ShowDialog(Form.ActiveForm) = DialogResult.OK, dlg.edTesto.Text.Trim, "")
            End Using
        End Sub
    End Module

    ''' <summary>The host's open-file dialog: the path is typed or chosen with the system dialog.</summary>
    Public Class NTSOpenFileDialog
        Public CheckFileExists As Boolean
        Public ShowReadOnly As Boolean
        Public ShowHelp As Boolean
        Public DefaultExt As String = ""
        Public Title As String = ""
        Public Filter As String = ""
        Public InitialDirectory As String = ""
        Public FileName As String = ""
        Public oMenu As CLE__MENU

        Public Function ShowDialog() As DialogResult
            Using dlg As New NTSDialog(Title, "File", MessageBoxButtons.OKCancel, True)
                Dim cmdSfoglia As New Button With {.Name = "cmdSfoglia", .Text = "...", .Dock = DockStyle.Right, .Width = 30}
                AddHandler cmdSfoglia.Click, Sub()
                                                 Using ofd As New OpenFileDialog With {.Filter = Filter, .DefaultExt = DefaultExt, .CheckFileExists = CheckFileExists}
                                                     If ofd.ShowDialog(dlg) = DialogResult.OK Then dlg.edTesto.Text = ofd.FileName
                                                 End Using
                                             End Sub
                dlg.edTesto.Controls.Add(cmdSfoglia)
                dlg.edTesto.Text = FileName
                If dlg.ShowDialog(Form.ActiveForm) <> DialogResult.OK Then Return DialogResult.Cancel
                If CheckFileExists AndAlso Not File.Exists(dlg.edTesto.Text) Then
                    NTSDialog.Mostra("Errore", "File non trovato: " & dlg.edTesto.Text, MessageBoxButtons.OK)
                    Return DialogResult.Cancel
                End If
                FileName = dlg.edTesto.Text
                Return DialogResult.OK
            End Using
        End Function
    End Class

    Public Module CLN__STD

        ''' <summary>
        ''' Makes the entity strEntity ("BE__ISTP" gives class CLE__ISTP) of the module strDll, whose
        ''' file strDll.dll must be in the server or net folder. False, with the reason, when it can't.
        ''' </summary>
        Public Function NTSIstanziaDll(ByVal strServerDir As String, ByVal strNetDir As String, ByVal strDll As String, ByVal strEntity As String,
                                       ByRef oEntity As Object, ByRef strErrore As String, ByVal bRemoting As Boolean,
                                       ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
            Try
                Dim strFile As String = Path.Combine(strServerDir, strDll & ".dll")
                If Not File.Exists(strFile) Then strFile = Path.Combine(strNetDir, strDll & ".dll")
                If Not File.Exists(strFile) Then
                    strErrore = "File " & strDll & ".dll non trovato in '" & strServerDir & "' né in '" & strNetDir & "'"
                    Return False
                End If
                Dim strNome As String = AssemblyName.GetAssemblyName(strFile).Name
                Dim asm As Assembly = AppDomain.CurrentDomain.GetAssemblies().FirstOrDefault(Function(a) a.GetName().Name = strNome)
                If asm Is Nothing Then asm = Assembly.LoadFrom(strFile)
                Dim tipo As Type = asm.GetType("SytaVan.CL" & Mid(strEntity, 2))
                If tipo Is Nothing Then
                    strErrore = "Entity " & strEntity & " non presente in " & strFile
                    Return False
                End If
                oEntity = Activator.CreateInstance(tipo)
                Return True
            Catch ex As Exception
                strErrore = ex.Message
                Return False
            End Try
        End Function

        ''' <summary>Writes the error to the log file (the form's application's, if none is given) and shows it.</summary>
        Public Function GestError(ByVal ex As Exception, ByVal oForm As Object, Optional ByVal strInfo As String = "",
                                  Optional ByVal strInfoError As String = "", Optional ByVal strLogFile As String = "",
                                  Optional ByVal bMostra As Boolean = True) As String
            Dim oApp As CLE__APP = If(TypeOf oForm Is FRM__CHIL, CType(oForm, FRM__CHIL).oApp, Nothing)
            If strLogFile = "" AndAlso oApp IsNot Nothing Then strLogFile = oApp.ErrorLogFile
            Dim strNomeForm As String = If(TypeOf oForm Is Control, CType(oForm, Control).Name, "")
            Dim strMsg As String = ex.Message
            If strLogFile <> "" Then
                File.AppendAllText(strLogFile, Now.ToString("yyyy-MM-dd HH:mm:ss") & " " & strNomeForm & " " & strInfo & vbCrLf & ex.ToString & vbCrLf)
            End If
            If bMostra Then NTSDialog.Mostra("Errore", strMsg, MessageBoxButtons.OK)
            Return strMsg
        End Function

        Public Function NTSCStr(ByVal oValore As Object) As String
            If oValore Is Nothing OrElse IsDBNull(oValore) Then Return ""
            Return oValore.ToString
        End Function

        Public Function NTSCInt(ByVal oValore As Object) As Integer
            Return CInt(Val(NTSCStr(oValore)))
        End Function

    End Module

    ''' <summary>
    ''' The host's base child form: application, menu, company, data binding of the NTS controls by
    ''' their NTSDbField, required fields, zoom and help keys.
    ''' </summary>
    Public Class FRM__CHIL
        Inherits Form

        Public oApp As CLE__APP
        Public oMenu As CLE__MENU
        Public DittaCorrente As String = ""
        Public GctlTipoDoc As String = ""
        Public bRemoting As Boolean
        Public strRemoteServer As String = ""
        Public strRemotePort As String = ""
        Public NTSScript As Object
        Public frmPopup As New DevExpress.XtraEditors.PanelControl
        Public frmAuto As New DevExpress.XtraEditors.PanelControl
        Public dttSmartArt As New DataTable
        Friend oBarManager As DevExpress.XtraBars.BarManager
        Private dcLegato As BindingSource
        Private dtLegata As DataTable

        ''' <summary>The child forms call the string function Left unqualified: the form's Left property must not hide it.</summary>
        Public Shadows Function Left(ByVal strTesto As String, ByVal nLunghezza As Integer) As String
            Return Strings.Left(strTesto, nLunghezza)
        End Function

        ''' <summary>Every control under oParent, depth first.</summary>
        Private Shared Iterator Function Controlli(ByVal oParent As Control) As IEnumerable(Of Control)
            For Each ctl As Control In oParent.Controls
                Yield ctl
                For Each figlio As Control In Controlli(ctl)
                    Yield figlio
                Next
            Next
        End Function

        ''' <summary>Binds each control whose NTSDbField is "table.column" to that column of bs.</summary>
        Public Sub NTSFormAddDataBinding(ByVal bs As BindingSource, ByVal oForm As Control)
            Dim dt As DataTable = TryCast(bs.DataSource, DataTable)
            If dt IsNot Nothing AndAlso dt IsNot dtLegata Then
                AddHandler dt.ColumnChanged, Sub(s, e) RinfrescaCampi(e.Row, e.Column.ColumnName)
                AddHandler dt.RowChanged, Sub(s, e) RinfrescaCampi(e.Row, "")
                dtLegata = dt
            End If
            dcLegato = bs
            For Each ctl As Control In Controlli(oForm)
                Dim strDbField As String = NTSDbFieldDi(ctl)
                Dim strCampo As String = Mid(strDbField, InStr(strDbField, ".") + 1)
                If strCampo = "" Then Continue For
                If TypeOf ctl Is ComboBox Then
                    ctl.DataBindings.Add("EditValue", bs, strCampo, True, DataSourceUpdateMode.OnPropertyChanged)
                Else
                    ctl.DataBindings.Add("Text", bs, strCampo, True, DataSourceUpdateMode.OnValidation, "")
                End If
            Next
        End Sub

        ''' <summary>A change made to the shown row in code (one column, or all: "") shows in its fields.</summary>
        Private Sub RinfrescaCampi(ByVal dr As DataRow, ByVal strColonna As String)
            Dim drv As DataRowView = TryCast(dcLegato.Current, DataRowView)
            If drv Is Nothing OrElse drv.Row IsNot dr Then Return
            For Each ctl As Control In Controlli(Me)
                For Each b As Binding In ctl.DataBindings
                    If b.DataSource Is dcLegato AndAlso (strColonna = "" OrElse String.Equals(b.BindingMemberInfo.BindingField, strColonna, StringComparison.OrdinalIgnoreCase)) Then b.ReadValue()
                Next
            Next
        End Sub

        Public Sub NTSFormClearDataBinding(ByVal oForm As Control)
            For Each ctl As Control In Controlli(oForm)
                If NTSDbFieldDi(ctl) <> "" Then ctl.DataBindings.Clear()
            Next
        End Sub

        Private Shared Function NTSDbFieldDi(ByVal ctl As Control) As String
            If TypeOf ctl Is NTSTextBox Then Return CType(ctl, NTSTextBox).NTSDbField
            If TypeOf ctl Is NTSComboBox Then Return CType(ctl, NTSComboBox).NTSDbField
            Return ""
        End Function

        ''' <summary>Pushes the edit of the focused control into its row and ends the row's edit.</summary>
        Public Sub ValidaLastControl()
            If ActiveControl IsNot Nothing Then
                For Each b As Binding In ActiveControl.DataBindings
                    b.WriteValue()
                Next
            End If
            If dcLegato IsNot Nothing Then dcLegato.EndEdit()
        End Sub

        ''' <summary>False, with a message, while a field marked by SOLNONEXSetRichiesto is empty.</summary>
        Public Function GctlControllaOutNotEqual() As Boolean
            For Each ctl As NTSTextBox In Controlli(Me).OfType(Of NTSTextBox)()
                If ctl.Richiesto AndAlso ctl.Vuoto Then
                    oApp.MsgBoxErr(oApp.Tr(Me, 0, "Campo obbligatorio: ") & ctl.Caption)
                    If ctl.Enabled Then ctl.Focus()
                    Return False
                End If
            Next
            Return True
        End Function

        ' The host's user rules, default values and scripts: none are configured in this stand-in.
        Public Sub GctlSetRoules()
        End Sub

        Public Sub GctlApplicaDefaultValue(ByVal bModifica As Boolean)
        End Sub

        Public Sub SOLNONEXScriptExec(ByVal strEvento As String, ByVal oForm As Object, ByVal oParam As Object)
        End Sub

        Public Sub InitControlsBeginEndInit(ByVal oForm As Control, ByVal bFine As Boolean)
            If bFine Then oForm.ResumeLayout() Else oForm.SuspendLayout()
        End Sub

        ''' <summary>Shows what the entity reports.</summary>
        Public Sub GestisciEventiEntity(ByVal sender As Object, ByVal e As NTSEventArgs)
            If e.Message <> "" Then oApp.MsgBoxErr(e.Message)
        End Sub

        ''' <summary>Makes the form of the named class of the loaded modules.</summary>
        Public Function NTSNewFormModal(ByVal strNome As String) As Form
            For Each asm As Assembly In AppDomain.CurrentDomain.GetAssemblies()
                Dim tipo As Type = asm.GetType("SytaVan." & strNome)
                If tipo IsNot Nothing Then Return CType(Activator.CreateInstance(tipo), Form)
            Next
            Throw New TypeLoadException("Form " & strNome & " non trovata")
        End Function

        ''' <summary>The focused field, Nothing if none.</summary>
        Public Function NTSFindControlForZoom() As Control
            Return ActiveControl
        End Function

        ''' <summary>The editor button of a field runs the zoom, as F5 does.</summary>
        Friend Sub NTSZoomDaPulsante()
            If oBarManager IsNot Nothing Then oBarManager.RunShortcut(Keys.F5)
        End Sub

        Public Sub New()
            KeyPreview = True
        End Sub

        ''' <summary>
        ''' The keys a child form sends to itself. Mono's SendKeys turns function keys into letters, so
        ''' a function key ("{F1}") goes to the active form's key handling; other keys to SendKeys.
        ''' </summary>
        Public NotInheritable Class SendKeys
            Public Shared Sub SendWait(ByVal strKeys As String)
                Dim frm As FRM__CHIL = TryCast(Form.ActiveForm, FRM__CHIL)
                If frm IsNot Nothing AndAlso (strKeys Like "{F#}" OrElse strKeys Like "{F1#}") Then
                    frm.OnKeyDown(New KeyEventArgs(CType([Enum].Parse(GetType(Keys), strKeys.Trim("{"c, "}"c)), Keys)))
                Else
                    System.Windows.Forms.SendKeys.SendWait(strKeys)
                End If
            End Sub
        End Class

        ''' <summary>F1 shows the form's help topic.</summary>
        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyData = Keys.F1 Then
                e.Handled = True
                NTSDialog.Mostra("Guida", "Guida in linea: " & Text & " (" & Name & ")", MessageBoxButtons.OK)
            End If
        End Sub
    End Class

End Namespace

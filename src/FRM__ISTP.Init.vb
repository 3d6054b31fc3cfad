' Declares the form's controls and the Init routine that binds the form to its menu, application
' and a business entity. Init runs in a fixed order: it stores the menu, application and call
' parameters, chooses the company, builds the controls, loads the BN__ISTP entity, attaches its
' event handler, and then initialises the entity. It returns True only when both entity steps
' succeed. Several controls come in sets numbered 1 to 5 (columns, types, operators, values,
' descriptions and buttons).
Partial Public Class FRM__ISTP
    Inherits FRM__CHIL

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles clauses bind to these controls.
    ''' </summary>
    Public WithEvents edPz_Descam11 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_strOprel As SytaVan.NTSTextBoxStr
    Public WithEvents lbDisplayfiltri2 As SytaVan.NTSLabel
    Public WithEvents lbDisplayfiltri1 As SytaVan.NTSLabel
    Public WithEvents lbPz_strOprel2 As SytaVan.NTSLabel
    Public WithEvents edPz_strOprel2 As SytaVan.NTSTextBoxStr
    Public WithEvents NtsTabPage4 As SytaVan.NTSTabPage
    Public WithEvents NtsPanel1 As SytaVan.NTSPanel
    Public WithEvents lbPz_Vals1 As SytaVan.NTSLabel
    Public WithEvents lbPz_Ops1 As SytaVan.NTSLabel
    Public WithEvents lbPz_Tipos1 As SytaVan.NTSLabel
    Public WithEvents lbPz_Columns1 As SytaVan.NTSLabel
    Public WithEvents lbSubQ5 As SytaVan.NTSLabel
    Public WithEvents lbSubQ4 As SytaVan.NTSLabel
    Public WithEvents lbSubQ3 As SytaVan.NTSLabel
    Public WithEvents lbSubQ2 As SytaVan.NTSLabel
    Public WithEvents lbSubQ1 As SytaVan.NTSLabel
    Public WithEvents cmdnFiltros5 As SytaVan.NTSButton
    Public WithEvents cmdnFiltros4 As SytaVan.NTSButton
    Public WithEvents cmdnFiltros3 As SytaVan.NTSButton
    Public WithEvents cmdnFiltros2 As SytaVan.NTSButton
    Public WithEvents cmdnFiltros1 As SytaVan.NTSButton
    Public WithEvents edPz_Vals5 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Vals4 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Vals3 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Vals2 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Vals1 As SytaVan.NTSTextBoxStr
    Public WithEvents cbPz_Ops5 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Ops4 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Ops3 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Ops2 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Ops1 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Tipos5 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Tipos4 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Tipos3 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Tipos2 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Tipos1 As SytaVan.NTSComboBox
    Public WithEvents edPz_Columns5 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Columns4 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Columns3 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Columns2 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Columns1 As SytaVan.NTSTextBoxStr
    Public WithEvents lbPz_Descams1 As SytaVan.NTSLabel
    Public WithEvents edPz_Descams5 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Descams4 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Descams3 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Descams2 As SytaVan.NTSTextBoxStr
    Public WithEvents tlbAccessi As SytaVan.NTSBarButtonItem
    Public WithEvents edPz_xlsfoglio As SytaVan.NTSTextBoxStr
    Public WithEvents lbPz_xlsfoglio As SytaVan.NTSLabel
    Public WithEvents edPz_xlsfile As SytaVan.NTSTextBoxStr
    Public WithEvents lbPz_xlsfile As SytaVan.NTSLabel
    Public WithEvents edPz_Descams1 As SytaVan.NTSTextBoxStr

#Region "Definizioni function Menu/Command"
    ''' <summary>
    ''' Returns False as soon as an entity step fails, so callers must check the result before using
    ''' the form.
    ''' </summary>
    Public Function Init(ByRef Menu As CLE__MENU, ByRef Param As CLE__CLDP, Optional ByVal Ditta As String = "", Optional ByRef SharedControls As CLE__EVNT = Nothing) As Boolean

        Dim OBJ As Object
        Dim strError As String

        oMenu = Menu
        oApp = oMenu.App
        oCallParams = Param

        ' An empty Ditta falls back to the application's company. For example, Init(menu, param)
        ' uses oApp.Ditta, while Init(menu, param, "X") uses "X".
        If Ditta <> "" Then DittaCorrente = Ditta Else DittaCorrente = oApp.Ditta

        GctlTipoDoc = ""

        InitializeComponent()

        ' This runs after InitializeComponent, so it records the size set there. The form then
        ' cannot be shrunk below its designed layout.
        Me.MinimumSize = Me.Size

        'Creazione entity
        strError = ""
        ' OBJ must start as Nothing so that it holds only what NTSIstanziaDll assigns.
        OBJ = Nothing

        ' On failure, strError is embedded between pipes in a translated error message, and the
        ' form is left without an entity.
        If Not SytaVan.CLN__STD.NTSIstanziaDll(oApp.ServerDir, oApp.NetDir, "BN__ISTP", "BE__ISTP", OBJ, strError, False, "", "") Then
            Call Me.oApp.MsgBoxErr(Me.oApp.Tr(Me, 128306256286279549, "ERRORE in fase di creazione Entity:" & vbCrLf & "|" & strError & "|"))
            Init = False
            Exit Function
        End If
        ' OBJ is typed as Object, so this assignment is a late-bound conversion to oCleIstp's
        ' type.
        oCleIstp = OBJ

        ' The result and the server and port variables are passed unchanged to the entity's Init
        ' below.
        bRemoting = Menu.Remoting("BN__ISTP", strRemoteServer, strRemotePort)

        'Init entity di business:
        AddHandler oCleIstp.RemoteEvent, New NTSEventHandler(AddressOf GestisciEventiEntity)

        ' The RemoteEvent handler is attached above before this call, so events raised during Init
        ' already reach GestisciEventiEntity. No message is shown here on failure; only False is
        ' returned.
        If Not oCleIstp.Init(oApp, Me.NTSScript, oMenu.oCleComm, "", bRemoting, strRemoteServer, strRemotePort) Then
            ' The entity was already created and its handler attached, so a failure here leaves
            ' both in place.
            Init = False
            Exit Function
        End If

        ' This is reached only when entity creation and entity Init both succeeded.
        Init = True
    End Function

#End Region

End Class

Partial Class FRM__ISTP
    Inherits FRM__CHIL

    Public Overridable Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.pnTop = New SytaVan.NTSPanel
        Me.fmFiltri = New SytaVan.NTSGroupBox
        Me.lbPz_strOprel2 = New SytaVan.NTSLabel
        Me.edPz_strOprel2 = New SytaVan.NTSTextBoxStr
        Me.cmdOpNot = New SytaVan.NTSButton
        Me.cmdOpOr = New SytaVan.NTSButton
        Me.cmdOpAnd = New SytaVan.NTSButton
        Me.cmdChiudip = New SytaVan.NTSButton
        Me.cmdAprip = New SytaVan.NTSButton
        Me.tsFiltri = New SytaVan.NTSTabControl
        Me.SolnonexTabPage1 = New SytaVan.NTSTabPage
        Me.pnPag1 = New SytaVan.NTSPanel
        Me.lbPz_Val1 = New SytaVan.NTSLabel
        Me.lbPz_Op1 = New SytaVan.NTSLabel
        Me.lbPz_Tipo1 = New SytaVan.NTSLabel
        Me.lbPz_Column1 = New SytaVan.NTSLabel
        Me.lb5 = New SytaVan.NTSLabel
        Me.lb4 = New SytaVan.NTSLabel
        Me.lb3 = New SytaVan.NTSLabel
        Me.lb2 = New SytaVan.NTSLabel
        Me.lb1 = New SytaVan.NTSLabel
        Me.cmdnFiltro5 = New SytaVan.NTSButton
        Me.cmdnFiltro4 = New SytaVan.NTSButton
        Me.cmdnFiltro3 = New SytaVan.NTSButton
        Me.cmdnFiltro2 = New SytaVan.NTSButton
        Me.cmdnFiltro1 = New SytaVan.NTSButton
        Me.edPz_Val5 = New SytaVan.NTSTextBoxStr
        Me.edPz_Val4 = New SytaVan.NTSTextBoxStr
        Me.edPz_Val3 = New SytaVan.NTSTextBoxStr
        Me.edPz_Val2 = New SytaVan.NTSTextBoxStr
        Me.edPz_Val1 = New SytaVan.NTSTextBoxStr
        Me.cbPz_Op5 = New SytaVan.NTSComboBox
        Me.cbPz_Op4 = New SytaVan.NTSComboBox
        Me.cbPz_Op3 = New SytaVan.NTSComboBox
        Me.cbPz_Op2 = New SytaVan.NTSComboBox
        Me.cbPz_Op1 = New SytaVan.NTSComboBox
        Me.cbPz_Tipo5 = New SytaVan.NTSComboBox
        Me.cbPz_Tipo4 = New SytaVan.NTSComboBox
        Me.cbPz_Tipo3 = New SytaVan.NTSComboBox
        Me.cbPz_Tipo2 = New SytaVan.NTSComboBox
        Me.cbPz_Tipo1 = New SytaVan.NTSComboBox
        Me.edPz_Column5 = New SytaVan.NTSTextBoxStr
        Me.edPz_Column4 = New SytaVan.NTSTextBoxStr
        Me.edPz_Column3 = New SytaVan.NTSTextBoxStr
        Me.edPz_Column2 = New SytaVan.NTSTextBoxStr
        Me.edPz_Column1 = New SytaVan.NTSTextBoxStr
        Me.lbPz_Descam1 = New SytaVan.NTSLabel
        Me.edPz_Descam5 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descam4 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descam3 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descam2 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descam1 = New SytaVan.NTSTextBoxStr
        Me.NtsTabPage2 = New SytaVan.NTSTabPage
        Me.pnPag2 = New SytaVan.NTSPanel
        Me.lbPz_Val6 = New SytaVan.NTSLabel
        Me.lbPz_Op6 = New SytaVan.NTSLabel
        Me.lbPz_Tipo6 = New SytaVan.NTSLabel
        Me.lbPz_Column6 = New SytaVan.NTSLabel
        Me.lb10 = New SytaVan.NTSLabel
        Me.lb9 = New SytaVan.NTSLabel
        Me.lb8 = New SytaVan.NTSLabel
        Me.lb7 = New SytaVan.NTSLabel
        Me.lb6 = New SytaVan.NTSLabel
        Me.cmdnFiltro10 = New SytaVan.NTSButton
        Me.cmdnFiltro9 = New SytaVan.NTSButton
        Me.cmdnFiltro8 = New SytaVan.NTSButton
        Me.cmdnFiltro7 = New SytaVan.NTSButton
        Me.cmdnFiltro6 = New SytaVan.NTSButton
        Me.edPz_Val10 = New SytaVan.NTSTextBoxStr
        Me.edPz_Val9 = New SytaVan.NTSTextBoxStr
        Me.edPz_Val8 = New SytaVan.NTSTextBoxStr
        Me.edPz_Val7 = New SytaVan.NTSTextBoxStr
        Me.edPz_Val6 = New SytaVan.NTSTextBoxStr
        Me.cbPz_Op10 = New SytaVan.NTSComboBox
        Me.cbPz_Op9 = New SytaVan.NTSComboBox
        Me.cbPz_Op8 = New SytaVan.NTSComboBox
        Me.cbPz_Op7 = New SytaVan.NTSComboBox
        Me.cbPz_Op6 = New SytaVan.NTSComboBox
        Me.cbPz_Tipo10 = New SytaVan.NTSComboBox
        Me.cbPz_Tipo9 = New SytaVan.NTSComboBox
        Me.cbPz_Tipo8 = New SytaVan.NTSComboBox
        Me.cbPz_Tipo7 = New SytaVan.NTSComboBox
        Me.cbPz_Tipo6 = New SytaVan.NTSComboBox
        Me.edPz_Column10 = New SytaVan.NTSTextBoxStr
        Me.edPz_Column9 = New SytaVan.NTSTextBoxStr
        Me.edPz_Column8 = New SytaVan.NTSTextBoxStr
        Me.edPz_Column7 = New SytaVan.NTSTextBoxStr
        Me.edPz_Column6 = New SytaVan.NTSTextBoxStr
        Me.lbPz_Descam6 = New SytaVan.NTSLabel
        Me.edPz_Descam10 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descam9 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descam8 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descam7 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descam6 = New SytaVan.NTSTextBoxStr
        Me.NtsTabPage3 = New SytaVan.NTSTabPage
        Me.pnPage3 = New SytaVan.NTSPanel
        Me.lbPz_Val11 = New SytaVan.NTSLabel
        Me.lbPz_Op11 = New SytaVan.NTSLabel
        Me.lbPz_Tipo11 = New SytaVan.NTSLabel
        Me.lbPz_Column11 = New SytaVan.NTSLabel
        Me.lb15 = New SytaVan.NTSLabel
        Me.lb14 = New SytaVan.NTSLabel
        Me.lb13 = New SytaVan.NTSLabel
        Me.lb12 = New SytaVan.NTSLabel
        Me.lb11 = New SytaVan.NTSLabel
        Me.cmdnFiltro15 = New SytaVan.NTSButton
        Me.cmdnFiltro14 = New SytaVan.NTSButton
        Me.cmdnFiltro13 = New SytaVan.NTSButton
        Me.cmdnFiltro12 = New SytaVan.NTSButton
        Me.cmdnFiltro11 = New SytaVan.NTSButton
        Me.edPz_Val15 = New SytaVan.NTSTextBoxStr
        Me.edPz_Val14 = New SytaVan.NTSTextBoxStr
        Me.edPz_Val13 = New SytaVan.NTSTextBoxStr
        Me.edPz_Val12 = New SytaVan.NTSTextBoxStr
        Me.edPz_Val11 = New SytaVan.NTSTextBoxStr
        Me.cbPz_Op15 = New SytaVan.NTSComboBox
        Me.cbPz_Op14 = New SytaVan.NTSComboBox
        Me.cbPz_Op13 = New SytaVan.NTSComboBox
        Me.cbPz_Op12 = New SytaVan.NTSComboBox
        Me.cbPz_Op11 = New SytaVan.NTSComboBox
        Me.cbPz_Tipo15 = New SytaVan.NTSComboBox
        Me.cbPz_Tipo14 = New SytaVan.NTSComboBox
        Me.cbPz_Tipo13 = New SytaVan.NTSComboBox
        Me.cbPz_Tipo12 = New SytaVan.NTSComboBox
        Me.cbPz_Tipo11 = New SytaVan.NTSComboBox
        Me.edPz_Column15 = New SytaVan.NTSTextBoxStr
        Me.edPz_Column14 = New SytaVan.NTSTextBoxStr
        Me.edPz_Column13 = New SytaVan.NTSTextBoxStr
        Me.edPz_Column12 = New SytaVan.NTSTextBoxStr
        Me.edPz_Column11 = New SytaVan.NTSTextBoxStr
        Me.lbPz_Descam11 = New SytaVan.NTSLabel
        Me.edPz_Descam15 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descam14 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descam13 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descam12 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descam11 = New SytaVan.NTSTextBoxStr
        Me.NtsTabPage4 = New SytaVan.NTSTabPage
        Me.NtsPanel1 = New SytaVan.NTSPanel
        Me.lbPz_Vals1 = New SytaVan.NTSLabel
        Me.lbPz_Ops1 = New SytaVan.NTSLabel
        Me.lbPz_Tipos1 = New SytaVan.NTSLabel
        Me.lbPz_Columns1 = New SytaVan.NTSLabel
        Me.lbSubQ5 = New SytaVan.NTSLabel
        Me.lbSubQ4 = New SytaVan.NTSLabel
        Me.lbSubQ3 = New SytaVan.NTSLabel
        Me.lbSubQ2 = New SytaVan.NTSLabel
        Me.lbSubQ1 = New SytaVan.NTSLabel
        Me.cmdnFiltros5 = New SytaVan.NTSButton
        Me.cmdnFiltros4 = New SytaVan.NTSButton
        Me.cmdnFiltros3 = New SytaVan.NTSButton
        Me.cmdnFiltros2 = New SytaVan.NTSButton
        Me.cmdnFiltros1 = New SytaVan.NTSButton
        Me.edPz_Vals5 = New SytaVan.NTSTextBoxStr
        Me.edPz_Vals4 = New SytaVan.NTSTextBoxStr
        Me.edPz_Vals3 = New SytaVan.NTSTextBoxStr
        Me.edPz_Vals2 = New SytaVan.NTSTextBoxStr
        Me.edPz_Vals1 = New SytaVan.NTSTextBoxStr
        Me.cbPz_Ops5 = New SytaVan.NTSComboBox
        Me.cbPz_Ops4 = New SytaVan.NTSComboBox
        Me.cbPz_Ops3 = New SytaVan.NTSComboBox
        Me.cbPz_Ops2 = New SytaVan.NTSComboBox
        Me.cbPz_Ops1 = New SytaVan.NTSComboBox
        Me.cbPz_Tipos5 = New SytaVan.NTSComboBox
        Me.cbPz_Tipos4 = New SytaVan.NTSComboBox
        Me.cbPz_Tipos3 = New SytaVan.NTSComboBox
        Me.cbPz_Tipos2 = New SytaVan.NTSComboBox
        Me.cbPz_Tipos1 = New SytaVan.NTSComboBox
        Me.edPz_Columns5 = New SytaVan.NTSTextBoxStr
        Me.edPz_Columns4 = New SytaVan.NTSTextBoxStr
        Me.edPz_Columns3 = New SytaVan.NTSTextBoxStr
        Me.edPz_Columns2 = New SytaVan.NTSTextBoxStr
        Me.edPz_Columns1 = New SytaVan.NTSTextBoxStr
        Me.lbPz_Descams1 = New SytaVan.NTSLabel
        Me.edPz_Descams5 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descams4 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descams3 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descams2 = New SytaVan.NTSTextBoxStr
        Me.edPz_Descams1 = New SytaVan.NTSTextBoxStr
        Me.edPz_strOprel = New SytaVan.NTSTextBoxStr
        Me.lbDisplayfiltri2 = New SytaVan.NTSLabel
        Me.lbDisplayfiltri1 = New SytaVan.NTSLabel
        Me.lbPz_Sqlsql = New SytaVan.NTSLabel
        Me.edPz_Sqlsql = New SytaVan.NTSMemoBox
        Me.edPz_maintab = New SytaVan.NTSTextBoxStr
        Me.edPz_Titstam = New SytaVan.NTSTextBoxStr
        Me.edPz_Nomrpt = New SytaVan.NTSTextBoxStr
        Me.edPz_Codform = New SytaVan.NTSTextBoxNum
        Me.lbPz_maintab = New SytaVan.NTSLabel
        Me.lbPz_Nomrpt = New SytaVan.NTSLabel
        Me.lbPz_Titstam = New SytaVan.NTSLabel
        Me.lbPz_Codform = New SytaVan.NTSLabel
        Me.NtsBarManager1 = New SytaVan.NTSBarManager
        Me.tlbMain = New SytaVan.NTSBar
        Me.tlbNuovo = New SytaVan.NTSBarButtonItem
        Me.tlbDuplica = New SytaVan.NTSBarButtonItem
        Me.tlbSalva = New SytaVan.NTSBarButtonItem
        Me.tlbRipristina = New SytaVan.NTSBarButtonItem
        Me.tlbCancella = New SytaVan.NTSBarButtonItem
        Me.tlbZoom = New SytaVan.NTSBarButtonItem
        Me.tlbAccessi = New SytaVan.NTSBarButtonItem
        Me.tlbPrimo = New SytaVan.NTSBarButtonItem
        Me.tlbPrecedente = New SytaVan.NTSBarButtonItem
        Me.tlbSuccessivo = New SytaVan.NTSBarButtonItem
        Me.tlbUltimo = New SytaVan.NTSBarButtonItem
        Me.tlbGuida = New SytaVan.NTSBarButtonItem
        Me.tlbEsci = New SytaVan.NTSBarButtonItem
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.lbPz_xlsfile = New SytaVan.NTSLabel
        Me.edPz_xlsfile = New SytaVan.NTSTextBoxStr
        Me.lbPz_xlsfoglio = New SytaVan.NTSLabel
        Me.edPz_xlsfoglio = New SytaVan.NTSTextBoxStr
        CType(Me.dttSmartArt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnTop, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnTop.SuspendLayout()
        CType(Me.fmFiltri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.fmFiltri.SuspendLayout()
        CType(Me.edPz_strOprel2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tsFiltri, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tsFiltri.SuspendLayout()
        Me.SolnonexTabPage1.SuspendLayout()
        CType(Me.pnPag1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPag1.SuspendLayout()
        CType(Me.edPz_Val5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Val4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Val3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Val2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Val1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Op5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Op4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Op3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Op2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Op1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipo5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipo4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipo3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipo2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipo1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Column5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Column4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Column3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Column2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Column1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descam5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descam4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descam3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descam2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descam1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NtsTabPage2.SuspendLayout()
        CType(Me.pnPag2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPag2.SuspendLayout()
        CType(Me.edPz_Val10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Val9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Val8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Val7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Val6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Op10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Op9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Op8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Op7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Op6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipo10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipo9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipo8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipo7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipo6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Column10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Column9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Column8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Column7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Column6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descam10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descam9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descam8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descam7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descam6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NtsTabPage3.SuspendLayout()
        CType(Me.pnPage3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnPage3.SuspendLayout()
        CType(Me.edPz_Val15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Val14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Val13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Val12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Val11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Op15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Op14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Op13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Op12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Op11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipo15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipo14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipo13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipo12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipo11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Column15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Column14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Column13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Column12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Column11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descam15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descam14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descam13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descam12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descam11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NtsTabPage4.SuspendLayout()
        CType(Me.NtsPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NtsPanel1.SuspendLayout()
        CType(Me.edPz_Vals5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Vals4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Vals3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Vals2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Vals1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Ops5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Ops4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Ops3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Ops2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Ops1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipos5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipos4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipos3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipos2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPz_Tipos1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Columns5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Columns4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Columns3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Columns2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Columns1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descams5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descams4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descams3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descams2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Descams1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_strOprel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Sqlsql.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_maintab.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Titstam.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Nomrpt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_Codform.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NtsBarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_xlsfile.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.edPz_xlsfoglio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'frmPopup
        '
        Me.frmPopup.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(231, Byte), Integer))
        Me.frmPopup.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmPopup.Appearance.Options.UseBackColor = True
        Me.frmPopup.Appearance.Options.UseImage = True
        '
        'frmAuto
        '
        Me.frmAuto.Appearance.BackColor = System.Drawing.Color.Black
        Me.frmAuto.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.frmAuto.Appearance.Options.UseBackColor = True
        Me.frmAuto.Appearance.Options.UseImage = True
        '
        'pnTop
        '
        Me.pnTop.AllowDrop = True
        Me.pnTop.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnTop.Appearance.Options.UseBackColor = True
        Me.pnTop.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnTop.Controls.Add(Me.edPz_xlsfoglio)
        Me.pnTop.Controls.Add(Me.lbPz_xlsfoglio)
        Me.pnTop.Controls.Add(Me.edPz_xlsfile)
        Me.pnTop.Controls.Add(Me.lbPz_xlsfile)
        Me.pnTop.Controls.Add(Me.fmFiltri)
        Me.pnTop.Controls.Add(Me.lbPz_Sqlsql)
        Me.pnTop.Controls.Add(Me.edPz_Sqlsql)
        Me.pnTop.Controls.Add(Me.edPz_maintab)
        Me.pnTop.Controls.Add(Me.edPz_Titstam)
        Me.pnTop.Controls.Add(Me.edPz_Nomrpt)
        Me.pnTop.Controls.Add(Me.edPz_Codform)
        Me.pnTop.Controls.Add(Me.lbPz_maintab)
        Me.pnTop.Controls.Add(Me.lbPz_Nomrpt)
        Me.pnTop.Controls.Add(Me.lbPz_Titstam)
        Me.pnTop.Controls.Add(Me.lbPz_Codform)
        Me.pnTop.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnTop.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnTop.Location = New System.Drawing.Point(0, 30)
        Me.pnTop.Name = "pnTop"
        Me.pnTop.NTSActiveTrasparency = True
        Me.pnTop.Size = New System.Drawing.Size(738, 428)
        Me.pnTop.TabIndex = 5
        Me.pnTop.Text = "SolnonexPanel2"
        '
        'fmFiltri
        '
        Me.fmFiltri.AllowDrop = True
        Me.fmFiltri.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.fmFiltri.Appearance.Options.UseBackColor = True
        Me.fmFiltri.Controls.Add(Me.lbPz_strOprel2)
        Me.fmFiltri.Controls.Add(Me.edPz_strOprel2)
        Me.fmFiltri.Controls.Add(Me.cmdOpNot)
        Me.fmFiltri.Controls.Add(Me.cmdOpOr)
        Me.fmFiltri.Controls.Add(Me.cmdOpAnd)
        Me.fmFiltri.Controls.Add(Me.cmdChiudip)
        Me.fmFiltri.Controls.Add(Me.cmdAprip)
        Me.fmFiltri.Controls.Add(Me.tsFiltri)
        Me.fmFiltri.Controls.Add(Me.edPz_strOprel)
        Me.fmFiltri.Controls.Add(Me.lbDisplayfiltri2)
        Me.fmFiltri.Controls.Add(Me.lbDisplayfiltri1)
        Me.fmFiltri.Cursor = System.Windows.Forms.Cursors.Default
        Me.fmFiltri.Location = New System.Drawing.Point(8, 165)
        Me.fmFiltri.Name = "fmFiltri"
        Me.fmFiltri.Size = New System.Drawing.Size(721, 257)
        Me.fmFiltri.TabIndex = 6
        Me.fmFiltri.Text = "Filtri Utente"
        '
        'lbPz_strOprel2
        '
        Me.lbPz_strOprel2.AutoSize = True
        Me.lbPz_strOprel2.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_strOprel2.Location = New System.Drawing.Point(12, 59)
        Me.lbPz_strOprel2.Name = "lbPz_strOprel2"
        Me.lbPz_strOprel2.NTSDbField = ""
        Me.lbPz_strOprel2.Size = New System.Drawing.Size(53, 13)
        Me.lbPz_strOprel2.TabIndex = 39
        Me.lbPz_strOprel2.Text = "Subquery"
        Me.lbPz_strOprel2.Tooltip = ""
        Me.lbPz_strOprel2.UseMnemonic = False
        '
        'edPz_strOprel2
        '
        Me.edPz_strOprel2.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_strOprel2.Location = New System.Drawing.Point(105, 56)
        Me.edPz_strOprel2.Name = "edPz_strOprel2"
        Me.edPz_strOprel2.NTSDbField = ""
        Me.edPz_strOprel2.NTSForzaVisZoom = False
        Me.edPz_strOprel2.NTSOldValue = ""
        Me.edPz_strOprel2.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_strOprel2.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_strOprel2.Properties.AutoHeight = False
        Me.edPz_strOprel2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_strOprel2.Properties.MaxLength = 65536
        Me.edPz_strOprel2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_strOprel2.Size = New System.Drawing.Size(604, 20)
        Me.edPz_strOprel2.TabIndex = 38
        '
        'cmdOpNot
        '
        Me.cmdOpNot.ImageText = ""
        Me.cmdOpNot.Location = New System.Drawing.Point(651, 219)
        Me.cmdOpNot.Name = "cmdOpNot"
        Me.cmdOpNot.NTSContextMenu = Nothing
        Me.cmdOpNot.Size = New System.Drawing.Size(58, 23)
        Me.cmdOpNot.TabIndex = 37
        Me.cmdOpNot.Text = "NOT"
        '
        'cmdOpOr
        '
        Me.cmdOpOr.ImageText = ""
        Me.cmdOpOr.Location = New System.Drawing.Point(651, 193)
        Me.cmdOpOr.Name = "cmdOpOr"
        Me.cmdOpOr.NTSContextMenu = Nothing
        Me.cmdOpOr.Size = New System.Drawing.Size(58, 23)
        Me.cmdOpOr.TabIndex = 36
        Me.cmdOpOr.Text = "OR"
        '
        'cmdOpAnd
        '
        Me.cmdOpAnd.ImageText = ""
        Me.cmdOpAnd.Location = New System.Drawing.Point(651, 167)
        Me.cmdOpAnd.Name = "cmdOpAnd"
        Me.cmdOpAnd.NTSContextMenu = Nothing
        Me.cmdOpAnd.Size = New System.Drawing.Size(58, 23)
        Me.cmdOpAnd.TabIndex = 35
        Me.cmdOpAnd.Text = "AND"
        '
        'cmdChiudip
        '
        Me.cmdChiudip.ImageText = ""
        Me.cmdChiudip.Location = New System.Drawing.Point(683, 141)
        Me.cmdChiudip.Name = "cmdChiudip"
        Me.cmdChiudip.NTSContextMenu = Nothing
        Me.cmdChiudip.Size = New System.Drawing.Size(26, 23)
        Me.cmdChiudip.TabIndex = 34
        Me.cmdChiudip.Text = ")"
        '
        'cmdAprip
        '
        Me.cmdAprip.ImageText = ""
        Me.cmdAprip.Location = New System.Drawing.Point(651, 141)
        Me.cmdAprip.Name = "cmdAprip"
        Me.cmdAprip.NTSContextMenu = Nothing
        Me.cmdAprip.Size = New System.Drawing.Size(26, 23)
        Me.cmdAprip.TabIndex = 33
        Me.cmdAprip.Text = "("
        '
        'tsFiltri
        '
        Me.tsFiltri.Location = New System.Drawing.Point(5, 83)
        Me.tsFiltri.Name = "tsFiltri"
        Me.tsFiltri.SelectedTabPage = Me.SolnonexTabPage1
        Me.tsFiltri.Size = New System.Drawing.Size(640, 170)
        Me.tsFiltri.TabIndex = 6
        Me.tsFiltri.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.SolnonexTabPage1, Me.NtsTabPage2, Me.NtsTabPage3, Me.NtsTabPage4})
        Me.tsFiltri.Text = "SolnonexTabControl1"
        '
        'SolnonexTabPage1
        '
        Me.SolnonexTabPage1.AllowDrop = True
        Me.SolnonexTabPage1.Controls.Add(Me.pnPag1)
        Me.SolnonexTabPage1.Enable = True
        Me.SolnonexTabPage1.Name = "SolnonexTabPage1"
        Me.SolnonexTabPage1.Size = New System.Drawing.Size(631, 140)
        Me.SolnonexTabPage1.Text = "&1° Gruppo"
        '
        'pnPag1
        '
        Me.pnPag1.AllowDrop = True
        Me.pnPag1.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.pnPag1.Appearance.Options.UseBackColor = True
        Me.pnPag1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.pnPag1.Controls.Add(Me.lbPz_Val1)
        Me.pnPag1.Controls.Add(Me.lbPz_Op1)
        Me.pnPag1.Controls.Add(Me.lbPz_Tipo1)
        Me.pnPag1.Controls.Add(Me.lbPz_Column1)
        Me.pnPag1.Controls.Add(Me.lb5)
        Me.pnPag1.Controls.Add(Me.lb4)
        Me.pnPag1.Controls.Add(Me.lb3)
        Me.pnPag1.Controls.Add(Me.lb2)
        Me.pnPag1.Controls.Add(Me.lb1)
        Me.pnPag1.Controls.Add(Me.cmdnFiltro5)
        Me.pnPag1.Controls.Add(Me.cmdnFiltro4)
        Me.pnPag1.Controls.Add(Me.cmdnFiltro3)
        Me.pnPag1.Controls.Add(Me.cmdnFiltro2)
        Me.pnPag1.Controls.Add(Me.cmdnFiltro1)
        Me.pnPag1.Controls.Add(Me.edPz_Val5)
        Me.pnPag1.Controls.Add(Me.edPz_Val4)
        Me.pnPag1.Controls.Add(Me.edPz_Val3)
        Me.pnPag1.Controls.Add(Me.edPz_Val2)
        Me.pnPag1.Controls.Add(Me.edPz_Val1)
        Me.pnPag1.Controls.Add(Me.cbPz_Op5)
        Me.pnPag1.Controls.Add(Me.cbPz_Op4)
        Me.pnPag1.Controls.Add(Me.cbPz_Op3)
        Me.pnPag1.Controls.Add(Me.cbPz_Op2)
        Me.pnPag1.Controls.Add(Me.cbPz_Op1)
        Me.pnPag1.Controls.Add(Me.cbPz_Tipo5)
        Me.pnPag1.Controls.Add(Me.cbPz_Tipo4)
        Me.pnPag1.Controls.Add(Me.cbPz_Tipo3)
        Me.pnPag1.Controls.Add(Me.cbPz_Tipo2)
        Me.pnPag1.Controls.Add(Me.cbPz_Tipo1)
        Me.pnPag1.Controls.Add(Me.edPz_Column5)
        Me.pnPag1.Controls.Add(Me.edPz_Column4)
        Me.pnPag1.Controls.Add(Me.edPz_Column3)
        Me.pnPag1.Controls.Add(Me.edPz_Column2)
        Me.pnPag1.Controls.Add(Me.edPz_Column1)
        Me.pnPag1.Controls.Add(Me.lbPz_Descam1)
        Me.pnPag1.Controls.Add(Me.edPz_Descam5)
        Me.pnPag1.Controls.Add(Me.edPz_Descam4)
        Me.pnPag1.Controls.Add(Me.edPz_Descam3)
        Me.pnPag1.Controls.Add(Me.edPz_Descam2)
        Me.pnPag1.Controls.Add(Me.edPz_Descam1)
        Me.pnPag1.Cursor = System.Windows.Forms.Cursors.Default
        Me.pnPag1.Location = New System.Drawing.Point(0, 0)
        Me.pnPag1.Name = "pnPag1"
        Me.pnPag1.NTSActiveTrasparency = True
        Me.pnPag1.Size = New System.Drawing.Size(631, 140)
        Me.pnPag1.TabIndex = 6
        Me.pnPag1.Text = "SolnonexPanel1"
        '
        'lbPz_Val1
        '
        Me.lbPz_Val1.AutoSize = True
        Me.lbPz_Val1.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Val1.Location = New System.Drawing.Point(495, 9)
        Me.lbPz_Val1.Name = "lbPz_Val1"
        Me.lbPz_Val1.NTSDbField = ""
        Me.lbPz_Val1.Size = New System.Drawing.Size(73, 13)
        Me.lbPz_Val1.TabIndex = 45
        Me.lbPz_Val1.Text = "Valore Campo"
        Me.lbPz_Val1.Tooltip = ""
        Me.lbPz_Val1.UseMnemonic = False
        '
        'lbPz_Op1
        '
        Me.lbPz_Op1.AutoSize = True
        Me.lbPz_Op1.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Op1.Location = New System.Drawing.Point(415, 9)
        Me.lbPz_Op1.Name = "lbPz_Op1"
        Me.lbPz_Op1.NTSDbField = ""
        Me.lbPz_Op1.Size = New System.Drawing.Size(57, 13)
        Me.lbPz_Op1.TabIndex = 44
        Me.lbPz_Op1.Text = "Operatore"
        Me.lbPz_Op1.Tooltip = ""
        Me.lbPz_Op1.UseMnemonic = False
        '
        'lbPz_Tipo1
        '
        Me.lbPz_Tipo1.AutoSize = True
        Me.lbPz_Tipo1.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Tipo1.Location = New System.Drawing.Point(329, 9)
        Me.lbPz_Tipo1.Name = "lbPz_Tipo1"
        Me.lbPz_Tipo1.NTSDbField = ""
        Me.lbPz_Tipo1.Size = New System.Drawing.Size(63, 13)
        Me.lbPz_Tipo1.TabIndex = 43
        Me.lbPz_Tipo1.Text = "Tipo Campo"
        Me.lbPz_Tipo1.Tooltip = ""
        Me.lbPz_Tipo1.UseMnemonic = False
        '
        'lbPz_Column1
        '
        Me.lbPz_Column1.AutoSize = True
        Me.lbPz_Column1.BackColor = System.Drawing.Color.Transparent
        Me.lbPz_Column1.Location = New System.Drawing.Point(185, 9)
        Me.lbPz_Column1.Name = "lbPz_Column1"
        Me.lbPz_Column1.NTSDbField = ""
        Me.lbPz_Column1.Size = New System.Drawing.Size(70, 13)
        Me.lbPz_Column1.TabIndex = 42
        Me.lbPz_Column1.Text = "Nome Campo"
        Me.lbPz_Column1.Tooltip = ""
        Me.lbPz_Column1.UseMnemonic = False
        '
        'lb5
        '
        Me.lb5.AutoSize = True
        Me.lb5.BackColor = System.Drawing.Color.Transparent
        Me.lb5.Location = New System.Drawing.Point(10, 118)
        Me.lb5.Name = "lb5"
        Me.lb5.NTSDbField = ""
        Me.lb5.Size = New System.Drawing.Size(13, 13)
        Me.lb5.TabIndex = 41
        Me.lb5.Text = "5"
        Me.lb5.Tooltip = ""
        Me.lb5.UseMnemonic = False
        '
        'lb4
        '
        Me.lb4.AutoSize = True
        Me.lb4.BackColor = System.Drawing.Color.Transparent
        Me.lb4.Location = New System.Drawing.Point(10, 96)
        Me.lb4.Name = "lb4"
        Me.lb4.NTSDbField = ""
        Me.lb4.Size = New System.Drawing.Size(13, 13)
        Me.lb4.TabIndex = 40
        Me.lb4.Text = "4"
        Me.lb4.Tooltip = ""
        Me.lb4.UseMnemonic = False
        '
        'lb3
        '
        Me.lb3.AutoSize = True
        Me.lb3.BackColor = System.Drawing.Color.Transparent
        Me.lb3.Location = New System.Drawing.Point(10, 74)
        Me.lb3.Name = "lb3"
        Me.lb3.NTSDbField = ""
        Me.lb3.Size = New System.Drawing.Size(13, 13)
        Me.lb3.TabIndex = 39
        Me.lb3.Text = "3"
        Me.lb3.Tooltip = ""
        Me.lb3.UseMnemonic = False
        '
        'lb2
        '
        Me.lb2.AutoSize = True
        Me.lb2.BackColor = System.Drawing.Color.Transparent
        Me.lb2.Location = New System.Drawing.Point(10, 52)
        Me.lb2.Name = "lb2"
        Me.lb2.NTSDbField = ""
        Me.lb2.Size = New System.Drawing.Size(13, 13)
        Me.lb2.TabIndex = 38
        Me.lb2.Text = "2"
        Me.lb2.Tooltip = ""
        Me.lb2.UseMnemonic = False
        '
        'lb1
        '
        Me.lb1.AutoSize = True
        Me.lb1.BackColor = System.Drawing.Color.Transparent
        Me.lb1.Location = New System.Drawing.Point(10, 30)
        Me.lb1.Name = "lb1"
        Me.lb1.NTSDbField = ""
        Me.lb1.Size = New System.Drawing.Size(13, 13)
        Me.lb1.TabIndex = 37
        Me.lb1.Text = "1"
        Me.lb1.Tooltip = ""
        Me.lb1.UseMnemonic = False
        '
        'cmdnFiltro5
        '
        Me.cmdnFiltro5.ImageText = ""
        Me.cmdnFiltro5.Location = New System.Drawing.Point(596, 115)
        Me.cmdnFiltro5.Name = "cmdnFiltro5"
        Me.cmdnFiltro5.NTSContextMenu = Nothing
        Me.cmdnFiltro5.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltro5.TabIndex = 36
        Me.cmdnFiltro5.Text = "5"
        '
        'cmdnFiltro4
        '
        Me.cmdnFiltro4.ImageText = ""
        Me.cmdnFiltro4.Location = New System.Drawing.Point(596, 93)
        Me.cmdnFiltro4.Name = "cmdnFiltro4"
        Me.cmdnFiltro4.NTSContextMenu = Nothing
        Me.cmdnFiltro4.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltro4.TabIndex = 35
        Me.cmdnFiltro4.Text = "4"
        '
        'cmdnFiltro3
        '
        Me.cmdnFiltro3.ImageText = ""
        Me.cmdnFiltro3.Location = New System.Drawing.Point(596, 71)
        Me.cmdnFiltro3.Name = "cmdnFiltro3"
        Me.cmdnFiltro3.NTSContextMenu = Nothing
        Me.cmdnFiltro3.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltro3.TabIndex = 34
        Me.cmdnFiltro3.Text = "3"
        '
        'cmdnFiltro2
        '
        Me.cmdnFiltro2.ImageText = ""
        Me.cmdnFiltro2.Location = New System.Drawing.Point(596, 49)
        Me.cmdnFiltro2.Name = "cmdnFiltro2"
        Me.cmdnFiltro2.NTSContextMenu = Nothing
        Me.cmdnFiltro2.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltro2.TabIndex = 33
        Me.cmdnFiltro2.Text = "2"
        '
        'cmdnFiltro1
        '
        Me.cmdnFiltro1.ImageText = ""
        Me.cmdnFiltro1.Location = New System.Drawing.Point(596, 27)
        Me.cmdnFiltro1.Name = "cmdnFiltro1"
        Me.cmdnFiltro1.NTSContextMenu = Nothing
        Me.cmdnFiltro1.Size = New System.Drawing.Size(26, 20)
        Me.cmdnFiltro1.TabIndex = 32
        Me.cmdnFiltro1.Text = "1"
        '
        'edPz_Val5
        '
        Me.edPz_Val5.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Val5.Location = New System.Drawing.Point(498, 115)
        Me.edPz_Val5.Name = "edPz_Val5"
        Me.edPz_Val5.NTSDbField = ""
        Me.edPz_Val5.NTSForzaVisZoom = False
        Me.edPz_Val5.NTSOldValue = ""
        Me.edPz_Val5.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Val5.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Val5.Properties.AutoHeight = False
        Me.edPz_Val5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Val5.Properties.MaxLength = 65536
        Me.edPz_Val5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Val5.Size = New System.Drawing.Size(92, 20)
        Me.edPz_Val5.TabIndex = 31
        '
        'edPz_Val4
        '
        Me.edPz_Val4.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Val4.Location = New System.Drawing.Point(498, 93)
        Me.edPz_Val4.Name = "edPz_Val4"
        Me.edPz_Val4.NTSDbField = ""
        Me.edPz_Val4.NTSForzaVisZoom = False
        Me.edPz_Val4.NTSOldValue = ""
        Me.edPz_Val4.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Val4.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Val4.Properties.AutoHeight = False
        Me.edPz_Val4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Val4.Properties.MaxLength = 65536
        Me.edPz_Val4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.edPz_Val4.Size = New System.Drawing.Size(92, 20)
        Me.edPz_Val4.TabIndex = 30
        '
        'edPz_Val3
        '
        Me.edPz_Val3.Cursor = System.Windows.Forms.Cursors.Default
        Me.edPz_Val3.Location = New System.Drawing.Point(498, 71)
        Me.edPz_Val3.Name = "edPz_Val3"
        Me.edPz_Val3.NTSDbField = ""
        Me.edPz_Val3.NTSForzaVisZoom = False
        Me.edPz_Val3.NTSOldValue = ""
        Me.edPz_Val3.Properties.AppearanceDisabled.ForeColor = System.Drawing.Color.Black
        Me.edPz_Val3.Properties.AppearanceDisabled.Options.UseForeColor = True
        Me.edPz_Val3.Properties.AutoHeight = False
        Me.edPz_Val3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.edPz_Val3.Properties.MaxLength = 65536
        Me.edPz_Val3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()

    End Sub
End Class

Partial Class FRM__ISTP
    Inherits FRM__CHIL
#Region " Codice gestito da Progettazione Windows Form "

    Public WithEvents edPz_Val3 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Val2 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Val1 As SytaVan.NTSTextBoxStr
    Public WithEvents cbPz_Op5 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Op4 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Op3 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Op2 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Op1 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Tipo5 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Tipo4 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Tipo3 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Tipo2 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Tipo1 As SytaVan.NTSComboBox
    Public WithEvents edPz_Column5 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Column4 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Column3 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Column2 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Column1 As SytaVan.NTSTextBoxStr
    Public WithEvents lbPz_Descam1 As SytaVan.NTSLabel
    Public WithEvents edPz_Descam5 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Descam4 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Descam3 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Descam2 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Descam1 As SytaVan.NTSTextBoxStr
    Public WithEvents NtsTabPage2 As SytaVan.NTSTabPage
    Public WithEvents pnPag2 As SytaVan.NTSPanel
    Public WithEvents lbPz_Val6 As SytaVan.NTSLabel
    Public WithEvents lbPz_Op6 As SytaVan.NTSLabel
    Public WithEvents lbPz_Tipo6 As SytaVan.NTSLabel
    Public WithEvents lbPz_Column6 As SytaVan.NTSLabel
    Public WithEvents lb10 As SytaVan.NTSLabel
    Public WithEvents lb9 As SytaVan.NTSLabel
    Public WithEvents lb8 As SytaVan.NTSLabel
    Public WithEvents lb7 As SytaVan.NTSLabel
    Public WithEvents lb6 As SytaVan.NTSLabel
    Public WithEvents cmdnFiltro10 As SytaVan.NTSButton
    Public WithEvents cmdnFiltro9 As SytaVan.NTSButton
    Public WithEvents cmdnFiltro8 As SytaVan.NTSButton
    Public WithEvents cmdnFiltro7 As SytaVan.NTSButton
    Public WithEvents cmdnFiltro6 As SytaVan.NTSButton
    Public WithEvents edPz_Val10 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Val9 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Val8 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Val7 As SytaVan.NTSTextBoxStr
    Public WithEvents edPz_Val6 As SytaVan.NTSTextBoxStr
    Public WithEvents cbPz_Op10 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Op9 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Op8 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Op7 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Op6 As SytaVan.NTSComboBox
    Public WithEvents cbPz_Tipo10 As SytaVan.NTSComboBox
#End Region

End Class

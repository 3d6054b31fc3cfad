' Stand-in for the host ERP's NTS controls, on the DevExpress stand-in and Windows Forms: database
' field, caption and length (SOLNONEXSetParam), required flag, zoom button, toolbar glyphs and tips.

Imports System.IO

Namespace SytaVan

    ''' <summary>
    ''' Gives the forms' editors, combo, labels, panels, tabs and toolbar the members they set.
    ''' Editors keep their caption and maximum length through SOLNONEXSetParam, and text set through
    ''' NTSTextDB, or present when focus leaves, is written back through every data binding. Setting
    ''' NTSForzaVisZoom passes the value on to MostraPulsante, and the editor's button click calls
    ''' NTSZoomDaPulsante on the containing FRM__CHIL. The bar manager stores itself in that form's
    ''' oBarManager when its Form is set. The combo's EditValue is the selected value, or the last
    ''' value set when nothing is selected, and EditValueChanged is raised only for selections not
    ''' made through EditValue.
    ''' </summary>
    Friend Module NTSSuggerimenti
        Friend ReadOnly ttSuggerimenti As New ToolTip
    End Module

    ''' <summary>The NTS text editors' common part.</summary>
    Public Class NTSTextBox
        Inherits DevExpress.XtraEditors.TextEdit

        Public Property NTSDbField As String = ""
        Public Property NTSOldValue As String = ""
        Private bForzaVisZoom As Boolean

        ''' <summary>A field with a zoom shows the editor button.</summary>
        Public Property NTSForzaVisZoom As Boolean
            Get
                Return bForzaVisZoom
            End Get
            Set(ByVal value As Boolean)
                bForzaVisZoom = value
                MostraPulsante(value)
            End Set
        End Property
        Public Property Caption As String = ""
        Public Property Richiesto As Boolean
        Private strTooltip As String = ""

        Public Property Tooltip As String
            Get
                Return strTooltip
            End Get
            Set(ByVal value As String)
                strTooltip = value
                ttSuggerimenti.SetToolTip(Me, value)
            End Set
        End Property

        ''' <summary>Sets the text and writes it into the bound column.</summary>
        Public Property NTSTextDB As String
            Get
                Return Text
            End Get
            Set(ByVal value As String)
                Text = value
                For Each b As Binding In DataBindings
                    b.WriteValue()
                Next
            End Set
        End Property

        Public Overridable ReadOnly Property Vuoto As Boolean
            Get
                Return Text.Trim = ""
            End Get
        End Property

        Public Sub New()
            AddHandler ButtonClick, Sub() CType(FindForm(), FRM__CHIL)?.NTSZoomDaPulsante()
        End Sub

        Public Sub SOLNONEXSetParam(ByVal oMenu As CLE__MENU, ByVal strCaption As String, ByVal nMaxLength As Integer)
            Caption = strCaption
            Properties.MaxLength = nMaxLength
        End Sub

        ''' <summary>The field's own LostFocus handler may change the text: its value goes to the row after it.</summary>
        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            MyBase.OnLostFocus(e)
            For Each b As Binding In DataBindings
                b.WriteValue()
            Next
        End Sub

        Public Sub SOLNONEXSetParamZoom(ByVal strZoom As String)
            NTSForzaVisZoom = True
        End Sub

        Public Sub SOLNONEXSetRichiesto()
            Richiesto = True
        End Sub
    End Class

    Public Class NTSTextBoxStr
        Inherits NTSTextBox
    End Class

    Public Class NTSTextBoxNum
        Inherits NTSTextBox

        Public Property NTSFormat As String = "0"

        Public Sub New()
            TextAlign = HorizontalAlignment.Right
        End Sub

        Public Overloads Sub SOLNONEXSetParam(ByVal oMenu As CLE__MENU, ByVal strCaption As String, ByVal strFormat As String,
                                              ByVal nCifre As Integer, ByVal nMin As Double, ByVal nMax As Double)
            SOLNONEXSetParam(oMenu, strCaption, nCifre)
            NTSFormat = strFormat
        End Sub

        ''' <summary>A number field is empty while it holds no number or zero.</summary>
        Public Overrides ReadOnly Property Vuoto As Boolean
            Get
                Return Val(Text) = 0
            End Get
        End Property
    End Class

    Public Class NTSMemoBox
        Inherits NTSTextBox

        Public Sub New()
            Multiline = True
            ScrollBars = ScrollBars.Vertical
            AcceptsReturn = True
        End Sub
    End Class

    Public Class NTSComboBox
        Inherits ComboBox
        Implements System.ComponentModel.ISupportInitialize

        Public Property NTSDbField As String = ""
        Public Property Caption As String = ""
        Public ReadOnly Property Properties As New DevExpress.XtraEditors.Repository.RepositoryItem

        Public Sub New()
            DropDownStyle = ComboBoxStyle.DropDownList
            ' Each combo keeps its own position in a list that several combos share.
            BindingContext = New BindingContext
        End Sub

        Public Sub SOLNONEXSetParam(ByVal strCaption As String)
            Caption = strCaption
        End Sub

        Private oValore As Object
        Private bImposta As Boolean
        Public Event EditValueChanged As EventHandler

        ''' <summary>
        ''' The value held: the selected item's, or the value set that no item of the list has, which
        ''' the combo keeps as it is.
        ''' </summary>
        Public Property EditValue As Object
            Get
                Return If(SelectedIndex >= 0, SelectedValue, oValore)
            End Get
            Set(ByVal value As Object)
                oValore = value
                bImposta = True
                If value Is Nothing OrElse IsDBNull(value) Then SelectedIndex = -1 Else SelectedValue = value
                bImposta = False
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            If Not bImposta Then RaiseEvent EditValueChanged(Me, e)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class NTSLabel
        Inherits Label

        Public Property NTSDbField As String = ""
        Public Property Tooltip As String = ""
    End Class

    Public Class NTSButton
        Inherits Button

        Public Property ImageText As String = ""
        Public Property NTSContextMenu As ContextMenuStrip
    End Class

    Public Class NTSPanel
        Inherits DevExpress.XtraEditors.PanelControl

        Public Property NTSActiveTrasparency As Boolean
    End Class

    Public Class NTSGroupBox
        Inherits DevExpress.XtraEditors.GroupControl
    End Class

    Public Class NTSTabControl
        Inherits DevExpress.XtraTab.XtraTabControl
    End Class

    Public Class NTSTabPage
        Inherits DevExpress.XtraTab.XtraTabPage

        Public Property Enable As Boolean
            Get
                Return Enabled
            End Get
            Set(ByVal value As Boolean)
                Enabled = value
            End Set
        End Property
    End Class

    Public Class NTSBarManager
        Inherits DevExpress.XtraBars.BarManager

        Public Overrides Property Form As Control
            Get
                Return MyBase.Form
            End Get
            Set(ByVal value As Control)
                MyBase.Form = value
                If TypeOf value Is FRM__CHIL Then CType(value, FRM__CHIL).oBarManager = Me
            End Set
        End Property
    End Class

    Public Class NTSBar
        Inherits DevExpress.XtraBars.Bar

        ''' <summary>Each item's tip is its caption and its shortcut key.</summary>
        Public Sub SOLNONEXSetToolTip()
            For Each link As DevExpress.XtraBars.LinkPersistInfo In LinksPersistInfo
                Dim item As DevExpress.XtraBars.BarItem = link.Item
                item.Hint = item.Caption & If(item.ItemShortcut Is Nothing, "", " (" & item.ItemShortcut.Key.ToString.Replace(", ", "+") & ")")
            Next
        End Sub
    End Class

    Public Class NTSBarButtonItem
        Inherits DevExpress.XtraBars.BarButtonItem

        Private strGlyphPath As String = ""

        ''' <summary>Loads the glyph from the file, when the file is there.</summary>
        Public Property GlyphPath As String
            Get
                Return strGlyphPath
            End Get
            Set(ByVal value As String)
                strGlyphPath = value
                Dim strFile As String = value.Replace("\", Path.DirectorySeparatorChar)
                If File.Exists(strFile) Then Glyph = Image.FromFile(strFile)
            End Set
        End Property
    End Class

End Namespace

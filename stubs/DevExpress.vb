' Stand-in for the DevExpress WinForms controls (XtraEditors, XtraTab, XtraBars, Utils, LookAndFeel)
' that the form was designed with. The real library is not available here: these classes are built
' on plain Windows Forms and hold only the members the module calls.

Imports System.ComponentModel

Namespace DevExpress.Utils

    Public Enum HorzAlignment
        [Default]
        Near
        Center
        Far
    End Enum

    Public Class AppearanceOptions
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseImage As Boolean
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
    End Class

    ''' <summary>
    ''' The colors, gradient and alignment are only stored, and no control here reads them, while
    ''' DevExpress paints a control with the appearance values whose Use option is set.
    ''' </summary>
    Public Class AppearanceObject
        Public Property BackColor As Color
        Public Property ForeColor As Color
        Public Property GradientMode As Drawing2D.LinearGradientMode
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Enum LookAndFeelStyle
        Flat
        UltraFlat
        Style3D
        Office2003
        Skin
    End Enum

    Public Class UserLookAndFeel
        Public Property Style As LookAndFeelStyle
        Public Property UseDefaultLookAndFeel As Boolean = True
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Ellipsis
        Combo
        Glyph
    End Enum

    Public Enum TextEditStyles
        Standard
        DisableTextEditor
        HideTextEditor
    End Enum

    Public Enum BorderStyles
        [Default]
        NoBorder
        Simple
        Flat
    End Enum

    Public Class EditorButton
        Public ReadOnly Property Kind As ButtonPredefines

        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>The editor settings that the designer writes through an editor's Properties.</summary>
    Public Class RepositoryItem
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New Utils.AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New Utils.AppearanceObject
        Public Property AutoHeight As Boolean = True
        Public ReadOnly Property Buttons As New List(Of Controls.EditorButton)
        Public Property DropDownRows As Integer = 7
        ''' <summary>
        ''' Only stored: with DisableTextEditor or HideTextEditor the text box stays editable here,
        ''' unlike DevExpress, which keeps typing out of the field.
        ''' </summary>
        Public Property TextEditStyle As Controls.TextEditStyles
        Friend Owner As TextBoxBase

        ''' <summary>
        ''' Without an owner text box this reads 0. A value of zero or less is set as 32767, the
        ''' text box's own default, where DevExpress takes zero as no limit.
        ''' </summary>
        Public Property MaxLength As Integer
            Get
                Return If(Owner Is Nothing, 0, Owner.MaxLength)
            End Get
            Set(ByVal value As Integer)
                If Owner IsNot Nothing Then Owner.MaxLength = If(value <= 0, 32767, value)
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraEditors

    ''' <summary>
    ''' A text box; the editor button of its Properties, once shown, sits at its right edge and raises
    ''' ButtonClick with the text box focused.
    ''' </summary>
    Public Class TextEdit
        Inherits TextBox

        Public ReadOnly Property Properties As New Repository.RepositoryItem
        Public Event ButtonClick As EventHandler
        Private btnEditor As Button

        Public Sub New()
            Properties.Owner = Me
        End Sub

        ''' <summary>Setting the text of the focused field keeps the caret where it was: typing goes on after the last key.</summary>
        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                Dim nCaret As Integer = SelectionStart
                MyBase.Text = value
                If Focused Then SelectionStart = Math.Min(nCaret, TextLength)
            End Set
        End Property

        Private bUscitaFinestra As Boolean

        ''' <summary>
        ''' A focus loss that names no new focus window is the window's own (under Mono the window
        ''' manager's late focus-out, or the window being destroyed): the field is not left, no LostFocus.
        ''' </summary>
        Protected Overrides Sub WndProc(ByRef m As Message)
            Const WM_KILLFOCUS As Integer = 8
            If m.Msg <> WM_KILLFOCUS OrElse m.WParam <> IntPtr.Zero Then
                MyBase.WndProc(m)
                Return
            End If
            bUscitaFinestra = True
            Try
                MyBase.WndProc(m)
            Finally
                bUscitaFinestra = False
            End Try
        End Sub

        Protected Overrides Sub OnLostFocus(ByVal e As EventArgs)
            If Not bUscitaFinestra Then MyBase.OnLostFocus(e)
        End Sub

        Protected Sub MostraPulsante(ByVal bMostra As Boolean)
            If btnEditor Is Nothing Then
                If Not bMostra OrElse Properties.Buttons.Count = 0 Then Return
                btnEditor = New Button With {.Text = "...", .Width = 18, .Dock = DockStyle.Right, .TabStop = False, .Cursor = Cursors.Default}
                AddHandler btnEditor.Click, Sub()
                                                Focus()
                                                RaiseEvent ButtonClick(Me, EventArgs.Empty)
                                            End Sub
                Controls.Add(btnEditor)
            End If
            btnEditor.Visible = bMostra
        End Sub
    End Class

    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New Utils.AppearanceObject
        Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
        ''' <summary>
        ''' Only stored: the panel's border does not change, while DevExpress draws no border for
        ''' NoBorder.
        ''' </summary>
        Public Shadows Property BorderStyle As Controls.BorderStyles

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public ReadOnly Property Appearance As New Utils.AppearanceObject

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraTab

    Public Class XtraTabPage
        Inherits TabPage
    End Class

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(ByVal value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(ByVal value As Integer)
                SelectedIndex = value
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars

    Public Enum BarDockStyle
        None
        Left
        Top
        Right
        Bottom
    End Enum

    Public Class BarShortcut
        Public ReadOnly Property Key As Keys

        Public Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs

        Public ReadOnly Property Item As BarItem

        Public Sub New(ByVal item As BarItem)
            Me.Item = item
        End Sub
    End Class

    Public Delegate Sub ItemClickEventHandler(ByVal sender As Object, ByVal e As ItemClickEventArgs)

    Public Class BarItem
        Inherits Component

        ''' <summary>
        ''' Unlike Glyph and Hint, a caption set after EndInit does not reach the tool strip button,
        ''' whereas DevExpress shows the new caption on the bar.
        ''' </summary>
        Public Property Caption As String = ""
        Public Property Id As Integer
        Friend oButton As ToolStripButton
        Private imgGlyph As Image
        Private strHint As String = ""

        Public Property Glyph As Image
            Get
                Return imgGlyph
            End Get
            Set(ByVal value As Image)
                imgGlyph = value
                If oButton IsNot Nothing Then oButton.Image = value
            End Set
        End Property

        Public Property Hint As String
            Get
                Return strHint
            End Get
            Set(ByVal value As String)
                strHint = value
                If oButton IsNot Nothing Then oButton.ToolTipText = value
            End Set
        End Property

        Public Property ItemShortcut As BarShortcut
        Public Property Name As String = ""
        Public Property Visible As Boolean = True
        Public Event ItemClick As ItemClickEventHandler

        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class LinkPersistInfo
        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property BeginGroup As Boolean

        Public Sub New(ByVal item As BarItem, Optional ByVal beginGroup As Boolean = False)
            Me.Item = item
            Me.BeginGroup = beginGroup
        End Sub
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DisableClose As Boolean
        Public Property DrawDragBorder As Boolean = True
        Public Property UseWholeRow As Boolean
    End Class

    Public Class Bar
        Public Property BarName As String = ""
        ''' <summary>
        ''' DockCol and DockRow are not used: every bar of one side is docked to fill the same dock
        ''' control, where DevExpress places bars by row and column.
        ''' </summary>
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle
        Public ReadOnly Property LinksPersistInfo As New List(Of LinkPersistInfo)
        Public ReadOnly Property OptionsBar As New BarOptions
        Public Property Text As String = ""
    End Class

    Public Class BarDockControl
        Inherits Panel
    End Class

    ''' <summary>
    ''' Shows each bar as a tool strip in the dock control of its side, once the designer's EndInit
    ''' has run, and runs an item when its shortcut key is pressed on the form.
    ''' </summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public ReadOnly Property Bars As New List(Of Bar)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Items As New List(Of BarItem)
        Public Property MaxItemId As Integer
        Public Property AllowCustomization As Boolean = True
        Private ctlForm As Control

        Public Overridable Property Form As Control
            Get
                Return ctlForm
            End Get
            Set(ByVal value As Control)
                ctlForm = value
                Dim frm As Form = TryCast(value, Form)
                If frm IsNot Nothing Then
                    frm.KeyPreview = True
                    AddHandler frm.KeyDown, AddressOf Form_KeyDown
                End If
            End Set
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ' The designer adds the dock controls top, bottom, left, right.
            Dim sides() As DockStyle = {DockStyle.Top, DockStyle.Bottom, DockStyle.Left, DockStyle.Right}
            For i As Integer = 0 To Math.Min(DockControls.Count, 4) - 1
                DockControls(i).Dock = sides(i)
                DockControls(i).Size = Size.Empty
            Next
            For Each oBar As Bar In Bars
                Dim dock As DockStyle = CType([Enum].Parse(GetType(DockStyle), oBar.DockStyle.ToString), DockStyle)
                Dim host As BarDockControl = DockControls.FirstOrDefault(Function(d) d.Dock = dock)
                If host Is Nothing Then Continue For
                Dim ts As New ToolStrip With {.Name = oBar.BarName, .Text = oBar.Text, .GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Fill}
                For Each link As LinkPersistInfo In oBar.LinksPersistInfo
                    If Not link.Item.Visible Then Continue For
                    If link.BeginGroup Then ts.Items.Add(New ToolStripSeparator)
                    Dim item As BarItem = link.Item
                    Dim btn As New ToolStripButton(item.Caption, item.Glyph) With {.Name = item.Name, .ToolTipText = item.Hint, .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText}
                    item.oButton = btn
                    AddHandler btn.Click, Sub() item.PerformClick()
                    ts.Items.Add(btn)
                Next
                host.Height = ts.PreferredSize.Height
                host.Controls.Add(ts)
            Next
        End Sub

        ''' <summary>Runs the item whose shortcut is the key; False when no item has it.</summary>
        Public Function RunShortcut(ByVal key As Keys) As Boolean
            Dim item As BarItem = Items.FirstOrDefault(Function(i) i.ItemShortcut IsNot Nothing AndAlso i.ItemShortcut.Key = key)
            If item Is Nothing Then Return False
            item.PerformClick()
            Return True
        End Function

        Private Sub Form_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If RunShortcut(e.KeyData) Then
                e.Handled = True
                e.SuppressKeyPress = True
            End If
        End Sub
    End Class

End Namespace

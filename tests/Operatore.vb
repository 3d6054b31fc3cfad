Imports System.Collections.Concurrent
Imports System.IO
Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports Npgsql

<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the form as an operator: one UI thread for every test, the form opened the way the
''' example host opens it, the toolbar clicked, and the modal dialogs answered by a timer.
''' </summary>
Public Module Operatore
    Public Const DITTA As String = "PROVA"
    Public ReadOnly Db As String = If(Environment.GetEnvironmentVariable("SYTAVAN_DB"), "Host=127.0.0.1;Port=54329;Username=postgres;Database=sytavan")
    ''' <summary>Answers for the next modal dialogs, in order; each gets the open dialog.</summary>
    Public ReadOnly Risposte As New Queue(Of Action(Of Form))
    ''' <summary>The title and text of each modal dialog seen.</summary>
    Public ReadOnly Dialoghi As New List(Of String)
    Private ReadOnly coda As New BlockingCollection(Of Action)
    Private thUi As Thread
    Private WithEvents tmRisposte As System.Windows.Forms.Timer
    Private ReadOnly inRisposta As New HashSet(Of Form)

    ''' <summary>
    ''' The program's message loop gives Tab to the focused control's PreProcessMessage, which moves the
    ''' focus; the tests' DoEvents doesn't, so this filter does it for them.
    ''' </summary>
    Private Class TastoTab
        Implements IMessageFilter

        Public Function PreFilterMessage(ByRef m As Message) As Boolean Implements IMessageFilter.PreFilterMessage
            Const WM_KEYDOWN As Integer = &H100
            If m.Msg <> WM_KEYDOWN OrElse CInt(m.WParam) <> Keys.Tab Then Return False
            Dim ctl As Control = Control.FromChildHandle(m.HWnd)
            Return ctl IsNot Nothing AndAlso ctl.PreProcessMessage(m)
        End Function
    End Class

    ''' <summary>Runs the test's steps on the UI thread.</summary>
    Public Sub Esegui(ByVal passi As Action)
        If thUi Is Nothing Then
            thUi = New Thread(Sub()
                                  tmRisposte = New System.Windows.Forms.Timer With {.Interval = 50, .Enabled = True}
                                  Application.AddMessageFilter(New TastoTab)
                                  For Each azione As Action In coda.GetConsumingEnumerable()
                                      azione()
                                  Next
                              End Sub) With {.IsBackground = True}
            thUi.SetApartmentState(ApartmentState.STA)
            thUi.Start()
        End If
        Dim errore As ExceptionDispatchInfo = Nothing
        Using fatto As New ManualResetEventSlim
            coda.Add(Sub()
                         Risposte.Clear()
                         Dialoghi.Clear()
                         Try
                             passi()
                         Catch ex As Exception
                             errore = ExceptionDispatchInfo.Capture(ex)
                         Finally
                             For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList
                                 frm.Dispose()
                             Next
                             fatto.Set()
                         End Try
                     End Sub)
            fatto.Wait()
        End Using
        If errore IsNot Nothing Then errore.Throw()
    End Sub

    Private Sub tmRisposte_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmRisposte.Tick
        Dim dlg As Form = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        ' A dialog is answered once: typing into it lets the timer tick again.
        If dlg Is Nothing OrElse inRisposta.Contains(dlg) Then Return
        Dim lb As Control = dlg.Controls.Find("lbTesto", True).FirstOrDefault
        Dialoghi.Add(dlg.Text & ": " & If(lb Is Nothing, "", lb.Text))
        inRisposta.Add(dlg)
        Try
            If Risposte.Count > 0 Then Risposte.Dequeue()(dlg) Else dlg.DialogResult = DialogResult.Cancel
        Finally
            inRisposta.Remove(dlg)
        End Try
    End Sub

    ''' <summary>An answer that presses the dialog's button.</summary>
    Public Function Premi(ByVal strBottone As String) As Action(Of Form)
        Return Sub(dlg) CType(dlg.Controls.Find(strBottone, True)(0), Button).PerformClick()
    End Function

    ''' <summary>An answer that types into the dialog's field, then presses OK.</summary>
    Public Function Scrivi(ByVal strTesto As String) As Action(Of Form)
        Return Sub(dlg)
                   Digita(dlg.Controls.Find("edTesto", True)(0), strTesto)
                   Premi("cmdOK")(dlg)
               End Sub
    End Function

    ''' <summary>Opens the form as the example host does; Nothing when Init fails.</summary>
    Public Function Apri(Optional ByVal strServerDir As String = Nothing) As FRM__ISTP
        Dim strDir As String = If(strServerDir, Path.GetDirectoryName(GetType(FRM__ISTP).Assembly.Location))
        Dim oApp As New CLE__APP With {.Ditta = DITTA, .ConnectionString = Db, .ServerDir = strDir, .NetDir = strDir,
                                       .ErrorLogFile = Path.Combine(Path.GetTempPath(), "sytavan-test.log")}
        Dim frm As New FRM__ISTP
        If Not frm.Init(New CLE__MENU With {.App = oApp}, New CLE__CLDP, DITTA) Then Return Nothing
        frm.Show()
        ' The window manager makes it the active window, where the keys go.
        AttendiFinche(Function() Form.ActiveForm Is frm)
        Return frm
    End Function

    ''' <summary>Clicks the toolbar item.</summary>
    Public Sub Clicca(ByVal frm As Form, ByVal strItem As String)
        Dim btn As ToolStripItem = frm.Controls.OfType(Of Control).SelectMany(Function(c) c.Controls.OfType(Of ToolStrip)) _
                                      .SelectMany(Function(t) t.Items.Cast(Of ToolStripItem)).First(Function(i) i.Name = strItem)
        btn.PerformClick()
        Attendi(10)
    End Sub

    ''' <summary>Lets the form handle its messages for n tens of milliseconds.</summary>
    Private Sub Attendi(ByVal n As Integer)
        For i As Integer = 1 To n
            Application.DoEvents()
            Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>Lets the form handle its messages until the condition holds, two seconds at most.</summary>
    Private Sub AttendiFinche(ByVal condizione As Func(Of Boolean))
        For i As Integer = 1 To 200
            Application.DoEvents()
            If condizione() Then Exit For
            Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>Presses the keys on the keyboard of the display (xdotool names: "F2", "ctrl+u").</summary>
    Public Sub Tasto(ByVal strTasti As String)
        Process.Start("xdotool", "key " & strTasti).WaitForExit()
        Attendi(20)
    End Sub

    ''' <summary>Focuses the field, selects what it holds and types the text key by key on the display's keyboard, as the operator does.</summary>
    Public Sub Digita(ByVal campo As Control, ByVal strTesto As String)
        AttendiFinche(Function() Form.ActiveForm Is campo.FindForm())
        campo.Focus()
        CType(campo, TextBoxBase).SelectAll()
        Process.Start("xdotool", "type --delay 15 -- """ & strTesto & """").WaitForExit()
        AttendiFinche(Function() String.Equals(campo.Text, strTesto, StringComparison.OrdinalIgnoreCase))
    End Sub

    Public Function Sql(ByVal strSql As String, ParamArray valori() As Object) As Object
        Using cn As New NpgsqlConnection(Db)
            cn.Open()
            Using cmd As New NpgsqlCommand(strSql, cn)
                For i As Integer = 0 To valori.Length - 1
                    cmd.Parameters.AddWithValue("p" & i, valori(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>The company's formats are exactly these codes, titled "Formato N".</summary>
    Public Sub Formati(ParamArray codici() As Integer)
        Sql("DELETE FROM parstag; DELETE FROM parstacc")
        For Each n As Integer In codici
            Sql("INSERT INTO parstag (codditt, pz_codform, pz_titstam) VALUES (@p0, @p1, @p2)", DITTA, n, "Formato " & n)
        Next
    End Sub
End Module

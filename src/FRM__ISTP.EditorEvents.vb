' Handles edits in the form's filter text fields, changes in its operator combo boxes and clicks
' on its numbered filter buttons, passing each event on to shared routines of FRM__ISTP. The text
' boxes edPz_Val8 to edPz_Val15 are forced to upper case and then call EspandiFiltri. The boxes
' edPz_Vals1 to edPz_Vals5 are only forced to upper case. Changes in edPz_Descam and cbPz_Op call
' EspandiFiltri without touching the value, and each cmdnFiltro button passes its own number to
' cmdnFiltro. Every handler catches any exception, hands it to CLN__STD.GestError along with the
' form and oApp's error settings, and does not rethrow it.
Imports RIS_CHILDLIB
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid

Partial Public Class FRM__ISTP
    Inherits FRM__CHIL

    ' = = = = =  EDITORS = = = = =

    Public Overridable Sub edPz_Val8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Val8.TextChanged
        ' The text is converted to upper case before EspandiFiltri runs, so that routine sees the
        ' converted text and not the raw keystroke. Setting Text inside its own TextChanged
        ' handler can raise TextChanged again. On that nested pass the text is already upper case,
        ' so the value written back is the same. As a result EspandiFiltri can run once in the
        ' nested pass and once here. For example, typing "a" makes the box read "A" before either
        ' call of EspandiFiltri.
        Try
            edPz_Val8.Text = edPz_Val8.Text.ToUpper
            Me.EspandiFiltri()
        Catch ex As System.Exception
            ' GestError receives the exception, this form, an empty string, oApp.InfoError,
            ' oApp.ErrorLogFile and True. Nothing is rethrown, so a failure in the upper-case
            ' assignment or in EspandiFiltri ends inside this handler and never reaches the
            ' control that raised the event.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' The handler is Overridable and bound with Handles, so the event calls whichever override a
    ''' derived form supplies. A subclass can change how this field reacts without rewiring the
    ''' control.
    ''' </summary>
    Public Overridable Sub edPz_Val9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Val9.TextChanged
        Try
            edPz_Val9.Text = edPz_Val9.Text.ToUpper
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' ToUpper with no arguments uses the current culture's casing rules. The stored text can
    ''' therefore differ between locales for letters such as the dotted and dotless i.
    ''' </summary>
    Public Overridable Sub edPz_Val10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Val10.TextChanged
        Try
            edPz_Val10.Text = edPz_Val10.Text.ToUpper
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Keeps the same order as edPz_Val8: upper-case first, then EspandiFiltri. If the two calls
    ''' were swapped, EspandiFiltri would see the text as typed and not its upper-case form.
    ''' </summary>
    Public Overridable Sub edPz_Val11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Val11.TextChanged
        Try
            edPz_Val11.Text = edPz_Val11.Text.ToUpper
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' An empty box stays empty after ToUpper, so clearing this field still triggers EspandiFiltri.
    ''' </summary>
    Public Overridable Sub edPz_Val12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Val12.TextChanged
        Try
            edPz_Val12.Text = edPz_Val12.Text.ToUpper
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Digits and characters that have no case pass through ToUpper unchanged. For example, "ab12"
    ''' is written back as "AB12".
    ''' </summary>
    Public Overridable Sub edPz_Val13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Val13.TextChanged
        Try
            edPz_Val13.Text = edPz_Val13.Text.ToUpper
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Identical to the other edPz_Val handlers except for the control it reads and writes.
    ''' </summary>
    Public Overridable Sub edPz_Val14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Val14.TextChanged
        Try
            edPz_Val14.Text = edPz_Val14.Text.ToUpper
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' edPz_Val15 is the last of the eight fields, numbered 8 to 15, that both convert their text
    ''' to upper case and call EspandiFiltri.
    ''' </summary>
    Public Overridable Sub edPz_Val15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Val15.TextChanged
        Try
            edPz_Val15.Text = edPz_Val15.Text.ToUpper
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike edPz_Val8 to edPz_Val15, the five edPz_Vals fields only convert their text to upper
    ''' case. Typing in them does not by itself trigger EspandiFiltri; the next edit in another
    ''' field or combo does.
    ''' </summary>
    Public Overridable Sub edPz_Vals1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Vals1.TextChanged
        Try
            edPz_Vals1.Text = edPz_Vals1.Text.ToUpper
        Catch ex As System.Exception
            ' Errors from the upper-case assignment go through the same GestError call as in the
            ' other handlers, so these fields fail the same way without stopping the form.
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' If writing back the text raises TextChanged again, the nested call finds the text already
    ''' upper case and writes the same value, so the chain ends after one extra pass.
    ''' </summary>
    Public Overridable Sub edPz_Vals2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Vals2.TextChanged
        Try
            edPz_Vals2.Text = edPz_Vals2.Text.ToUpper
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edPz_Vals3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Vals3.TextChanged
        Try
            edPz_Vals3.Text = edPz_Vals3.Text.ToUpper
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Same upper-case-only treatment as edPz_Vals1. The casing rules come from the current
    ''' culture, as in the edPz_Val handlers.
    ''' </summary>
    Public Overridable Sub edPz_Vals4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Vals4.TextChanged
        Try
            edPz_Vals4.Text = edPz_Vals4.Text.ToUpper
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' edPz_Vals5 is the last of this group. None of the five calls EspandiFiltri, so adding that
    ''' call here would change when it runs.
    ''' </summary>
    Public Overridable Sub edPz_Vals5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Vals5.TextChanged
        Try
            edPz_Vals5.Text = edPz_Vals5.Text.ToUpper
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' The edPz_Descam fields keep whatever case the user typed. Any change, including clearing the
    ''' field, goes straight to EspandiFiltri without reading or changing the text.
    ''' </summary>
    Public Overridable Sub edPz_Descam1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Descam1.TextChanged
        Try
            ' No value is passed, so EspandiFiltri gets nothing from this handler about which
            ' field changed or what it now contains.
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edPz_Descam2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Descam2.TextChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edPz_Descam3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Descam3.TextChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edPz_Descam4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Descam4.TextChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edPz_Descam5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Descam5.TextChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Same forwarding as edPz_Descam1. A derived form can override just this handler to treat one
    ''' field differently.
    ''' </summary>
    Public Overridable Sub edPz_Descam6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Descam6.TextChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edPz_Descam7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Descam7.TextChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edPz_Descam8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Descam8.TextChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edPz_Descam9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Descam9.TextChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edPz_Descam10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Descam10.TextChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edPz_Descam11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Descam11.TextChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edPz_Descam12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Descam12.TextChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edPz_Descam13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Descam13.TextChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub edPz_Descam14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Descam14.TextChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' edPz_Descam15 is the last of the fifteen text fields, numbered 1 to 15, whose only reaction
    ''' is to call EspandiFiltri.
    ''' </summary>
    Public Overridable Sub edPz_Descam15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles edPz_Descam15.TextChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' A change in any of the fifteen cbPz_Op combo boxes triggers EspandiFiltri; this handler
    ''' neither reads nor passes the selected index. SelectedIndexChanged also fires when code sets
    ''' the index, so filling or resetting these combos from code runs EspandiFiltri as well.
    ''' </summary>
    Public Overridable Sub cbPz_Op1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPz_Op1.SelectedIndexChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cbPz_Op2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPz_Op2.SelectedIndexChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cbPz_Op3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPz_Op3.SelectedIndexChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cbPz_Op4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPz_Op4.SelectedIndexChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Same forwarding as cbPz_Op1. An exception from EspandiFiltri is logged through GestError and
    ''' the new selection stays in the combo.
    ''' </summary>
    Public Overridable Sub cbPz_Op5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPz_Op5.SelectedIndexChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cbPz_Op6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPz_Op6.SelectedIndexChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cbPz_Op7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPz_Op7.SelectedIndexChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cbPz_Op8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPz_Op8.SelectedIndexChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cbPz_Op9_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPz_Op9.SelectedIndexChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Same forwarding as cbPz_Op1. Changing several combos in a row from code calls EspandiFiltri
    ''' once per change.
    ''' </summary>
    Public Overridable Sub cbPz_Op10_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPz_Op10.SelectedIndexChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cbPz_Op11_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPz_Op11.SelectedIndexChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cbPz_Op12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPz_Op12.SelectedIndexChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cbPz_Op13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPz_Op13.SelectedIndexChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cbPz_Op14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPz_Op14.SelectedIndexChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' cbPz_Op15 is the last combo. The combos run from 1 to 15, matching the edPz_Descam text
    ''' fields.
    ''' </summary>
    Public Overridable Sub cbPz_Op15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPz_Op15.SelectedIndexChanged
        Try
            Me.EspandiFiltri()
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

    ''' <summary>
    ''' Each cmdnFiltro button passes a fixed literal to the shared cmdnFiltro routine: 1 for
    ''' cmdnFiltro1, and so on up to 11 for cmdnFiltro11. The literal is not taken from the sender,
    ''' so a button whose number changes must have its argument changed too, or it will send the
    ''' wrong number.
    ''' </summary>
    Public Overridable Sub cmdnFiltro1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltro1.Click
        Try
            ' The sender and event arguments are ignored, so cmdnFiltro learns which button was
            ' pressed only from this integer.
            Me.cmdnFiltro(1)
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cmdnFiltro2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltro2.Click
        Try
            Me.cmdnFiltro(2)
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cmdnFiltro3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltro3.Click
        Try
            Me.cmdnFiltro(3)
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cmdnFiltro4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltro4.Click
        Try
            Me.cmdnFiltro(4)
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Same wiring as cmdnFiltro1, with argument 5. Any exception raised inside cmdnFiltro is
    ''' logged by GestError rather than shown to the control.
    ''' </summary>
    Public Overridable Sub cmdnFiltro5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltro5.Click
        Try
            Me.cmdnFiltro(5)
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cmdnFiltro6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltro6.Click
        Try
            Me.cmdnFiltro(6)
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cmdnFiltro7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltro7.Click
        Try
            Me.cmdnFiltro(7)
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cmdnFiltro8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltro8.Click
        Try
            Me.cmdnFiltro(8)
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    Public Overridable Sub cmdnFiltro9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltro9.Click
        Try
            Me.cmdnFiltro(9)
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Same wiring, with argument 10. Overriding this handler in a derived form replaces only the
    ''' reaction of button 10.
    ''' </summary>
    Public Overridable Sub cmdnFiltro10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltro10.Click
        Try
            Me.cmdnFiltro(10)
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern, with argument 11.
    ''' </summary>
    Public Overridable Sub cmdnFiltro11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdnFiltro11.Click
        ' 11 is the highest number this class sends to cmdnFiltro. The text fields and operator
        ' combos go up to 15, but the buttons stop at 11.
        Try
            Me.cmdnFiltro(11)
        Catch ex As System.Exception
            CLN__STD.GestError(ex, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
        End Try
    End Sub

End Class

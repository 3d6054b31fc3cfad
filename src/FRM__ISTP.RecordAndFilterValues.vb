' Lets a form edit a print-format record stored in the parstag table. Editor and combo controls
' are tied to parstag columns through NTSDbField and then attached to the dcIstp binding source.
' CaricaCombo gives the operator and type combos their lookup lists. Salva decides whether a
' changed record is saved or discarded. The remaining methods append indexes to the two
' relational-expression boxes, move dcIstp to a record found by its code, and read or write the
' fifteen "Val" and five "Vals" search-value editors by number.
#Region "Imports"

Imports System.Data.OleDb
Imports System.Drawing.Color
Imports System.Drawing.Drawing2D

Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

#End Region

Partial Public Class FRM__ISTP
	Inherits FRM__CHIL

#Region "Controls Bindings"

	''' <summary>
	''' Gives each control a "table.column" field name, then binds them all to dcIstp in one call.
	''' Any error is passed to GestError and the method returns normally, so callers get no
	''' exception.
	''' </summary>
	Public Overridable Sub Bindcontrols()
		Try
			' Removes the existing bindings first, so calling this method again starts from none
			' rather than stacking new bindings on top of the old ones.
			Me.NTSFormClearDataBinding(Me)

			' PARSTAG
			Me.edPz_Sqlsql.NTSDbField = "parstag.pz_sqlsql"
			Me.edPz_xlsfile.NTSDbField = "parstag.pz_xlsfile"
			Me.edPz_xlsfoglio.NTSDbField = "parstag.pz_xlsfoglio"
			Me.edPz_maintab.NTSDbField = "parstag.pz_maintab"
			Me.edPz_Titstam.NTSDbField = "parstag.pz_titstam"
			Me.edPz_Nomrpt.NTSDbField = "parstag.pz_nomrpt"

			' The search rows come in two parallel groups. There are fifteen numbered sets of
			' value, operator, type, column and description (Val/Op/Tipo/Column/Descam 1–15) and
			' five sets with an "s" suffix (Vals/Ops/Tipos/Columns/Descams 1–5).
			Me.edPz_Codform.NTSDbField = "parstag.pz_codform"
			Me.edPz_Val15.NTSDbField = "parstag.pz_val15"
			Me.edPz_Val14.NTSDbField = "parstag.pz_val14"
			Me.edPz_Val13.NTSDbField = "parstag.pz_val13"
			Me.edPz_Val12.NTSDbField = "parstag.pz_val12"
			Me.edPz_Val11.NTSDbField = "parstag.pz_val11"
			Me.edPz_Val10.NTSDbField = "parstag.pz_val10"
			Me.edPz_Val9.NTSDbField = "parstag.pz_val9"
			Me.edPz_Val8.NTSDbField = "parstag.pz_val8"
			Me.edPz_Val7.NTSDbField = "parstag.pz_val7"
			Me.edPz_Val6.NTSDbField = "parstag.pz_val6"
			Me.edPz_Val5.NTSDbField = "parstag.pz_val5"
			Me.edPz_Val4.NTSDbField = "parstag.pz_val4"
			Me.edPz_Val3.NTSDbField = "parstag.pz_val3"
			Me.edPz_Val2.NTSDbField = "parstag.pz_val2"
			Me.edPz_Val1.NTSDbField = "parstag.pz_val1"

			Me.edPz_Vals1.NTSDbField = "parstag.pz_vals1"
			Me.edPz_Vals2.NTSDbField = "parstag.pz_vals2"
			Me.edPz_Vals3.NTSDbField = "parstag.pz_vals3"
			Me.edPz_Vals4.NTSDbField = "parstag.pz_vals4"
			Me.edPz_Vals5.NTSDbField = "parstag.pz_vals5"

			Me.cbPz_Op15.NTSDbField = "parstag.pz_op15"
			Me.cbPz_Op14.NTSDbField = "parstag.pz_op14"
			Me.cbPz_Op13.NTSDbField = "parstag.pz_op13"
			Me.cbPz_Op12.NTSDbField = "parstag.pz_op12"
			Me.cbPz_Op11.NTSDbField = "parstag.pz_op11"
			Me.cbPz_Op10.NTSDbField = "parstag.pz_op10"
			Me.cbPz_Op9.NTSDbField = "parstag.pz_op9"
			Me.cbPz_Op8.NTSDbField = "parstag.pz_op8"
			Me.cbPz_Op7.NTSDbField = "parstag.pz_op7"
			Me.cbPz_Op6.NTSDbField = "parstag.pz_op6"
			Me.cbPz_Op5.NTSDbField = "parstag.pz_op5"
			Me.cbPz_Op4.NTSDbField = "parstag.pz_op4"
			Me.cbPz_Op3.NTSDbField = "parstag.pz_op3"
			Me.cbPz_Op2.NTSDbField = "parstag.pz_op2"
			Me.cbPz_Op1.NTSDbField = "parstag.pz_op1"

			Me.cbPz_Ops1.NTSDbField = "parstag.pz_ops1"
			Me.cbPz_Ops2.NTSDbField = "parstag.pz_ops2"
			Me.cbPz_Ops3.NTSDbField = "parstag.pz_ops3"
			Me.cbPz_Ops4.NTSDbField = "parstag.pz_ops4"
			Me.cbPz_Ops5.NTSDbField = "parstag.pz_ops5"

			Me.cbPz_Tipo15.NTSDbField = "parstag.pz_tipo15"
			Me.cbPz_Tipo14.NTSDbField = "parstag.pz_tipo14"
			Me.cbPz_Tipo13.NTSDbField = "parstag.pz_tipo13"
			Me.cbPz_Tipo12.NTSDbField = "parstag.pz_tipo12"
			Me.cbPz_Tipo11.NTSDbField = "parstag.pz_tipo11"
			Me.cbPz_Tipo10.NTSDbField = "parstag.pz_tipo10"
			Me.cbPz_Tipo9.NTSDbField = "parstag.pz_tipo9"
			Me.cbPz_Tipo8.NTSDbField = "parstag.pz_tipo8"
			Me.cbPz_Tipo7.NTSDbField = "parstag.pz_tipo7"
			Me.cbPz_Tipo6.NTSDbField = "parstag.pz_tipo6"
			Me.cbPz_Tipo5.NTSDbField = "parstag.pz_tipo5"
			Me.cbPz_Tipo4.NTSDbField = "parstag.pz_tipo4"
			Me.cbPz_Tipo3.NTSDbField = "parstag.pz_tipo3"
			Me.cbPz_Tipo2.NTSDbField = "parstag.pz_tipo2"
			Me.cbPz_Tipo1.NTSDbField = "parstag.pz_tipo1"

			Me.cbPz_Tipos1.NTSDbField = "parstag.pz_tipos1"
			Me.cbPz_Tipos2.NTSDbField = "parstag.pz_tipos2"
			Me.cbPz_Tipos3.NTSDbField = "parstag.pz_tipos3"
			Me.cbPz_Tipos4.NTSDbField = "parstag.pz_tipos4"
			Me.cbPz_Tipos5.NTSDbField = "parstag.pz_tipos5"

			Me.edPz_Column15.NTSDbField = "parstag.pz_column15"
			Me.edPz_Column14.NTSDbField = "parstag.pz_column14"
			Me.edPz_Column13.NTSDbField = "parstag.pz_column13"
			Me.edPz_Column12.NTSDbField = "parstag.pz_column12"
			Me.edPz_Column11.NTSDbField = "parstag.pz_column11"
			Me.edPz_Column10.NTSDbField = "parstag.pz_column10"
			Me.edPz_Column9.NTSDbField = "parstag.pz_column9"
			Me.edPz_Column8.NTSDbField = "parstag.pz_column8"
			Me.edPz_Column7.NTSDbField = "parstag.pz_column7"
			Me.edPz_Column6.NTSDbField = "parstag.pz_column6"
			Me.edPz_Column5.NTSDbField = "parstag.pz_column5"
			Me.edPz_Column4.NTSDbField = "parstag.pz_column4"
			Me.edPz_Column3.NTSDbField = "parstag.pz_column3"
			Me.edPz_Column2.NTSDbField = "parstag.pz_column2"
			Me.edPz_Column1.NTSDbField = "parstag.pz_column1"

			Me.edPz_Columns1.NTSDbField = "parstag.pz_columns1"
			Me.edPz_Columns2.NTSDbField = "parstag.pz_columns2"
			Me.edPz_Columns3.NTSDbField = "parstag.pz_columns3"
			Me.edPz_Columns4.NTSDbField = "parstag.pz_columns4"
			Me.edPz_Columns5.NTSDbField = "parstag.pz_columns5"

			Me.edPz_Descam15.NTSDbField = "parstag.pz_descam15"
			Me.edPz_Descam14.NTSDbField = "parstag.pz_descam14"
			Me.edPz_Descam13.NTSDbField = "parstag.pz_descam13"
			Me.edPz_Descam12.NTSDbField = "parstag.pz_descam12"
			Me.edPz_Descam11.NTSDbField = "parstag.pz_descam11"
			Me.edPz_Descam10.NTSDbField = "parstag.pz_descam10"
			Me.edPz_Descam9.NTSDbField = "parstag.pz_descam9"
			Me.edPz_Descam8.NTSDbField = "parstag.pz_descam8"
			Me.edPz_Descam7.NTSDbField = "parstag.pz_descam7"
			Me.edPz_Descam6.NTSDbField = "parstag.pz_descam6"
			Me.edPz_Descam5.NTSDbField = "parstag.pz_descam5"
			Me.edPz_Descam4.NTSDbField = "parstag.pz_descam4"
			Me.edPz_Descam3.NTSDbField = "parstag.pz_descam3"
			Me.edPz_Descam2.NTSDbField = "parstag.pz_descam2"
			Me.edPz_Descam1.NTSDbField = "parstag.pz_descam1"

			Me.edPz_Descams1.NTSDbField = "parstag.pz_descams1"
			Me.edPz_Descams2.NTSDbField = "parstag.pz_descams2"
			Me.edPz_Descams3.NTSDbField = "parstag.pz_descams3"
			Me.edPz_Descams4.NTSDbField = "parstag.pz_descams4"
			Me.edPz_Descams5.NTSDbField = "parstag.pz_descams5"
			' Both expression boxes are bound as well, so the text that cmdnFiltro and cmdnFiltros
			' build up is saved with the record.
			Me.edPz_strOprel.NTSDbField = "parstag.pz_stroprel"
			Me.edPz_strOprel2.NTSDbField = "parstag.pz_stroprel2"

			' Runs after every NTSDbField above has been assigned, so that all the controls are
			' attached to dcIstp together.
			Me.NTSFormAddDataBinding(Me.dcIstp, Me)
		Catch exc As Exception
			GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
		End Try
	End Sub

#End Region

#Region "Carica le Combo Collegate ai Controlli"

	''' <summary>
	''' Builds two in-memory lookup tables. The same dtOp instance backs all twenty operator combos
	''' and the same dtTipo instance backs all twenty type combos, so every combo in a group shows
	''' the identical list.
	''' </summary>
	Public Overridable Sub CaricaCombo()
		Dim dtOp As New DataTable
		Dim dtTipo As New DataTable

		Try
			'campi comuni per tutte le combo 'Operatore '
			dtOp.Columns.Add("cod", GetType(String))
			dtOp.Columns.Add("val", GetType(String))
			' Code and display text are the same, so the value stored in a pz_op column is the
			' operator text itself, for example "IS NOT NULL" or "Like".
			dtOp.Rows.Add(New Object() {"=", "="})
			dtOp.Rows.Add(New Object() {"<>", "<>"})
			dtOp.Rows.Add(New Object() {">", ">"})
			dtOp.Rows.Add(New Object() {">=", ">="})
			dtOp.Rows.Add(New Object() {"<", "<"})
			dtOp.Rows.Add(New Object() {"<=", "<="})
			dtOp.Rows.Add(New Object() {"Like", "Like"})
			dtOp.Rows.Add(New Object() {"IS NULL", "IS NULL"})
			dtOp.Rows.Add(New Object() {"IS NOT NULL", "IS NOT NULL"})
			' Marks the hand-added rows as unchanged, so the table carries no pending row states.
			dtOp.AcceptChanges()

			'set data bound for grid lookup
			Me.cbPz_Op1.DataSource = dtOp
			' ValueMember "cod" is what the bound parstag column receives. DisplayMember "val" is
			' what the user sees.
			Me.cbPz_Op1.ValueMember = "cod"
			Me.cbPz_Op1.DisplayMember = "val"
			Me.cbPz_Op2.DataSource = dtOp
			Me.cbPz_Op2.ValueMember = "cod"
			Me.cbPz_Op2.DisplayMember = "val"
			Me.cbPz_Op3.DataSource = dtOp
			Me.cbPz_Op3.ValueMember = "cod"
			Me.cbPz_Op3.DisplayMember = "val"
			Me.cbPz_Op4.DataSource = dtOp
			Me.cbPz_Op4.ValueMember = "cod"
			Me.cbPz_Op4.DisplayMember = "val"
			Me.cbPz_Op5.DataSource = dtOp
			Me.cbPz_Op5.ValueMember = "cod"
			Me.cbPz_Op5.DisplayMember = "val"
			Me.cbPz_Op6.DataSource = dtOp
			Me.cbPz_Op6.ValueMember = "cod"
			Me.cbPz_Op6.DisplayMember = "val"
			Me.cbPz_Op7.DataSource = dtOp
			Me.cbPz_Op7.ValueMember = "cod"
			Me.cbPz_Op7.DisplayMember = "val"
			Me.cbPz_Op8.DataSource = dtOp
			Me.cbPz_Op8.ValueMember = "cod"
			Me.cbPz_Op8.DisplayMember = "val"
			Me.cbPz_Op9.DataSource = dtOp
			Me.cbPz_Op9.ValueMember = "cod"
			Me.cbPz_Op9.DisplayMember = "val"
			Me.cbPz_Op10.DataSource = dtOp
			Me.cbPz_Op10.ValueMember = "cod"
			Me.cbPz_Op10.DisplayMember = "val"
			Me.cbPz_Op11.DataSource = dtOp
			Me.cbPz_Op11.ValueMember = "cod"
			Me.cbPz_Op11.DisplayMember = "val"
			Me.cbPz_Op12.DataSource = dtOp
			Me.cbPz_Op12.ValueMember = "cod"
			Me.cbPz_Op12.DisplayMember = "val"
			Me.cbPz_Op13.DataSource = dtOp
			Me.cbPz_Op13.ValueMember = "cod"
			Me.cbPz_Op13.DisplayMember = "val"
			Me.cbPz_Op14.DataSource = dtOp
			Me.cbPz_Op14.ValueMember = "cod"
			Me.cbPz_Op14.DisplayMember = "val"
			Me.cbPz_Op15.DataSource = dtOp
			Me.cbPz_Op15.ValueMember = "cod"
			Me.cbPz_Op15.DisplayMember = "val"

			Me.cbPz_Ops1.DataSource = dtOp
			Me.cbPz_Ops1.ValueMember = "cod"
			Me.cbPz_Ops1.DisplayMember = "val"
			Me.cbPz_Ops2.DataSource = dtOp
			Me.cbPz_Ops2.ValueMember = "cod"
			Me.cbPz_Ops2.DisplayMember = "val"
			Me.cbPz_Ops3.DataSource = dtOp
			Me.cbPz_Ops3.ValueMember = "cod"
			Me.cbPz_Ops3.DisplayMember = "val"
			Me.cbPz_Ops4.DataSource = dtOp
			Me.cbPz_Ops4.ValueMember = "cod"
			Me.cbPz_Ops4.DisplayMember = "val"
			Me.cbPz_Ops5.DataSource = dtOp
			Me.cbPz_Ops5.ValueMember = "cod"
			Me.cbPz_Ops5.DisplayMember = "val"

			'campi comuni per tutte le combo 'Tipo '
			dtTipo.Columns.Add("cod", GetType(Integer))
			dtTipo.Columns.Add("val", GetType(String))
			' The type codes are integers and the list is not contiguous: 6 and 9 have no entry.
			' Choosing "Data" stores 8 and choosing "Stringa" stores 10 in the bound pz_tipo
			' column.
			dtTipo.Rows.Add(New Object() {0, "(nessuno)"})
			dtTipo.Rows.Add(New Object() {1, "Si/No"})
			dtTipo.Rows.Add(New Object() {2, "Byte"})
			dtTipo.Rows.Add(New Object() {3, "Num.Intero"})
			dtTipo.Rows.Add(New Object() {4, "Num.Lungo"})
			dtTipo.Rows.Add(New Object() {5, "Valuta"})
			dtTipo.Rows.Add(New Object() {7, "Num.Doppia Pr."})
			dtTipo.Rows.Add(New Object() {8, "Data"})
			dtTipo.Rows.Add(New Object() {10, "Stringa"})
			dtTipo.Rows.Add(New Object() {11, "memo"})
			dtTipo.AcceptChanges()

			'set data bound for grid lookup
			Me.cbPz_Tipo1.DataSource = dtTipo
			Me.cbPz_Tipo1.ValueMember = "cod"
			Me.cbPz_Tipo1.DisplayMember = "val"
			Me.cbPz_Tipo2.DataSource = dtTipo
			Me.cbPz_Tipo2.ValueMember = "cod"
			Me.cbPz_Tipo2.DisplayMember = "val"
			Me.cbPz_Tipo3.DataSource = dtTipo
			Me.cbPz_Tipo3.ValueMember = "cod"
			Me.cbPz_Tipo3.DisplayMember = "val"
			Me.cbPz_Tipo4.DataSource = dtTipo
			Me.cbPz_Tipo4.ValueMember = "cod"
			Me.cbPz_Tipo4.DisplayMember = "val"
			Me.cbPz_Tipo5.DataSource = dtTipo
			Me.cbPz_Tipo5.ValueMember = "cod"
			Me.cbPz_Tipo5.DisplayMember = "val"
			Me.cbPz_Tipo6.DataSource = dtTipo
			Me.cbPz_Tipo6.ValueMember = "cod"
			Me.cbPz_Tipo6.DisplayMember = "val"
			Me.cbPz_Tipo7.DataSource = dtTipo
			Me.cbPz_Tipo7.ValueMember = "cod"
			Me.cbPz_Tipo7.DisplayMember = "val"
			Me.cbPz_Tipo8.DataSource = dtTipo
			Me.cbPz_Tipo8.ValueMember = "cod"
			Me.cbPz_Tipo8.DisplayMember = "val"
			Me.cbPz_Tipo9.DataSource = dtTipo
			Me.cbPz_Tipo9.ValueMember = "cod"
			Me.cbPz_Tipo9.DisplayMember = "val"
			Me.cbPz_Tipo10.DataSource = dtTipo
			Me.cbPz_Tipo10.ValueMember = "cod"
			Me.cbPz_Tipo10.DisplayMember = "val"
			Me.cbPz_Tipo11.DataSource = dtTipo
			Me.cbPz_Tipo11.ValueMember = "cod"
			Me.cbPz_Tipo11.DisplayMember = "val"
			Me.cbPz_Tipo12.DataSource = dtTipo
			Me.cbPz_Tipo12.ValueMember = "cod"
			Me.cbPz_Tipo12.DisplayMember = "val"
			Me.cbPz_Tipo13.DataSource = dtTipo
			Me.cbPz_Tipo13.ValueMember = "cod"
			Me.cbPz_Tipo13.DisplayMember = "val"
			Me.cbPz_Tipo14.DataSource = dtTipo
			Me.cbPz_Tipo14.ValueMember = "cod"
			Me.cbPz_Tipo14.DisplayMember = "val"
			Me.cbPz_Tipo15.DataSource = dtTipo
			Me.cbPz_Tipo15.ValueMember = "cod"
			Me.cbPz_Tipo15.DisplayMember = "val"

			Me.cbPz_Tipos1.DataSource = dtTipo
			Me.cbPz_Tipos1.ValueMember = "cod"
			Me.cbPz_Tipos1.DisplayMember = "val"
			Me.cbPz_Tipos2.DataSource = dtTipo
			Me.cbPz_Tipos2.ValueMember = "cod"
			Me.cbPz_Tipos2.DisplayMember = "val"
			Me.cbPz_Tipos3.DataSource = dtTipo
			Me.cbPz_Tipos3.ValueMember = "cod"
			Me.cbPz_Tipos3.DisplayMember = "val"
			Me.cbPz_Tipos4.DataSource = dtTipo
			Me.cbPz_Tipos4.ValueMember = "cod"
			Me.cbPz_Tipos4.DisplayMember = "val"
			Me.cbPz_Tipos5.DataSource = dtTipo
			Me.cbPz_Tipos5.ValueMember = "cod"
			Me.cbPz_Tipos5.DisplayMember = "val"

		Catch exc As Exception
			GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
		End Try
	End Sub

#End Region

#Region "Salvataggio Formato Stampa"

	''' <summary>
	''' Returns True when the record is unchanged, when the user saves it successfully, or when the
	''' user chooses to discard the edits. Returns False if the output check fails, if the user
	''' cancels, or if the save fails. If an exception is handled by GestError, the function falls
	''' through End Function and returns the Boolean default, False.
	''' </summary>
	Public Overridable Function Salva() As Boolean
		Dim dlgRes As DialogResult

		Try
			' Called before RecordIsChanged is read, so the control being edited is validated
			' first.
			Me.ValidaLastControl()

			If oCleIstp.RecordIsChanged Then
				' A failing output check stops the method before any prompt is shown.
				If GctlControllaOutNotEqual() = False Then
					Return False
				End If
				' The prompt defaults to Yes. The Cancel branch below is checked as well, and
				' Cancel stops the caller just like a failed save.
				dlgRes = oApp.MsgBoxInfoYesNo_DefYes(oApp.Tr(Me, 128306257061636669, "Salvo il formato di stampa?"))
				If dlgRes = DialogResult.Cancel Then
					Return False
				ElseIf dlgRes = DialogResult.Yes Then
					' Only a failed save changes the flow, by returning False without touching
					' the code field.
					If Not oCleIstp.Salva(False) Then
						Return False
					End If
					' After a successful save, the format code editor is locked when PARSTAG holds
					' at least one row. With zero rows it stays editable.
					If dsIstp.Tables("PARSTAG").Rows.Count > 0 Then
						edPz_Codform.Enabled = False
					End If
				ElseIf dlgRes = DialogResult.No Then
					' "No" discards the edits by calling the restore toolbar handler with Nothing
					' for both sender and event arguments. Salva still returns True, so the caller
					' goes on as if the record were settled.
					Me.tlbRipristina_ItemClick(Nothing, Nothing)
				End If
			End If

			Return True

		Catch exc As Exception
			GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
		End Try
	End Function

#End Region

#Region "Comandi degli Operatori Relazionali per i campi di ricerca"

	''' <summary>
	''' Appends the decimal text of nIndex to the first relational-expression box, with no
	''' separator. Starting from "1 AND ", index 2 gives "1 AND 2", while pressing 1 and then 2 on
	''' empty text gives "12". Focus goes back to the box only when it is enabled.
	''' </summary>
	Public Overridable Sub cmdnFiltro(ByVal nIndex As Integer)
		Try
			Me.edPz_strOprel.Text = edPz_strOprel.Text & NTSCStr(nIndex)
			If Me.edPz_strOprel.Enabled Then
				Me.edPz_strOprel.Focus()
			End If
		Catch exc As Exception
			GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
		End Try
	End Sub

	''' <summary>
	''' Same as cmdnFiltro, but works on the second expression box used with the five "s" search
	''' rows.
	''' </summary>
	Public Overridable Sub cmdnFiltros(ByVal nIndex As Integer)
		Try
			Me.edPz_strOprel2.Text = edPz_strOprel2.Text & NTSCStr(nIndex)
			If Me.edPz_strOprel2.Enabled Then
				Me.edPz_strOprel2.Focus()
			End If
		Catch exc As Exception
			GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
		End Try
	End Sub

#End Region

#Region "Posiziona dopo lo zoom"

	''' <summary>
	''' Scans dcIstp from the first item and moves Position to the first row whose Pz_Codform text
	''' equals strZoom exactly. When nothing matches, Position is left unchanged.
	''' </summary>
	Public Overridable Sub posizionaAfterZoom(ByVal strZoom As String)
		Dim k As Integer

		Try
			' An empty list skips the loop. Each item is cast to DataRowView, so an item of any
			' other type raises an exception that goes to GestError.
			For k = 0 To dcIstp.List.Count - 1
				If CType(dcIstp(k), DataRowView)("Pz_Codform").ToString = strZoom Then
					dcIstp.Position = k
					Exit For
				End If
			Next

		Catch exc As Exception
			GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
		End Try
	End Sub

#End Region

#Region "Gestisce I valori di Ricerca"

	''' <summary>
	''' Maps index 1–15 to the matching edPz_ValN text. The result starts as "", so any other index,
	''' or an exception handled by GestError, returns an empty string.
	''' </summary>
	Public Overridable Function getPz_Val(ByVal i As Integer) As String
		getPz_Val = ""

		Try
			Select Case i
				Case 1
					getPz_Val = edPz_Val1.Text
				Case 2
					getPz_Val = edPz_Val2.Text
				Case 3
					getPz_Val = edPz_Val3.Text
				Case 4
					getPz_Val = edPz_Val4.Text
				Case 5
					getPz_Val = edPz_Val5.Text
				Case 6
					getPz_Val = edPz_Val6.Text
				Case 7
					getPz_Val = edPz_Val7.Text
				Case 8
					getPz_Val = edPz_Val8.Text
				Case 9
					getPz_Val = edPz_Val9.Text
				Case 10
					getPz_Val = edPz_Val10.Text
				Case 11
					getPz_Val = edPz_Val11.Text
				Case 12
					getPz_Val = edPz_Val12.Text
				Case 13
					getPz_Val = edPz_Val13.Text
				Case 14
					getPz_Val = edPz_Val14.Text
				Case 15
					getPz_Val = edPz_Val15.Text
			End Select
		Catch exc As Exception
			GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
		End Try
	End Function

	''' <summary>
	''' Same lookup as getPz_Val, but only indexes 1–5 are mapped, to the edPz_ValsN editors. Index
	''' 6, for example, returns "".
	''' </summary>
	Public Overridable Function getPz_Vals(ByVal i As Integer) As String
		getPz_Vals = ""

		Try
			Select Case i
				Case 1
					getPz_Vals = edPz_Vals1.Text
				Case 2
					getPz_Vals = edPz_Vals2.Text
				Case 3
					getPz_Vals = edPz_Vals3.Text
				Case 4
					getPz_Vals = edPz_Vals4.Text
				Case 5
					getPz_Vals = edPz_Vals5.Text
			End Select
		Catch exc As Exception
			GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
		End Try
	End Function

	''' <summary>
	''' Copies NTSZOOM.strIn into the NTSTextDB of edPz_Val i, so the zoom result must already be in
	''' strIn when this is called. An index outside 1–15 changes nothing.
	''' </summary>
	Public Overridable Sub setPz_Val(ByVal i As Integer)
		Try
			Select Case i
				Case 1
					Me.edPz_Val1.NTSTextDB = NTSZOOM.strIn
				Case 2
					Me.edPz_Val2.NTSTextDB = NTSZOOM.strIn
				Case 3
					Me.edPz_Val3.NTSTextDB = NTSZOOM.strIn
				Case 4
					Me.edPz_Val4.NTSTextDB = NTSZOOM.strIn
				Case 5
					Me.edPz_Val5.NTSTextDB = NTSZOOM.strIn
				Case 6
					Me.edPz_Val6.NTSTextDB = NTSZOOM.strIn
				Case 7
					Me.edPz_Val7.NTSTextDB = NTSZOOM.strIn
				Case 8
					Me.edPz_Val8.NTSTextDB = NTSZOOM.strIn
				Case 9
					Me.edPz_Val9.NTSTextDB = NTSZOOM.strIn
				Case 10
					Me.edPz_Val10.NTSTextDB = NTSZOOM.strIn
				Case 11
					Me.edPz_Val11.NTSTextDB = NTSZOOM.strIn
				Case 12
					Me.edPz_Val12.NTSTextDB = NTSZOOM.strIn
				Case 13
					Me.edPz_Val13.NTSTextDB = NTSZOOM.strIn
				Case 14
					Me.edPz_Val14.NTSTextDB = NTSZOOM.strIn
				Case 15
					Me.edPz_Val15.NTSTextDB = NTSZOOM.strIn
			End Select
		Catch exc As Exception
			GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
		End Try
	End Sub

	''' <summary>
	''' Writes NTSZOOM.strIn into edPz_Vals1–5 in the same way as setPz_Val. Any other index leaves
	''' every editor as it was.
	''' </summary>
	Public Overridable Sub setPz_Vals(ByVal i As Integer)
		Try
			Select Case i
				Case 1
					Me.edPz_Vals1.NTSTextDB = NTSZOOM.strIn
				Case 2
					Me.edPz_Vals2.NTSTextDB = NTSZOOM.strIn
				Case 3
					Me.edPz_Vals3.NTSTextDB = NTSZOOM.strIn
				Case 4
					Me.edPz_Vals4.NTSTextDB = NTSZOOM.strIn
				Case 5
					Me.edPz_Vals5.NTSTextDB = NTSZOOM.strIn
			End Select
		Catch exc As Exception
			GestError(exc, Me, "", oApp.InfoError, oApp.ErrorLogFile, True)
		End Try
	End Sub

#End Region

End Class

''' <summary>
''' Entity of the print formats (BE__ISTP): keeps the company's PARSTAG rows in a data set for the
''' form, checks and writes them through CLD__ISTP, and serves the lookup dialogs.
''' </summary>
Public Class CLE__ISTP
    Public Event RemoteEvent As NTSEventHandler

    Private oApp As CLE__APP
    Private oCldIstp As CLD__ISTP
    Private dsShared As DataSet
    Private strDittaCorrente As String = ""

    ' Exchanged with the lookup dialogs: the format picked (FRM__HLPZ), the column picked
    ' (FRM__HLCP), the table and field searched and the value picked (FRM__HLVL).
    Public nHlpzCodform As Integer
    Public strHlpzTitstam As String = ""
    Public strParstagDescam As String = ""
    Public strParstagColumn As String = ""
    Public nParstagTipo As Integer
    Public strHlvlTabella As String = ""
    Public strHlvlCampo As String = ""
    Public strHlvlValore As String = ""

    Public Function Init(ByVal oApp As CLE__APP, ByVal oScript As Object, ByVal oCleComm As Object, ByVal strUserType As String, ByVal bRemoting As Boolean, ByVal strRemoteServer As String, ByVal strRemotePort As String) As Boolean
        Me.oApp = oApp
        oCldIstp = New CLD__ISTP(oApp.ConnectionString)
        Return True
    End Function

    ''' <summary>
    ''' ds gets a new data set with table "PARSTAG": the company's formats in code order.
    ''' </summary>
    Public Function Apri(ByVal strDitta As String, ByRef ds As DataSet) As Boolean
        strDittaCorrente = strDitta
        dsShared = New DataSet
        dsShared.Tables.Add(oCldIstp.CaricaParstag(strDitta))
        ds = dsShared
        Return True
    End Function

    ''' <summary>
    ''' Appends a row for the company with empty strings and zeros; its code is 0 until typed.
    ''' </summary>
    Public Sub Nuovo()
        Dim dt As DataTable = dsShared.Tables("PARSTAG")
        Dim dr As DataRow = dt.NewRow
        For Each dc As DataColumn In dt.Columns
            If dc.DataType Is GetType(String) Then dr(dc) = "" Else dr(dc) = 0
        Next
        dr!codditt = strDittaCorrente
        dt.Rows.Add(dr)
    End Sub

    ''' <summary>
    ''' Appends a copy of dr under the next free code: one above the highest code stored or in memory.
    ''' </summary>
    Public Function Duplica(ByVal dr As DataRow) As Boolean
        Dim dt As DataTable = dsShared.Tables("PARSTAG")
        Dim nCodice As Integer = oCldIstp.ProssimoCodice(strDittaCorrente)
        For Each drT As DataRow In dt.Rows
            If drT.RowState <> DataRowState.Deleted Then nCodice = Math.Max(nCodice, Codice(drT) + 1)
        Next
        Dim drNew As DataRow = dt.NewRow
        drNew.ItemArray = dr.ItemArray
        drNew!pz_codform = nCodice
        dt.Rows.Add(drNew)
        Return True
    End Function

    ''' <summary>
    ''' Writes every pending change in one transaction. A new or changed row whose code is outside
    ''' 1-9999 or used by another format of the company (in memory or stored) is refused with a
    ''' message through RemoteEvent, and nothing is written.
    ''' </summary>
    Public Function Salva(ByVal bDelete As Boolean) As Boolean
        Dim dt As DataTable = dsShared.Tables("PARSTAG")
        ' An edit pushed by the binding stays a proposed value until the row's edit ends.
        For Each dr As DataRow In dt.Rows
            If dr.HasVersion(DataRowVersion.Proposed) Then dr.EndEdit()
        Next

        For Each dr As DataRow In dt.Rows
            If dr.RowState <> DataRowState.Added And dr.RowState <> DataRowState.Modified Then Continue For
            Dim nCodice As Integer = Codice(dr)
            If nCodice < 1 Or nCodice > 9999 Then
                RaiseEvent RemoteEvent(Me, New NTSEventArgs("", "Il codice del formato di stampa deve essere compreso tra 1 e 9999"))
                Return False
            End If
            Dim bUsato As Boolean = False
            For Each drT As DataRow In dt.Rows
                If drT IsNot dr AndAlso drT.RowState <> DataRowState.Deleted AndAlso Codice(drT) = nCodice Then bUsato = True
            Next
            If dr.RowState = DataRowState.Added OrElse CInt(dr("pz_codform", DataRowVersion.Original)) <> nCodice Then
                If oCldIstp.EsisteCodice(strDittaCorrente, nCodice) Then bUsato = True
            End If
            If bUsato Then
                RaiseEvent RemoteEvent(Me, New NTSEventArgs("", "Il formato di stampa " & nCodice & " esiste già"))
                Return False
            End If
        Next

        oCldIstp.SalvaParstag(dt)
        dsShared.AcceptChanges()
        Return True
    End Function

    ''' <summary>
    ''' Drops every pending change.
    ''' </summary>
    Public Function Ripristina(ByVal nPos As Integer, ByVal strFilter As String) As Boolean
        dsShared.RejectChanges()
        Return True
    End Function

    ''' <summary>
    ''' True while a row is new or deleted or holds a value other than the stored one, including a
    ''' value the binding has pushed into a row still being edited.
    ''' </summary>
    Public ReadOnly Property RecordIsChanged As Boolean
        Get
            For Each r As DataRow In dsShared.Tables("PARSTAG").Rows
                If r.RowState = DataRowState.Added OrElse r.RowState = DataRowState.Deleted Then Return True
                For Each c As DataColumn In r.Table.Columns
                    If r.HasVersion(DataRowVersion.Original) AndAlso Not Object.Equals(r(c, DataRowVersion.Original), r(c)) Then Return True
                Next
            Next
            Return False
        End Get
    End Property

    ''' <summary>
    ''' The extension without the dot: "ABC.DOC" gives "DOC", "ABC" gives "".
    ''' </summary>
    Public Function Estensione(ByVal strNome As String) As String
        Dim n As Integer = InStrRev(strNome, ".")
        If n = 0 Then Return ""
        Return Mid(strNome, n + 1)
    End Function

    ''' <summary>
    ''' The name without the extension: "ABC.DOC" gives "ABC", "*.RPT" gives "*".
    ''' </summary>
    Public Function NomeFile(ByVal strNome As String) As String
        Dim n As Integer = InStrRev(strNome, ".")
        If n = 0 Then Return strNome
        Return Left(strNome, n - 1)
    End Function

    ''' <summary>
    ''' Puts the column picked in the lookup into filter i of the format strCodform; nothing when
    ''' the pick was cancelled. SalvaHlcpS does the same on subquery filter i.
    ''' </summary>
    Public Sub SalvaHlcp(ByVal i As Integer, ByVal strCodform As String)
        SalvaColonna(strCodform, "", i)
    End Sub

    Public Sub SalvaHlcpS(ByVal i As Integer, ByVal strCodform As String)
        SalvaColonna(strCodform, "s", i)
    End Sub

    Private Sub SalvaColonna(ByVal strCodform As String, ByVal strS As String, ByVal i As Integer)
        Dim dr As DataRow = RigaFormato(strCodform)
        If strParstagColumn = "" OrElse dr Is Nothing Then Exit Sub
        dr("pz_descam" & strS & i) = strParstagDescam
        dr("pz_column" & strS & i) = strParstagColumn
        dr("pz_tipo" & strS & i) = nParstagTipo
    End Sub

    ''' <summary>
    ''' Puts the value picked into value i (SalvaValoreS: subquery value i) of the format strCodform.
    ''' </summary>
    Public Sub SalvaValore(ByVal i As Integer, ByVal strCodform As String, ByVal strValore As String)
        Dim dr As DataRow = RigaFormato(strCodform)
        If dr IsNot Nothing Then dr("pz_val" & i) = strValore
    End Sub

    Public Sub SalvaValoreS(ByVal i As Integer, ByVal strCodform As String, ByVal strValore As String)
        Dim dr As DataRow = RigaFormato(strCodform)
        If dr IsNot Nothing Then dr("pz_vals" & i) = strValore
    End Sub

    ''' <summary>
    ''' Code and title (pz_codform, pz_titstam) of the company's stored formats.
    ''' </summary>
    Public Function ElencoFormati() As DataTable
        Return oCldIstp.ElencoFormati(strDittaCorrente)
    End Function

    ''' <summary>
    ''' The database's columns: colonna ("TABLE.FIELD"), descrizione, tipo (code of the Tipo combo).
    ''' </summary>
    Public Function ElencoColonne() As DataTable
        Return oCldIstp.ElencoColonne()
    End Function

    ''' <summary>
    ''' The distinct values (column "valore") of field strCampo of table strTabella; strCampo may be
    ''' written "TABLE.FIELD".
    ''' </summary>
    Public Function ElencoValori(ByVal strTabella As String, ByVal strCampo As String) As DataTable
        Return oCldIstp.ElencoValori(strTabella, Mid(strCampo, InStr(strCampo, ".") + 1))
    End Function

    Public Function ElencoOperatori(ByVal nCodform As Integer) As List(Of String)
        Return oCldIstp.ElencoOperatori(strDittaCorrente, nCodform)
    End Function

    Public Function SalvaOperatori(ByVal nCodform As Integer, ByVal operatori As List(Of String)) As Boolean
        Return oCldIstp.SalvaOperatori(strDittaCorrente, nCodform, operatori)
    End Function

    Private Function Codice(ByVal dr As DataRow) As Integer
        Return CInt(Val(dr("pz_codform").ToString))
    End Function

    ''' <summary>
    ''' The row in memory (not deleted) whose code is Val(strCodform).
    ''' </summary>
    Private Function RigaFormato(ByVal strCodform As String) As DataRow
        For Each dr As DataRow In dsShared.Tables("PARSTAG").Rows
            If dr.RowState <> DataRowState.Deleted AndAlso Codice(dr) = CInt(Val(strCodform)) Then Return dr
        Next
        Return Nothing
    End Function
End Class

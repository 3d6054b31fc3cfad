Imports Npgsql

''' <summary>
''' Data layer of the print formats: table PARSTAG, the operators of PARSTACC and the lookups on the
''' database catalog. Each call opens its own connection from the connection string.
''' </summary>
Public Class CLD__ISTP
    Private strConnessione As String

    Public Sub New(ByVal strConn As String)
        strConnessione = strConn
    End Sub

    Private Function ApriConnessione() As NpgsqlConnection
        Dim cn As New NpgsqlConnection(strConnessione)
        cn.Open()
        Return cn
    End Function

    Private Function Leggi(ByVal strSql As String, ByVal strTabella As String, ParamArray param() As NpgsqlParameter) As DataTable
        Dim dt As New DataTable(strTabella)
        Using cn As NpgsqlConnection = ApriConnessione()
            Using da As New NpgsqlDataAdapter(strSql, cn)
                da.SelectCommand.Parameters.AddRange(param)
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' The company's formats in code order, in a table named "PARSTAG".
    ''' </summary>
    Public Function CaricaParstag(ByVal strDitta As String) As DataTable
        Return Leggi("SELECT * FROM parstag WHERE codditt = @ditta ORDER BY pz_codform", "PARSTAG", New NpgsqlParameter("ditta", strDitta))
    End Function

    ''' <summary>
    ''' Writes the pending deletes, updates and inserts of dt (rows of PARSTAG) in one transaction;
    ''' rows are found by their original key.
    ''' </summary>
    Public Function SalvaParstag(ByVal dt As DataTable) As Boolean
        Using cn As NpgsqlConnection = ApriConnessione()
            Dim colonne As List(Of DataColumn) = dt.Columns.Cast(Of DataColumn).ToList
            Dim strNomi As String = String.Join(", ", colonne.Select(Function(c) """" & c.ColumnName.ToLower & """"))
            Dim strValori As String = String.Join(", ", colonne.Select(Function(c, k) "@p" & k))
            Dim strSet As String = String.Join(", ", colonne.Select(Function(c, k) """" & c.ColumnName.ToLower & """ = @p" & k))
            Const strChiave As String = " WHERE codditt = @k0 AND pz_codform = @k1"

            Using tr As NpgsqlTransaction = cn.BeginTransaction()
                For Each stato As DataRowState In {DataRowState.Deleted, DataRowState.Modified, DataRowState.Added}
                    For Each dr As DataRow In dt.Rows
                        If dr.RowState <> stato Then Continue For
                        Using cmd As New NpgsqlCommand("", cn, tr)
                            Select Case stato
                                Case DataRowState.Deleted
                                    cmd.CommandText = "DELETE FROM parstag" & strChiave
                                Case DataRowState.Modified
                                    cmd.CommandText = "UPDATE parstag SET " & strSet & strChiave
                                Case DataRowState.Added
                                    cmd.CommandText = "INSERT INTO parstag (" & strNomi & ") VALUES (" & strValori & ")"
                            End Select
                            If stato <> DataRowState.Added Then
                                cmd.Parameters.AddWithValue("k0", dr("codditt", DataRowVersion.Original))
                                cmd.Parameters.AddWithValue("k1", dr("pz_codform", DataRowVersion.Original))
                            End If
                            If stato <> DataRowState.Deleted Then
                                For k As Integer = 0 To colonne.Count - 1
                                    Dim v As Object = dr(colonne(k))
                                    ' A field cleared through its binding holds DBNull; the columns are NOT NULL.
                                    If IsDBNull(v) Then v = If(colonne(k).DataType Is GetType(String), CObj(""), CObj(0))
                                    cmd.Parameters.AddWithValue("p" & k, v)
                                Next
                            End If
                            cmd.ExecuteNonQuery()
                        End Using
                    Next
                Next
                tr.Commit()
            End Using
        End Using
        Return True
    End Function

    ''' <summary>
    ''' The company's highest stored code plus one (1 when it has none).
    ''' </summary>
    Public Function ProssimoCodice(ByVal strDitta As String) As Integer
        Return CInt(Leggi("SELECT COALESCE(MAX(pz_codform), 0) + 1 FROM parstag WHERE codditt = @ditta", "CODICE", New NpgsqlParameter("ditta", strDitta)).Rows(0)(0))
    End Function

    Public Function EsisteCodice(ByVal strDitta As String, ByVal nCodform As Integer) As Boolean
        Return Leggi("SELECT 1 FROM parstag WHERE codditt = @ditta AND pz_codform = @codform", "CODICE",
                     New NpgsqlParameter("ditta", strDitta), New NpgsqlParameter("codform", nCodform)).Rows.Count > 0
    End Function

    ''' <summary>
    ''' Code and title of the company's stored formats, in code order.
    ''' </summary>
    Public Function ElencoFormati(ByVal strDitta As String) As DataTable
        Return Leggi("SELECT pz_codform, pz_titstam FROM parstag WHERE codditt = @ditta ORDER BY pz_codform", "PARSTAG", New NpgsqlParameter("ditta", strDitta))
    End Function

    ''' <summary>
    ''' Every column of the tables of the current schema: colonna "TABLE.FIELD" in upper case,
    ''' descrizione (the column's comment, else its name) and tipo, the code of the form's Tipo combo
    ''' (0 for a type it does not list).
    ''' </summary>
    Public Function ElencoColonne() As DataTable
        Return Leggi("SELECT upper(c.table_name || '.' || c.column_name) AS colonna, " &
                     "COALESCE(col_description(format('%I.%I', c.table_schema, c.table_name)::regclass, c.ordinal_position), c.column_name)::text AS descrizione, " &
                     "CASE WHEN c.data_type = 'boolean' THEN 1 " &
                     "WHEN c.data_type = 'smallint' THEN 3 " &
                     "WHEN c.data_type IN ('integer', 'bigint') THEN 4 " &
                     "WHEN c.data_type IN ('numeric', 'money') THEN 5 " &
                     "WHEN c.data_type IN ('real', 'double precision') THEN 7 " &
                     "WHEN c.data_type = 'date' OR c.data_type LIKE 'timestamp%' THEN 8 " &
                     "WHEN c.data_type IN ('character', 'character varying') THEN 10 " &
                     "WHEN c.data_type = 'text' THEN 11 ELSE 0 END AS tipo " &
                     "FROM information_schema.columns c WHERE c.table_schema = current_schema() " &
                     "ORDER BY c.table_name, c.ordinal_position", "COLONNE")
    End Function

    ''' <summary>
    ''' The distinct non-null values of a table's field, as text, in one column "valore". The names
    ''' are matched without regard to case against the catalog; an unknown table or field gives an
    ''' empty list.
    ''' </summary>
    Public Function ElencoValori(ByVal strTabella As String, ByVal strCampo As String) As DataTable
        Dim dt As DataTable = Leggi("SELECT c.table_schema::text AS s, c.table_name::text AS t, c.column_name::text AS c FROM information_schema.columns c " &
                                    "WHERE c.table_schema = current_schema() AND lower(c.table_name) = lower(@tabella) AND lower(c.column_name) = lower(@campo)", "CATALOGO",
                                    New NpgsqlParameter("tabella", strTabella), New NpgsqlParameter("campo", strCampo))
        If dt.Rows.Count = 0 Then
            Dim dtVuota As New DataTable("VALORI")
            dtVuota.Columns.Add("valore", GetType(String))
            Return dtVuota
        End If
        Dim strCol As String = Quota(dt.Rows(0)!c.ToString)
        Return Leggi("SELECT DISTINCT " & strCol & "::text AS valore FROM " & Quota(dt.Rows(0)!s.ToString) & "." & Quota(dt.Rows(0)!t.ToString) &
                     " WHERE " & strCol & " IS NOT NULL ORDER BY 1", "VALORI")
    End Function

    Private Function Quota(ByVal strNome As String) As String
        Return """" & strNome.Replace("""", """""") & """"
    End Function

    ''' <summary>
    ''' The operators allowed to use format nCodform of the company, by name.
    ''' </summary>
    Public Function ElencoOperatori(ByVal strDitta As String, ByVal nCodform As Integer) As List(Of String)
        Dim dt As DataTable = Leggi("SELECT pa_opnome FROM parstacc WHERE codditt = @ditta AND pz_codform = @codform ORDER BY pa_opnome", "PARSTACC",
                                    New NpgsqlParameter("ditta", strDitta), New NpgsqlParameter("codform", nCodform))
        Return dt.Rows.Cast(Of DataRow).Select(Function(r) r!pa_opnome.ToString).ToList
    End Function

    ''' <summary>
    ''' Replaces the operator list of format nCodform of the company in one transaction.
    ''' </summary>
    Public Function SalvaOperatori(ByVal strDitta As String, ByVal nCodform As Integer, ByVal operatori As List(Of String)) As Boolean
        Using cn As NpgsqlConnection = ApriConnessione()
            Using tr As NpgsqlTransaction = cn.BeginTransaction()
                Using cmd As New NpgsqlCommand("DELETE FROM parstacc WHERE codditt = @ditta AND pz_codform = @codform", cn, tr)
                    cmd.Parameters.AddWithValue("ditta", strDitta)
                    cmd.Parameters.AddWithValue("codform", nCodform)
                    cmd.ExecuteNonQuery()
                End Using
                For Each strOp As String In operatori.Distinct
                    Using cmd As New NpgsqlCommand("INSERT INTO parstacc (codditt, pz_codform, pa_opnome) VALUES (@ditta, @codform, @opnome)", cn, tr)
                        cmd.Parameters.AddWithValue("ditta", strDitta)
                        cmd.Parameters.AddWithValue("codform", nCodform)
                        cmd.Parameters.AddWithValue("opnome", strOp)
                        cmd.ExecuteNonQuery()
                    End Using
                Next
                tr.Commit()
            End Using
        End Using
        Return True
    End Function
End Class

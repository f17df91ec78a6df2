''' <summary>
''' Entity of the sales settings (PERSONALIZZAZIONE VENDITE): the company's row of tabpeve and its
''' company registry row.
''' </summary>
Public Class CLEVEPEVE
    Inherits CLE__BASN

    ''' <summary>The company registry row (tabanaz) of the company opened.</summary>
    Public dttAnaz As New DataTable
    Private strDitta As String = ""
    Private dsPeve As DataSet

    ''' <summary>
    ''' Loads the company's tabpeve row into table TABPEVE of ds (a new row with empty values when the
    ''' company has none yet) and its registry row into dttAnaz.
    ''' </summary>
    Public Overridable Function Apri(ByVal strDittaCorrente As String, ByRef ds As DataSet) As Boolean
        strDitta = strDittaCorrente
        dttAnaz = oApp.GetTable("SELECT * FROM tabanaz WHERE codditt = ?", strDitta)
        Dim dttPeve As DataTable = oApp.GetTable("SELECT * FROM tabpeve WHERE codditt = ?", strDitta)
        dttPeve.TableName = "TABPEVE"
        If dttPeve.Rows.Count = 0 Then
            Dim dr As DataRow = dttPeve.NewRow
            For Each dc As DataColumn In dttPeve.Columns
                If dc.DataType Is GetType(String) Then dr(dc) = "" Else If dc.DataType IsNot GetType(Date) Then dr(dc) = 0
            Next
            dr("codditt") = strDitta
            dttPeve.Rows.Add(dr)
            dttPeve.AcceptChanges()
        End If
        ds = New DataSet
        ds.Tables.Add(dttPeve)
        dsPeve = ds
        Return True
    End Function

    ''' <summary>
    ''' The choices of "Trasporto a cura del": Mittente, Destinatario, Vettore, stored as M, D, V.
    ''' </summary>
    Public Overridable Function ListaVacurad() As DataTable
        Dim dtt As New DataTable
        dtt.Columns.Add("cod")
        dtt.Columns.Add("descr")
        dtt.Rows.Add("M", "Mittente")
        dtt.Rows.Add("D", "Destinatario")
        dtt.Rows.Add("V", "Vettore")
        Return dtt
    End Function

    ''' <summary>
    ''' Writes the row of TABPEVE (update, or insert when the company has none yet) and accepts the
    ''' changes. A database error goes to the form through RemoteEvent, and False is returned.
    ''' </summary>
    Public Overridable Function Salva() As Boolean
        Try
            Dim dr As DataRow = dsPeve.Tables("TABPEVE").Rows(0)
            Dim aColumns As List(Of String) = (From dc As DataColumn In dr.Table.Columns Where dc.ColumnName <> "codditt" Select dc.ColumnName).ToList
            Dim aValues As List(Of Object) = (From strColumn In aColumns Select dr(strColumn)).ToList
            aValues.Add(strDitta)
            If oApp.Execute("UPDATE tabpeve SET " & String.Join(" = ?, ", aColumns) & " = ? WHERE codditt = ?", aValues.ToArray) = 0 Then
                oApp.Execute("INSERT INTO tabpeve (" & String.Join(", ", aColumns) & ", codditt) VALUES (" & String.Join(", ", aValues.Select(Function(o) "?")) & ")", aValues.ToArray)
            End If
            dsPeve.AcceptChanges()
            Return True
        Catch ex As Exception
            ThrowRemoteEvent(New NTSEventArgs(ex.Message))
            Return False
        End Try
    End Function
End Class

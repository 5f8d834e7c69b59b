' Shared helpers for ADO.NET DataTables: they compute the next integer ID with a MAX aggregate,
' copy chosen columns into a new row, set or delete many rows at once, and select rows through
' filter expressions built from field lists. Each method stands alone. The filter-based deleteRows
' hands its matches to the array overload, and every filter string goes to DataTable.Select.
Imports Tarifrechner.wsTarifrechner

Public Class cDatatableUtils
    Public Shared Function getNextID(dt As DataTable, Optional ByVal IDField As String = "ID", Optional defaultVal As Integer = 1) As Integer
        ' On an empty table or an all-null column Compute returns DBNull, so IsNumeric fails and
        ' defaultVal comes back; a highest ID of 7 gives 8.
        Dim counter As Object = dt.Compute("MAX(" & IDField & ")", "")
        If IsNumeric(counter) Then
            Return CType(counter, Integer) + 1
        Else
            Return defaultVal
        End If
    End Function

    Public Shared Function copyRow(sourceDR As DataRow, fields As String()) As DataRow
        If sourceDR Is Nothing Then Return Nothing
        ' NewRow builds a row with the table's schema but does not add it to Rows, so the caller
        ' must add it. Fields the table lacks are skipped and keep their defaults.
        Dim destDR As DataRow = sourceDR.Table.NewRow
        For Each field In fields
            If sourceDR.Table.Columns.Contains(field) Then destDR(field) = sourceDR.Item(field)
        Next
        Return destDR
    End Function

    Public Shared Sub setField(dt As DataTable, Field As String, newValue As Object)
        ' A Nothing table is ignored here, while the array overload below expects a non-null
        ' array.
        If dt IsNot Nothing Then
            For Each dr As DataRow In dt.Rows
                dr(Field) = newValue
            Next
        End If
    End Sub
    Public Shared Sub setField(drs As DataRow(), Field As String, newValue As Object)
        For Each dr As DataRow In drs
            dr(Field) = newValue
        Next
    End Sub

    Public Shared Sub deleteRows(ByVal dt As DataTable, ByVal Filter As String)
        Dim drs As DataRow() = dt.Select(Filter)
        ' Delete only marks rows as Deleted until AcceptChanges, but rows still in the Added state
        ' are removed at once.
        deleteRows(drs)
    End Sub

    Public Shared Sub deleteRows(ByVal drs As DataRow())
        For Each dr As DataRow In drs
            dr.Delete()
        Next
    End Sub

    Public Shared Function selectRow(ByVal dt As DataTable, ByVal Filter As String) As DataRow
        Dim drs As DataRow() = dt.Select(Filter)
        ' Returns the first match in Select's order, or Nothing when none matches.
        If drs.Length > 0 Then Return drs(0)
        Return Nothing
    End Function

    Public Shared Function filterRows(dt As DataTable, fields As String(), dr As DataRow) As DataRow()
        Dim Filter As String = ""
        For Each field In fields
            If Filter <> "" Then Filter &= " AND "
            ' Each value is compared as a quoted string with single quotes doubled. Fields A and B
            ' holding 1 and O'Neil give "A='1' AND B='O''Neil'".
            Filter &= field & "='" & dr.Item(field).ToString.Replace("'", "''") & "'"
        Next
        Return dt.Select(Filter)
    End Function
    Public Shared Function filterRows(dt As DataTable, fields As String(), values As String(), Optional Operand As String = "=", Optional sort As String = "") As DataRow()
        Dim Filter As String = ""

        For Idx = 0 To fields.Length - 1
            If Filter <> "" Then Filter &= " AND "
            ' With "like" a % is appended, so the value acts as a prefix. The values array must be
            ' at least as long as fields.
            If Operand = "like" Then
                Filter &= fields(Idx) & " " & Operand & " '" & Replace(values(Idx), "'", "''") & "%'"
            Else
                Filter &= fields(Idx) & " " & Operand & " '" & Replace(values(Idx), "'", "''") & "'"
            End If

        Next
        Return dt.Select(Filter, sort)
    End Function

    Public Shared Function TableGroupBy(drs As DataRow(), ByVal [field] As String) As Dictionary(Of Integer, Integer)

        Dim gruppen As New Dictionary(Of Integer, Integer)
        For Each dr As DataRow In drs
            If IsNumeric(dr.Item([field])) Then
                ' Key and value are the same converted number, so the dictionary serves as a set
                ' of distinct values. Because CInt rounds, 2.4 and 2 both become key 2.
                If Not gruppen.ContainsKey(CInt(dr.Item([field]))) Then
                    gruppen.Add(CInt(dr.Item([field])), CInt(dr.Item([field])))
                End If
            End If
        Next

        Return gruppen
    End Function
End Class

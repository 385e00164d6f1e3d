' Stand-in for System.Data.OleDb.OleDbDataAdapter.Fill(DataSet, ADODB.Recordset, String), which throws on Mono.
' It sits in the global namespace, so the program's "New OleDbDataAdapter" binds here before the imported
' System.Data.OleDb one. Fill reads from the current row to the end and leaves the recordset closed, as ADO's does.
Imports System.Data

Public Class OleDbDataAdapter
    Public Function Fill(dataSet As DataSet, ADODBRecordSet As Object, srcTable As String) As Integer
        Dim rs As ADODB.Recordset = DirectCast(ADODBRecordSet, ADODB.Recordset)
        Dim t As DataTable = dataSet.Tables(srcTable)
        If t Is Nothing Then t = dataSet.Tables.Add(srcTable)
        Dim fields As New List(Of ADODB.Field)
        For Each f As ADODB.Field In rs.Fields
            fields.Add(f)
            If Not t.Columns.Contains(f.Name) Then t.Columns.Add(f.Name, If(f.ClrType, GetType(Object)))
        Next
        Dim n As Integer = 0
        Do While Not rs.EOF
            Dim row As DataRow = t.NewRow()
            For Each f As ADODB.Field In fields
                row(f.Name) = f.Value
            Next
            t.Rows.Add(row)
            row.AcceptChanges()
            n += 1
            rs.MoveNext()
        Loop
        rs.Close()
        Return n
    End Function
End Class

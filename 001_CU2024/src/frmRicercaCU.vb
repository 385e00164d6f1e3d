' On load, fills the Modelli table of DataSetModelli from database Base. For each AB_FRONTESPIZIO
' record of company CodAnaAzienda with TIPOINVIO '0', it reads the rows of table D sharing that ID
' and copies their fields, each row starting unchecked.
Imports ADODB
Partial Public Class frmRicercaCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Eventi form"
    Private Sub frmRicercaCU_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim Rec As New ADODB.Recordset
        Dim Rec1 As New ADODB.Recordset
        Dim SqlTesto As String

        Cursor.Current = Cursors.WaitCursor
        ' The form stays disabled, with a wait cursor, while the nested loops run; both are
        ' restored at the end.
        Me.Enabled = False

        ' Single quotes in the company code are doubled to keep it inside the SQL literal, e.g.
        ' O'Neil becomes O''Neil.
        Rec1.Open("SELECT * FROM [AB_FRONTESPIZIO] WHERE CodiceAz='" & Replace(CodAnaAzienda, "'", "''") & "' AND TIPOINVIO='0'", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        While Rec1.EOF = False

            SqlTesto = "SELECT * FROM D WHERE ID=" & Rec1.Fields("ID").Value & ""

            ' Rec is reused for every outer record, so it must be closed before the next Open.
            Rec.Open(SqlTesto, Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
            While Rec.EOF = False
                Dim oData As System.Data.DataRow
                oData = DataSetModelli.Tables("Modelli").NewRow
                ' Rows are appended, not replacing existing ones; CHEK starts False for each.
                DataSetModelli.Tables("Modelli").Rows.Add(oData)
                oData.BeginEdit()
                oData.Item("CHEK") = False
                oData.Item("ID") = Rec.Fields("ID").Value
                oData.Item("PROGRESSIVO") = Rec.Fields("PROGRESSIVO").Value
                oData.Item("CF") = Rec.Fields("CF").Value
                oData.Item("COGNOME") = Rec.Fields("COGNOME").Value
                oData.Item("NOME") = Rec.Fields("NOME").Value
                oData.Item("ORDINEINTERNO") = Rec.Fields("ORDINEINTERNO").Value
                oData.Item("NMODULIG") = Rec.Fields("NMODULIG").Value
                oData.Item("NMODULIH") = Rec.Fields("NMODULIH").Value
                oData.Item("NMODULIL") = Rec.Fields("NMODULIL").Value

                oData.EndEdit()
                Rec.MoveNext()
            End While
            Rec.Close()
            Rec1.MoveNext()
        End While
        Rec1.Close()

        Cursor.Current = Cursors.Default
        Me.Enabled = True

    End Sub
#End Region


End Class

Imports System.Data.OleDb
Imports CU2024.basModulo
Partial Public Class frmImportaCSV
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Imports every data row of a semicolon-separated file into frmModello, adding one new record
    ''' per row. The file must match one of two fixed layouts: 727 columns, or 730 when chkTipo is
    ''' checked. Columns are mapped by position only and never by header name, so a header line,
    ''' when present, is skipped and not otherwise used.
    ''' </summary>
    Private Sub ImportaG()
        ' The handler covers the whole method, including every cell read inside the row loop.
        On Error GoTo errori

        Dim Path As String = My.Application.Info.DirectoryPath & "\"
        Dim Rs As ADODB.Recordset
        Dim cn As ADODB.Connection
        Dim RigaPresente As Boolean

        Dim fileCSV As String
        ' A new parser is created on every call, so nothing parsed from a previously imported file
        ' carries into this one. Every later cell read goes through this one object, addressed as
        ' GetCell(row, column) with both indexes counted from zero.
        Dim objCsv As New Chilkat.Csv()
        ' Holds only the result of LoadFile. It decides whether the method goes on to the column
        ' check or shows LastErrorText and stops.
        Dim success As Boolean
        Dim RC As Integer

        ' Both settings are made before LoadFile so the parse uses them. When the checkbox is
        ' ticked, the first line is taken as column names. GetCell row 0 is then the first data
        ' line, and NumRows does not count the header.
        objCsv.HasColumnNames = Me.chkIntestazioneSuPrimaRigaCSV.Checked
        ' The separator is fixed to a semicolon. A file whose fields are split by another
        ' character is therefore cut into a different number of columns. Unless that count happens
        ' to be 727 or 730, such a file stops at the column check below before any row is read.
        objCsv.Delimiter = ";"

        ' The dialog is set up again on every call, so the title and the starting folder are the
        ' same each time the import starts.
        OpenFileDialogCSV.Title = "Seleziona file CSV Quadro Lavoratori Dipendenti"
        ' SpecialFolder.MyDocuments resolves to the current Windows user's Documents folder. It
        ' only sets where browsing starts; the user can still pick a file anywhere.
        OpenFileDialogCSV.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
        ' Only Cancel ends the import here. Otherwise the file chosen in the dialog is loaded.
        If OpenFileDialogCSV.ShowDialog = DialogResult.Cancel Then
            ' This exit happens before the parser has loaded anything and before the form is
            ' disabled or the cursor is changed, so there is nothing to undo.
            Exit Sub
        End If

        ' FileName is the full path of the file picked in the dialog, and it is handed unchanged
        ' to LoadFile.
        fileCSV = OpenFileDialogCSV.FileName
        ' LoadFile signals failure by returning False, and LastErrorText holds the reason shown to
        ' the user.
        success = objCsv.LoadFile(fileCSV)

        If success <> True Then
            ' The caption is the form's own Text, the same caption the completion message uses at
            ' the end. The Critical style sets this failure apart from the Information style used
            ' for a wrong column count.
            MsgBox(objCsv.LastErrorText, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, Text)
            Exit Sub
        End If

        ' The form stays disabled for the whole loop, so input to it, including the checkboxes
        ' this method reads, is not acted on while Application.DoEvents pumps messages mid-import.
        Me.Enabled = False
        ' Paired with Me.Enabled = False just above. Both are undone together at the
        ' column-mismatch exit and again after the row loop.
        UseWaitCursor = True
        ' NumRows is read once, after LoadFile, and fixes how many passes the loop makes. Example:
        ' a file with one header line and three data lines gives 3 when
        ' chkIntestazioneSuPrimaRigaCSV is ticked, so rows 0 to 2 are imported. With the box
        ' unticked it gives 4, and the header line becomes row 0 and is processed like any other
        ' row.
        Dim NumRighe As Long = objCsv.NumRows
        Dim iRiga As Long = 0
        Dim NumColonne As Long = objCsv.NumColumns

        ' The column count must match exactly: 727, or 730 when chkTipo is checked, which adds the
        ' three trailing columns read into Dato(28)–Dato(30). It is tested once for the file as a
        ' whole, before any row is read. A count that is off by one in either direction is
        ' rejected.
        Dim colTotali As Integer = 727
        If chkTipo.Checked Then
            ' 730 is 727 plus the three trailing columns at indexes 727, 728 and 729, which the
            ' loop reads only inside its chkTipo branch. The same checkbox drives both places.
            ' Changing one without the other would either reject files with the expected layout or
            ' read columns the check never accepted.
            colTotali = 730
        End If

        ' This exit restores the cursor and form state set just above. The load-failure exit
        ' earlier runs before they are set, so it has nothing to restore.
        If NumColonne <> colTotali Then
            ' Worked example: with chkTipo ticked and a file of 729 columns, the text reports 729
            ' columns instead of the 730 required. The caption here is the fixed word Controllo
            ' rather than the form's Text.
            MsgBox("Nel file sono presenti " & NumColonne & " colonne invece che le " & colTotali & " richieste. File non conforme.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Controllo")
            UseWaitCursor = False
            Me.Enabled = True
            Exit Sub
        End If


        ' The bar appears only once the file has passed both the load check and the column check,
        ' so a rejected file never shows it. After the loop only its value is reset; Visible keeps
        ' the value set here.
        ProgressBarControl1.Visible = True
        ' Maximum equals the row count, and EditValue advances by one per row, so the bar is full
        ' exactly when the last row has been added.
        ProgressBarControl1.Properties.Maximum = NumRighe
        ProgressBarControl1.Properties.Minimum = 0
        ' Starting from 0 means the value shown always equals the number of rows already passed to
        ' AggiungiRiga in this run.
        ProgressBarControl1.EditValue = 0
        Dim Indice As Long = 0

        Dim Fisso As String = "0"

        ' Declared outside the row loop, so its value survives from one row to the next. That is
        ' why it is set back to 25 at the start of each row's sequential reads.
        Dim colonna As Integer

        ' If the file has the right column count but no data rows, the loop body never runs and
        ' the completion message still appears.
        For iRiga = 0 To NumRighe - 1
            ' Called first on every row, before any field is assigned. With Resume Next in effect,
            ' a field whose read fails keeps whatever it held before that read.
            SvuotaDati(True, False, False, True)
            ' Dato indexes do not follow column order. Dato(37) is read from column 10, between
            ' Dato(10) and Dato(11); Dato(34) comes from column 14 and Dato(33) from column 18.
            ' When the layout changes, the column number in each call is what matters.
            Dato(0) = "1"
            ' Each fixed column is passed through TogliSpazi and cut to a fixed width. It is
            ' upper-cased only where UCase is applied; Dato(5), Dato(8)–Dato(10) and
            ' Dato(17)–Dato(21) keep the file's case. Left keeps a shorter value whole, so
            ' Left("AB", 16) is "AB".
            Dato(1) = UCase(Left(TogliSpazi(objCsv.GetCell(iRiga, 0)), 16))
            ' Dato(1) to Dato(4) are all upper-cased, with widths 16, 24, 20 and 1. Dato(1) and
            ' Dato(2) are tested on every row after the reads. Dato(3) and Dato(4) are tested only
            ' when Dato(1) fails IsNumeric.
            Dato(2) = UCase(Left(TogliSpazi(objCsv.GetCell(iRiga, 1)), 24))
            Dato(3) = UCase(Left(TogliSpazi(objCsv.GetCell(iRiga, 2)), 20))
            Dato(4) = UCase(Left(TogliSpazi(objCsv.GetCell(iRiga, 3)), 1))
            ' Dato(5) is not upper-cased, so the later IsDate and length tests see the text
            ' exactly as TogliSpazi returned it, cut to 10 characters.
            Dato(5) = Left(TogliSpazi(objCsv.GetCell(iRiga, 4)), 10)
            ' Dato(6) and Dato(7) use the same 35- and 2-character widths later used by
            ' Dato(11)/Dato(12) and Dato(14)/Dato(15). Both are upper-cased, and both must be
            ' non-blank when Dato(1) fails IsNumeric.
            Dato(6) = UCase(Left(TogliSpazi(objCsv.GetCell(iRiga, 5)), 35))
            Dato(7) = UCase(Left(TogliSpazi(objCsv.GetCell(iRiga, 6)), 2))
            ' Dato(8) keeps up to 3 characters and is not upper-cased before it is compared with Z
            ' in the location check further down.
            Dato(8) = Left(TogliSpazi(objCsv.GetCell(iRiga, 7)), 3)
            ' Dato(9) and Dato(10), of 2 and 1 characters, are not tested anywhere later in this
            ' method. They keep whatever Left leaves of the cell.
            Dato(9) = Left(TogliSpazi(objCsv.GetCell(iRiga, 8)), 2)
            Dato(10) = Left(TogliSpazi(objCsv.GetCell(iRiga, 9)), 1)
            Dato(37) = Left(TogliSpazi(objCsv.GetCell(iRiga, 10)), 3)
            ' Dato(11), Dato(12) and Dato(13), with Dato(34) from column 14, form a group with
            ' widths 35, 2, 4 and 4. Dato(14), Dato(15), Dato(16) and Dato(33) repeat the same
            ' widths from columns 15 to 18. Only the first field of each group is tested later,
            ' and blanking it clears the two fields after it.
            Dato(11) = UCase(Left(TogliSpazi(objCsv.GetCell(iRiga, 11)), 35))
            Dato(12) = UCase(Left(TogliSpazi(objCsv.GetCell(iRiga, 12)), 2))
            Dato(13) = Left(TogliSpazi(objCsv.GetCell(iRiga, 13)), 4)
            Dato(34) = Left(TogliSpazi(objCsv.GetCell(iRiga, 14)), 4)
            Dato(14) = UCase(Left(TogliSpazi(objCsv.GetCell(iRiga, 15)), 35))
            Dato(15) = UCase(Left(TogliSpazi(objCsv.GetCell(iRiga, 16)), 2))
            Dato(16) = Left(TogliSpazi(objCsv.GetCell(iRiga, 17)), 4)
            Dato(33) = Left(TogliSpazi(objCsv.GetCell(iRiga, 18)), 4)
            ' Dato(17) to Dato(21) keep the file's case, with widths 16, 16, 40, 40 and, from
            ' column 24, 16. None of the checks after the reads looks at them.
            Dato(17) = Left(TogliSpazi(objCsv.GetCell(iRiga, 19)), 16)
            Dato(18) = Left(TogliSpazi(objCsv.GetCell(iRiga, 20)), 16)
            Dato(19) = Left(TogliSpazi(objCsv.GetCell(iRiga, 21)), 40)
            Dato(20) = Left(TogliSpazi(objCsv.GetCell(iRiga, 22)), 40)
            Dato(32) = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, 23)), 1))
            ' Column 24 is the last column of the fixed block; the sequential reads start at
            ' column 25.
            Dato(21) = Left(TogliSpazi(objCsv.GetCell(iRiga, 24)), 16)
            ' Dato(22), Dato(23), Dato(35), Dato(38), Dato(26), Dato(27) and Dato(36) are fixed
            ' values that the file cannot change. Dato(32), two lines above, is the only
            ' fixed-index field taken through DaXABoolean.
            Dato(22) = True
            Dato(23) = False
            Dato(35) = False
            ' Read by fixed index, outside the colonna sequence. Index 726 is the last column of
            ' the 727-column layout, so it exists in both layouts.
            Dato(25) = Left(TogliSpazi(objCsv.GetCell(iRiga, 726)), 16)
            ' Dato gets strings, Booleans and integers for the same row, for example Dato(0) "1",
            ' Dato(22) True and Dato(26) 1. Its element type must therefore accept all three.
            Dato(26) = 1
            Dato(27) = 0
            Dato(36) = 0
            Dato(28) = "0"
            Dato(29) = "0"
            Dato(30) = "000000"
            ' Columns 727–729 exist only in the 730-column layout accepted above, so these reads
            ' must stay under the same chkTipo condition as the column count. Without chkTipo the
            ' defaults set just above stand: Dato(28) "0", Dato(29) "0" and Dato(30) "000000", six
            ' characters, the width Left keeps here.
            If chkTipo.Checked Then
                ' Only the first character counts. A cell of 23 is cut to 2 and treated exactly
                ' like 2 by the test below: NModuloQG becomes 0, and the location checks and
                ' clean-up are skipped.
                Dato(28) = Left(TogliSpazi(objCsv.GetCell(iRiga, 727)), 1)
                ' Dato(29) keeps up to 17 characters and Dato(30) up to 6. Neither is tested later
                ' in the method.
                Dato(29) = Left(TogliSpazi(objCsv.GetCell(iRiga, 728)), 17)
                Dato(30) = Left(TogliSpazi(objCsv.GetCell(iRiga, 729)), 6)
            End If
            ' This fixed value is set after the chkTipo block rather than with the others. Nothing
            ' in between reads Dato(38), so its position has no effect.
            Dato(38) = False

            ' The same test on Dato(28) gates the location checks and clean-up further down, so
            ' Dato(28) must hold its final value before this point. Without chkTipo it is always
            ' "0", which makes NModuloQG 1 for every row.
            If Dato(28) <> "2" Then
                ' Examples: a Dato(28) of "1" or an empty cell gives 1, while "2" gives 0. The
                ' three NModulo values are passed to frmModello.AggiungiRiga at the end of the
                ' row.
                NModuloQG = 1
            Else
                NModuloQG = 0
            End If

            ' NModuloQH and NModuloQL are 0 for every imported row; only NModuloQG depends on the
            ' file.
            NModuloQH = 0

            NModuloQL = 0

            ' From here on, fields are read in strict file order, one column each, starting right
            ' after the fixed columns 0–24. The statement order is the column order, not the
            ' numeric order of the names: DB001395, for example, is read after DB001400. Adding,
            ' removing or moving one read shifts every field after it. Column 726 and columns
            ' 727–729 are read by fixed index and do not move with it.
            colonna = 25

            ' DB001001 is the only converted field that the later checks consult. A non-zero
            ' value, combined with a blank Dato(11) or Dato(14), flags the row.
            DB001001 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001002 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001003 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001004 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001005 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001006 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001007 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001008 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 10) 'C01008
            colonna += 1
            DB001009 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 10)
            colonna += 1
            ' Flag cells are cut to one character before DaXABoolean sees them, so only the first
            ' character of such a cell counts.
            DB001010 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB001011 = CNumero(objCsv.GetCell(iRiga, colonna))

            colonna += 1
            DB001012 = CNumero(objCsv.GetCell(iRiga, colonna))

            colonna += 1
            ' The names jump from DB001012 to DB001021, but the columns do not: DB001021 is read
            ' from the column right after DB001012. Nowhere in this sequence does a gap in the
            ' numeric suffix mean a skipped column.
            DB001021 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001022 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001023 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001024 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001025 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001026 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001027 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001028 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001029 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001030 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001031 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001032 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001033 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001034 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001035 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001036 = CNumero(objCsv.GetCell(iRiga, colonna))


            colonna += 1
            ' DB001051 keeps its first character as text, while DB001052 in the next column goes
            ' through DaXABoolean. The two one-character cells end up as different kinds of value.
            DB001051 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C01051
            colonna += 1
            DB001052 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB001054 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001055 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001061 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001062 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001063 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001064 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001071 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001072 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001073 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001074 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001075 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001081 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001082 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001083 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001084 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DB001085 is a 4-character text field inside a run of CNumero fields. The same
            ' 4-character width recurs for DB001125, DB001285, DB001325, DB001466, DB001519,
            ' DB001525, DB001701 and DB001708, all kept in the file's case.
            DB001085 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4) 'C01085
            colonna += 1
            DB001091 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001092 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001093 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001094 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001101 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001102 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001111 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001112 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' The 121–128 and 321–328 groups have the same eight-column shape. Each has two
            ' numbers, a flag through DaXABoolean, a number, 4-character text, two numbers and a
            ' closing flag.
            DB001121 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001122 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001123 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB001124 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001125 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4) 'C01125
            colonna += 1
            DB001126 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001127 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001128 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB001131 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001132 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001133 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001141 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001142 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001143 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001151 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001152 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001153 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001161 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001162 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001163 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001164 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001165 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001166 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' After DB001166 the names jump to DB001261, with no read in between.
            DB001261 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001262 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001263 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001264 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001271 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001272 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001273 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001274 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001275 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001281 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001282 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001283 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001284 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001285 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4) 'C01285
            colonna += 1
            DB001291 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001292 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001293 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001294 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001301 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001302 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001311 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001312 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' This starts the 321–328 group, which matches 121–128 column for column.
            DB001321 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001322 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001323 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB001324 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001325 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4) 'C01325
            colonna += 1
            DB001326 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001327 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001328 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB001331 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001332 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001333 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001341 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001342 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001343 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001344 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001345 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001346 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001347 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001348 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001349 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001350 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001351 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001352 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001361 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001362 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DB001367 follows DB001362, and DB001369 follows DB001367. No reads sit between them,
            ' so the missing suffixes take no columns.
            DB001367 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001369 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001370 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001371 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001372 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001373 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001374 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001375 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001376 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001377 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DB001378 is one of several 16-character text fields placed among numeric ones. The
            ' others are DB001403, DB001424 to DB001427, DB001443, DB001495, DB001526, DB001536,
            ' DB001613, DB001658 and DB001681, and each is cut rather than converted.
            DB001378 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01378
            colonna += 1
            DB001379 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001380 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001381 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001382 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001383 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001384 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001385 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001390 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001391 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001392 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001393 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001394 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' Index arithmetic for this stretch: if DB001394 is at column n, then DB001397 is at
            ' n+1 and DB001395 at n+5.
            DB001397 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001398 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001399 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001400 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001395 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001403 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01403
            colonna += 1
            DB001411 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001412 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001413 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DB001415 keeps 10 characters. DB001008, DB001009, DB001493, DB001494, DC001001,
            ' DF001814 and DF001815 use the same width.
            DB001415 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 10) 'C01415
            colonna += 1
            DB001416 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001417 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001418 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001419 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001420 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001421 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001422 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001423 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001424 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01424
            colonna += 1
            DB001425 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01425
            colonna += 1
            DB001426 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01426
            colonna += 1
            DB001427 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01427
            colonna += 1
            DB001431 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001432 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001433 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001434 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001435 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001436 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001437 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001438 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001439 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001440 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001441 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001442 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001443 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01443
            colonna += 1
            ' DB001444 is a flag read from the column right after the 16-character DB001443.
            DB001444 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB001455 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001456 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001457 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001458 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001459 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001461 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001462 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001463 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001464 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001465 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001466 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4) 'C01466
            colonna += 1
            DB001467 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001468 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001469 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001470 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001471 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DB001472 and DB001473 are adjacent one-character cells that are handled differently.
            ' The first goes through DaXABoolean and the second is kept as text. Swapping their
            ' reads would store a converted value where text is expected, and the reverse.
            DB001472 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB001473 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C01473
            colonna += 1
            DB001474 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001475 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001476 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001477 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001478 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001479 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001481 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001482 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001483 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001484 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001485 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DB001486 is kept as one-character text, like DB001051 and DB001473.
            DB001486 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C01486
            colonna += 1
            DB001487 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001488 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DB001A89 and DB001B89 take two adjacent columns where the numbering suggests a
            ' single 489; A is read first.
            DB001A89 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001B89 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001490 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001491 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001492 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DB001493 and DB001494 keep 10 characters each, and DB001495 in the next column keeps
            ' 16.
            DB001493 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 10) 'C01493
            colonna += 1
            DB001494 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 10) 'C01494
            colonna += 1
            DB001495 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01495
            colonna += 1
            DB001496 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001497 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001498 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001499 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001500 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001501 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001511 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001512 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001513 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001514 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001515 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001516 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001519 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4) 'C01519
            colonna += 1
            DB001520 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001521 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001522 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001523 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001524 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001525 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4) 'C01525
            colonna += 1
            DB001526 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01526
            colonna += 1
            DB001531 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001532 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001533 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001534 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001535 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001536 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01536
            colonna += 1
            DB001537 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001538 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001539 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001540 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001541 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001542 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001543 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001544 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001545 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001546 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001547 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001548 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001549 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001550 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001551 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001552 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001553 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001554 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001561 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001562 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001563 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001564 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001565 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001566 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001571 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001572 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001573 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001574 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001575 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001576 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001577 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001578 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001579 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001580 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001581 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001582 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001583 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001591 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001592 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001593 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001594 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001595 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001596 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001597 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001598 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001599 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001600 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001601 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001602 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001603 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001611 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001612 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001613 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01613
            colonna += 1
            DB001614 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001615 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001616 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001617 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001618 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001619 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001620 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001631 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001632 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001651 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001652 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001653 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001654 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001655 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001656 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001657 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001658 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01658
            colonna += 1
            DB001659 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001660 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001661 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001662 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001663 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001681 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01681
            colonna += 1
            ' DB001682 and DB001683 are flags in adjacent columns and are the last reads before
            ' the 601–609 groups.
            DB001682 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB001683 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            ' The 601 group reads three columns (001, 004, 005), while groups 602–609 read seven
            ' each (001, 004, 005, A07, B07, 008, 010). DB601001 goes through DaXABoolean, whereas
            ' DB602001–DB609001 are kept as one-character text.
            DB601001 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            ' DB601004 keeps 16 characters. The 004 field of each of the nine groups has this
            ' width.
            DB601004 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C60104
            colonna += 1
            ' DB601005 is the first of the nine 005 values clamped to 0–12 further down. The clamp
            ' runs only when Dato(28) is not "2"; otherwise the converted value is kept as it is.
            DB601005 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' Worked count: the 601 group takes 3 columns and each of the eight groups 602–609
            ' takes 7. The whole block therefore spans 3 + 8 × 7 = 59 consecutive columns.
            DB602001 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60201
            colonna += 1
            DB602004 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C60204
            colonna += 1
            DB602005 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' The A07 cell is converted with CNumero. The B07 cell that follows is kept as
            ' one-character text and checked just after its read.
            DB602A07 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB602B07 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60207
            colonna += 1
            ' Only "" and "C" survive this check. Any other character is blanked without flagging
            ' the row, including a lowercase "c", since this cell is not passed through UCase. The
            ' check reads no cell and colonna has already moved on, so it does not shift the
            ' column sequence. The same rule is repeated for DB603B07 through DB609B07.
            If DB602B07 <> "" Then
                If DB602B07 <> "C" Then
                    DB602B07 = ""
                End If
            End If

            DB602008 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            ' DB602010 is one of the eight 010 values clamped to 0–10 further down, again only for
            ' rows whose Dato(28) is not "2".
            DB602010 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB603001 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60301
            colonna += 1
            DB603004 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C60304
            colonna += 1
            DB603005 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB603A07 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB603B07 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60307
            colonna += 1

            If DB603B07 <> "" Then
                If DB603B07 <> "C" Then
                    DB603B07 = ""
                End If
            End If

            DB603008 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB603010 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB604001 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60401
            colonna += 1
            DB604004 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C60404
            colonna += 1
            DB604005 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB604A07 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB604B07 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60407
            colonna += 1

            If DB604B07 <> "" Then
                If DB604B07 <> "C" Then
                    DB604B07 = ""
                End If
            End If

            DB604008 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB604010 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB605001 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60501
            colonna += 1
            DB605004 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C60504
            colonna += 1
            DB605005 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB605A07 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB605B07 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60507
            colonna += 1

            If DB605B07 <> "" Then
                If DB605B07 <> "C" Then
                    DB605B07 = ""
                End If
            End If

            DB605008 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB605010 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB606001 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60601
            colonna += 1
            DB606004 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C60604
            colonna += 1
            DB606005 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB606A07 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB606B07 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60607
            colonna += 1

            If DB606B07 <> "" Then
                If DB606B07 <> "C" Then
                    DB606B07 = ""
                End If
            End If

            DB606008 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB606010 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB607001 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60701
            colonna += 1
            DB607004 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1
            DB607005 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB607A07 = CNumero(objCsv.GetCell(iRiga, colonna))

            colonna += 1
            DB607B07 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60707
            colonna += 1

            If DB607B07 <> "" Then
                If DB607B07 <> "C" Then
                    DB607B07 = ""
                End If
            End If

            DB607008 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB607010 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            DB608001 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60801
            colonna += 1
            DB608004 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1
            DB608005 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB608A07 = CNumero(objCsv.GetCell(iRiga, colonna))

            colonna += 1
            DB608B07 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60807
            colonna += 1

            If DB608B07 <> "" Then
                If DB608B07 <> "C" Then
                    DB608B07 = ""
                End If
            End If

            DB608008 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB608010 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            DB609001 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60901
            colonna += 1
            DB609004 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1
            DB609005 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB609A07 = CNumero(objCsv.GetCell(iRiga, colonna))

            colonna += 1
            DB609B07 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1) 'C60907
            colonna += 1


            If DB609B07 <> "" Then
                If DB609B07 <> "C" Then
                    DB609B07 = ""
                End If
            End If

            DB609008 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB609010 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            ' After the 609 group the sequence returns to DB001 names with DB001701, a 4-character
            ' text field.
            DB001701 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4) 'C01701
            colonna += 1

            DB001702 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001703 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001704 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            DB001705 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01705
            colonna += 1
            ' DB001706 is a flag between two 16-character text fields, DB001705 and DB001707.
            DB001706 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DB001707 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01707
            colonna += 1

            DB001708 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4) 'C01708
            colonna += 1
            DB001709 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001710 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001711 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001712 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16) 'C01712
            colonna += 1

            DB001713 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            ' The DB001741 to DB001786 reads are all numeric. They come in the runs 741–746,
            ' 761–766, 771–775 and 781–786, with no column between the runs.
            DB001741 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001742 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001743 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001744 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001745 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001746 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001761 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001762 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001763 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001764 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001765 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001766 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001771 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001772 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001773 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001774 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001775 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001781 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001782 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001783 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001784 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001785 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DB001786 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DC001001 opens the DC block and keeps 10 characters. The block ends with the flag
            ' DC001096, in the column just before DF001801.
            DC001001 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 10)
            colonna += 1
            ' DC001002, DC001003 and, three columns later, DC001007 are flags. DC001004 to
            ' DC001006 between them are numbers.
            DC001002 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DC001003 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DC001004 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001005 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001006 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001007 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1

            ' A non-blank value keeps at most 12 characters. A blank one is replaced further down
            ' by the 16-character fill, but only when Dato(28) is not "2".
            DC001008 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 12)
            colonna += 1
            ' DC001009 to DC001011 keep 16 characters and are not given the zero fill that
            ' DC001008 can receive.
            DC001009 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1

            DC001010 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1
            DC001011 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1

            DC001012 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DC001A13 and DC001B13 take two adjacent columns, A first, and both are converted
            ' with CNumero.
            DC001A13 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001B13 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001014 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001015 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001016 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            DC001017 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4)
            colonna += 1
            DC001018 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001019 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001020 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            DC001021 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001022 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001023 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001024 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001025 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001026 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            DC001027 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001028 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001029 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001030 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001031 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001032 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            DC001033 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001034 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001035 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001036 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            DC001037 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)) 'Checkbox
            colonna += 1
            ' DC001038 to DC001041 alternate widths of 12, 16, 12 and 16. Only the 12-character
            ' fields, DC001038 and DC001040, are zero-filled later when blank.
            DC001038 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 12)
            colonna += 1
            DC001039 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1
            DC001040 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 12)
            colonna += 1
            DC001041 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1

            DC001042 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001043 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1

            ' DC001044 keeps 12 characters and, when blank, gets the same later zero fill as
            ' DC001008.
            DC001044 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 12)
            colonna += 1

            DC001045 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001046 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001047 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001048 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            DC001049 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)) 'Checkbox
            colonna += 1
            ' DC001050 is the last field that gets the zero fill. DC001060 and DC001070 below also
            ' keep 12 characters but are not filled, so a blank in either stays blank.
            DC001050 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 12)
            colonna += 1
            ' DC001051 keeps 2 characters, as do DC001061, DC001062 and DC001072 further on.
            DC001051 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DC001052 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1

            DC001053 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001054 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001055 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001056 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            DC001057 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001058 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            DC001059 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)) 'Checkbox
            colonna += 1
            DC001060 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 12)
            colonna += 1
            DC001061 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DC001062 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1

            DC001063 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001064 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001065 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001066 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001067 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001068 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            DC001069 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)) 'Checkbox
            colonna += 1
            DC001070 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 12)
            colonna += 1
            DC001071 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DC001072 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DC001073 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1
            ' DC001074 and DC001075 keep 7 characters, a width used nowhere else in the row.
            DC001074 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 7)
            colonna += 1
            DC001075 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 7)
            colonna += 1

            DC001076 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001077 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1
            ' DC001078 keeps up to 50 characters, the widest cut among the sequential reads; only
            ' ANNOTAZIONI keeps more.
            DC001078 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 50)
            colonna += 1
            DC001079 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1
            DC001080 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)
            colonna += 1

            DC001081 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001082 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001083 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DC001084 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            DC001085 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)) 'Checkbox
            colonna += 1

            DC001086 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            ' The names jump from DC001086 to DC001091 with no column skipped. DC001091 is
            ' one-character text.
            DC001091 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)
            colonna += 1

            DC001092 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            ' DC001093 and DC001094 keep 5 characters each.
            DC001093 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 5)
            colonna += 1
            DC001094 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 5)
            colonna += 1

            DC001095 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1

            ' DC001096 is the last DC field; the next column starts the DF block.
            DC001096 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1

            ' DF001801 to DF001813 are 13 consecutive numeric columns.
            DF001801 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001802 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001803 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001804 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001805 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001806 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001807 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001808 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001809 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001810 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001811 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001812 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001813 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DF001814 and DF001815 keep 10 characters each, between the numeric run and DF001816.
            DF001814 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 10)
            colonna += 1
            DF001815 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 10)
            colonna += 1
            DF001816 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001817 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DF001818 is a flag, followed by the 16-character DF001819 and then the first A/B
            ' pair.
            DF001818 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DF001819 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1

            ' Each A/B pair takes two adjacent columns, A first; swapping the two reads would swap
            ' their values.
            DF001A20 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001B20 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001A21 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001B21 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001A22 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001B22 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001823 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001824 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001825 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)
            colonna += 1
            DF001826 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001827 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001828 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001829 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4)
            colonna += 1
            DF001830 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DF001831 to DF001834 follow a shape repeated in the DF block: one-character text, a
            ' number, 4-character text and 16-character text. The same four-column shape appears
            ' at 850–853, 870–873 and 877–880, and at 885–887 without the closing 16-character
            ' field.
            DF001831 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)
            colonna += 1
            DF001832 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001833 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4)
            colonna += 1
            DF001834 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1


            ' Three more A/B pairs, 35 to 37, each with A and then B in adjacent columns, all
            ' numeric.
            DF001A35 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001B35 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001A36 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001B36 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001A37 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001B37 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001838 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001839 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001840 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001841 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)
            colonna += 1
            DF001842 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001843 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001844 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001845 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4)
            colonna += 1
            DF001846 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001847 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001848 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001849 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001850 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)
            colonna += 1
            DF001851 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001852 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4)
            colonna += 1
            DF001853 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1
            ' DF001854 and DF001855 are flags in adjacent columns, between the 16-character
            ' DF001853 and DF001856.
            DF001854 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DF001855 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1
            DF001856 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1

            ' A/B pairs 57 to 59 follow, six numeric columns with A before B in each pair.
            DF001A57 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001B57 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001A58 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001B58 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001A59 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001B59 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1

            ' DF001860 to DF001862 are plain numbers. DF001863 then starts a one-character text,
            ' three numbers, 4-character text shape, like DF001825 to DF001829 and DF001841 to
            ' DF001845.
            DF001860 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001861 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001862 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001863 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)
            colonna += 1
            DF001864 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001865 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001866 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001867 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4)
            colonna += 1
            DF001868 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001869 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001870 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)
            colonna += 1
            DF001871 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001872 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4)
            colonna += 1
            DF001873 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1


            DF001874 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DF001A75 and DF001B75 sit between two plain numbers, DF001874 and DF001876.
            DF001A75 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001B75 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001876 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001877 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)
            colonna += 1
            DF001878 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001879 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4)
            colonna += 1
            DF001880 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1


            DF001881 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001882 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001A83 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001B83 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001884 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001885 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)
            colonna += 1
            DF001886 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001887 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 4)
            colonna += 1
            DF001888 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DF001889 is a flag that closes this run; the next columns are the numbers DF001890
            ' to DF001894.
            DF001889 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1


            DF001890 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001891 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001892 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001893 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001894 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DF001895 is a flag read after the five numbers before it.
            DF001895 = DaXABoolean(Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1))
            colonna += 1


            ' Unlike the other A/B pairs, these two pairs mix kinds of value. DF001A96 and
            ' DF001A97 are converted with CNumero, while DF001B96 and DF001B97 are kept as
            ' one-character text.
            DF001A96 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001B96 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)
            colonna += 1
            DF001A97 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001B97 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 1)
            colonna += 1
            ' DF001898 to DF001911 are 14 consecutive numeric columns.
            DF001898 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001899 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001900 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001901 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001902 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001903 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001904 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001905 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001906 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001907 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001908 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001909 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001910 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001911 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DF001912, DF001915 and DF001916 are the 16-character text fields at the end of the
            ' DF block. DF001913, DF001914, DF001917 and DF001920 around them are numbers.
            DF001912 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1
            DF001913 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001914 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            DF001915 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1
            DF001916 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 16)
            colonna += 1
            DF001917 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1
            ' DF001917 is followed directly by DF001920, the last DF read before the 54 DN
            ' columns.
            DF001920 = CNumero(objCsv.GetCell(iRiga, colonna))
            colonna += 1


            ' DN001001–DN001054 take 54 consecutive columns, two characters each, with no case
            ' change.
            DN001001 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001002 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001003 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001004 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001005 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001006 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001007 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001008 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001009 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001010 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001011 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001012 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001013 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001014 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001015 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001016 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001017 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001018 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001019 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001020 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001021 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001022 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001023 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001024 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001025 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001026 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001027 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001028 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001029 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001030 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001031 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001032 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001033 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001034 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001035 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001036 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001037 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001038 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001039 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001040 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001041 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001042 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001043 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001044 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001045 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001046 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001047 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001048 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001049 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001050 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001051 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001052 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            DN001053 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1
            ' DN001054 closes the DN run, and colonna has now been moved to the column read for
            ' ANNOTAZIONI.
            DN001054 = Left(TogliSpazi(objCsv.GetCell(iRiga, colonna)), 2)
            colonna += 1

            ' This is the last sequential field, so colonna is not advanced after it. Unlike the
            ' other text cells, it is not passed through TogliSpazi. Up to 1400 characters are
            ' kept in the file's own case.
            ANNOTAZIONI = Left(objCsv.GetCell(iRiga, colonna), 1400)


            ' The initializer runs on every pass because the declaration is inside the loop, so
            ' each row starts unflagged. Without "= False", a VB local declared in a loop body
            ' keeps its value between iterations, and one flagged row would carry the flag into
            ' every later row.
            Dim Anomalia As Boolean = False


            ' Dato(1) was already passed through TogliSpazi and UCase when it was read. Trim here
            ' catches a value that is still only spaces. A blank Dato(1) is flagged here and is
            ' also handed to CheckCodFiscale just below.
            If Trim(Dato(1)) = "" Then
                Anomalia = True
            End If

            ' Each check can only move the flag from False to True and never back, so the order of
            ' these tests does not change the result. A value failing any one of them flags the
            ' row.
            If CheckCodFiscale(Dato(1)) = False Then
                ' The result is compared with False, so any other result leaves the flag as it
                ' was.
                Anomalia = True
            End If

            ' Dato(2) must be non-blank on every row, whatever IsNumeric says about Dato(1).
            If Trim(Dato(2)) = "" Then
                Anomalia = True
            End If


            ' The checks on Dato(3)–Dato(7) run only when IsNumeric rejects Dato(1). A value
            ' IsNumeric accepts skips them entirely.
            If IsNumeric(Dato(1)) = False Then

                ' Dato(3) to Dato(7) are tested in order here. Each must be non-blank, and Dato(5)
                ' must also pass the date tests.
                If Trim(Dato(3)) = "" Then
                    Anomalia = True
                End If

                ' Dato(4) holds at most one character, so this test passes for any single
                ' non-space character.
                If Trim(Dato(4)) = "" Then
                    Anomalia = True
                End If


                ' A blank Dato(5) is flagged here and also fails IsDate below. The second hit has
                ' no further effect, since the flag only ever moves to True.
                If Trim(Dato(5)) = "" Then
                    Anomalia = True
                End If

                ' Dato(5) must both parse with IsDate under the current culture and be exactly 10
                ' characters long. It was already cut to 10 characters when read. So "01/02/2023
                ' 10:30" arrives as "01/02/2023" and passes, while "1/2/2023" parses but has 8
                ' characters and is flagged.
                If Not IsDate(Dato(5)) Then
                    Anomalia = True
                Else
                    If Len(Dato(5)) <> 10 Then
                        Anomalia = True
                    End If
                End If

                If Trim(Dato(6)) = "" Then
                    Anomalia = True
                End If

                If Trim(Dato(7)) = "" Then
                    Anomalia = True
                End If

            End If

            Dim I As Integer


            ' Rows whose Dato(28) is "2" skip everything in this block: the location checks,
            ' storing the flag in Dato(24), the range clamps and the zero fill. For those rows the
            ' identity checks above still run, but their result is not written to Dato(24) here.
            If Dato(28) <> "2" Then
                ' A blank Dato(11) also blanks Dato(12) and Dato(13), whatever the file held for
                ' them. The row is then flagged when DB001001 is non-zero, or when Dato(8), after
                ' trimming, is anything other than "Z".
                If Trim(Dato(11)) = "" Then   'Comune Unità Lavorativa
                    Dato(12) = ""
                    Dato(13) = ""

                    ' DB001001 is compared as a number, so a value of 0 leaves the row unflagged
                    ' at this test.
                    If DB001001 <> 0 Then
                        Anomalia = True
                    End If

                    ' Trim removes outer spaces before the comparison. Examples: Z passes, while
                    ' ZZ, Y and a blank Dato(8) are flagged.
                    If Trim(Dato(8)) <> "Z" Then
                        Anomalia = True
                    End If

                End If
                ' This follows the same pattern as Dato(11): Dato(15) and Dato(16) are cleared,
                ' and a non-zero DB001001 flags the row. There is no Dato(8) test here.
                If Trim(Dato(14)) = "" Then    'Comune Sede Legale
                    Dato(15) = ""
                    Dato(16) = ""

                    If DB001001 <> 0 Then
                        Anomalia = True
                    End If
                End If

                ' Stored only after every identity and location check for the row has had its
                ' chance to set the flag.
                Dato(24) = Anomalia

                ' A value outside 0–12 is replaced by 0 instead of being rejected, and the row is
                ' not flagged for it. For example, 13 and -1 both become 0, while 0 and 12 stay as
                ' they are. All nine DB60x005 fields, 601 to 609, share this range.
                If DB601005 < 0 Or DB601005 > 12 Then
                    DB601005 = 0
                End If

                If DB602005 < 0 Or DB602005 > 12 Then
                    DB602005 = 0
                End If

                If DB603005 < 0 Or DB603005 > 12 Then
                    DB603005 = 0
                End If

                If DB604005 < 0 Or DB604005 > 12 Then
                    DB604005 = 0
                End If

                If DB605005 < 0 Or DB605005 > 12 Then
                    DB605005 = 0
                End If

                If DB606005 < 0 Or DB606005 > 12 Then
                    DB606005 = 0
                End If

                If DB607005 < 0 Or DB607005 > 12 Then
                    DB607005 = 0
                End If

                If DB608005 < 0 Or DB608005 > 12 Then
                    DB608005 = 0
                End If

                If DB609005 < 0 Or DB609005 > 12 Then
                    DB609005 = 0
                End If

                ' The 010 fields get the same treatment with a 0–10 range, so 11 becomes 0 and 10
                ' stays. Only groups 602–609 have one; the 601 group reads no 010 column.
                If DB602010 < 0 Or DB602010 > 10 Then
                    DB602010 = 0
                End If

                If DB603010 < 0 Or DB603010 > 10 Then
                    DB603010 = 0
                End If

                If DB604010 < 0 Or DB604010 > 10 Then
                    DB604010 = 0
                End If

                If DB605010 < 0 Or DB605010 > 10 Then
                    DB605010 = 0
                End If

                If DB606010 < 0 Or DB606010 > 10 Then
                    DB606010 = 0
                End If

                If DB607010 < 0 Or DB607010 > 10 Then
                    DB607010 = 0
                End If

                If DB608010 < 0 Or DB608010 > 10 Then
                    DB608010 = 0
                End If

                If DB609010 < 0 Or DB609010 > 10 Then
                    DB609010 = 0
                End If


                ' A blank or all-space value is replaced by four spaces followed by twelve zeros,
                ' 16 characters in all; the loop appends one "0" on each of its 12 passes. The
                ' same fill is applied to DC001038, DC001040, DC001044 and DC001050 below.
                If Trim(DC001008) = "" Then
                    DC001008 = "    "
                    For I = 1 To 12
                        DC001008 = DC001008 & "0"
                    Next
                End If

                ' Each fill block tests and resets only its own field, so the order of the five
                ' blocks does not change the result.
                If Trim(DC001038) = "" Then
                    DC001038 = "    "
                    For I = 1 To 12
                        DC001038 = DC001038 & "0"
                    Next
                End If

                If Trim(DC001040) = "" Then
                    DC001040 = "    "
                    For I = 1 To 12
                        DC001040 = DC001040 & "0"
                    Next
                End If

                If Trim(DC001044) = "" Then
                    DC001044 = "    "
                    For I = 1 To 12
                        DC001044 = DC001044 & "0"
                    Next
                End If

                If Trim(DC001050) = "" Then
                    DC001050 = "    "
                    For I = 1 To 12
                        DC001050 = DC001050 & "0"
                    Next
                End If

            End If

            ' Every field for the row, including the clean-up above, must be set before this call.
            ' It runs for every file row, flagged or not, so a flagged row is still added.
            frmModello.AggiungiRiga(False, NModuloQH, NModuloQG, NModuloQL, True, 0)


            ' Application.DoEvents lets the bar repaint during a long file while the form stays
            ' disabled.
            ProgressBarControl1.EditValue = ProgressBarControl1.EditValue + 1
            ' DoEvents runs once per row, after the row has been added. Queued paint and other
            ' messages are therefore handled between rows, never in the middle of a row's reads.
            Application.DoEvents()
        Next

        ' Called once after all rows, not once per row.
        frmModello.AccendiLBLAnomalie()

        ' EditValue goes back to 0 here, while Maximum keeps the last row count until the next
        ' import sets it again.
        ProgressBarControl1.EditValue = 0
        ' The form is re-enabled and the wait cursor cleared before the completion message box
        ' opens.
        Me.Enabled = True
        UseWaitCursor = False
        ' Shown after every run that gets past the column check, including one with no data rows.
        ' It reports no count of rows and no count of flagged rows.
        MsgBox("Import terminato.", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, Text)
        ' Keeps the success path from falling through into the error handler below.
        Exit Sub

' Err.Number and Err.Description describe the error that brought control here. They are passed
' together with a label built from the form's Text and ImportaG.
errori:
        ' Any runtime error in the method lands here. If GestioneERRORE returns anything other
        ' than "N", execution resumes at the statement after the one that failed. A failed cell
        ' read then leaves that one field unassigned for the row, and the import carries on. An
        ' answer of "N" reaches End, which stops the whole application, not just this import.
        If GestioneERRORE(Err.Number, Err.Description, Text & " ImportaG", False) <> "N" Then
            ' Each colonna += 1 is a statement of its own. A failed GetCell therefore does not
            ' stop colonna from advancing, and the later fields of the same row stay on their own
            ' columns.
            Resume Next
        End If
        End

    End Sub

End Class

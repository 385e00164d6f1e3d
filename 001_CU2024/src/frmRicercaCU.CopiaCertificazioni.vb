Imports DevExpress.Utils
Imports DevExpress.Data
Imports DevExpress.XtraGrid

Imports ADODB

Partial Public Class frmRicercaCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Copies every ticked certificate from the search grid into frmModello as a new record,
    ''' with its D row and all its H, L, G1, G2, G3 and G4 rows. The archive is only read here,
    ''' through read-only recordsets. The new rows go into frmModello's data and are not written
    ''' to basModulo.Base by this sub. Nothing checks for an earlier copy, so confirming the
    ''' same selection twice adds two more records. The form closes itself only when every
    ''' certificate was handled without the error path stopping it.
    ''' </summary>
    Private Sub cmdOk_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles cmdOk.ItemClick
        ' Every runtime error in this sub jumps to Errore. This includes errors raised inside
        ' frmModello.ProgressivoLibero, NewRow or the CreaRecord calls when those methods do not
        ' handle them, because an unhandled error travels up to its caller. Reading a field the
        ' archive table lacks, or writing a column name that frmModello's D table lacks, also ends
        ' up there.
        On Error GoTo Errore

        ' n_mod holds the archived PROGRESSIVO of the ticked row and is used only in the WHERE
        ' clauses. The number the copy is filed under is n_modulo, declared inside the D branch.
        ' The starting 0 is never queried, because both branches below assign n_mod before the
        ' first Open.
        Dim n_mod As Long = 0
        ' n_id holds the archived ID of the ticked row. It is assigned on every ticked row before
        ' any query, so each WHERE clause always uses the ID of the row being processed, never one
        ' left over.
        Dim n_id As Long = 0
        ' The seven recordset variables live for the whole sub, and each Open uses a New instance.
        ' After a certificate is done they still point at its closed recordsets. They start as
        ' Nothing, and the error path relies on that: ChiudiRecordset skips Nothing, so a section
        ' recordset never created in this run is left alone, for instance when no D row was found.
        Dim r, rh, rl, rg1, RG2, RG3, RG4 As ADODB.Recordset

        ' The wait cursor and the disabled form keep the user from confirming again while the
        ' copy runs. Both are undone on the normal exit and on the error path.
        Cursor.Current = Cursors.WaitCursor
        ' While the form is disabled its controls take no user input. The ticks therefore cannot
        ' be changed through the form while the loop below reads CHEK from DataSetModelli.
        Me.Enabled = False

        ' With no rows in the grid nothing is copied and the form simply closes.
        If DataSetModelli.Tables("Modelli").Rows.Count > 0 Then
            ' The upper bound is taken once, when the loop starts, and rows are visited by their
            ' index in the Modelli table. The order is the table's own, not any sort shown on
            ' screen, and a ticked row is copied even if a grid filter hides it. Example: with
            ' three rows where rows 0 and 2 are ticked, row 0 is copied first, then row 2, and row
            ' 1 is passed over.
            For i As Integer = 0 To DataSetModelli.Tables("Modelli").Rows.Count - 1
                ' The If below converts the CHEK cell to Boolean. True copies the row, and False
                ' or 0 skips it. A null CHEK cannot be converted, so it raises an error and goes
                ' to Errore like any other failure in this sub.
                Dim dr As DataRow = DataSetModelli.Tables("Modelli").Rows(i)

                ' Only ticked rows are copied. Every ticked row gets its own new progressive,
                ' even when two rows share the same ID and PROGRESSIVO.
                If dr("CHEK") Then
                    ' A null ID or PROGRESSIVO is read as 0 rather than skipping the row. Both
                    ' variables are set on every pass, so no value carries over from the
                    ' previous ticked row.
                    If Not IsDBNull(dr("ID")) Then
                        ' The cell is converted to Long implicitly. A number, or numeric text such
                        ' as "7", gives 7. Text that is not a number raises an error and goes to
                        ' Errore.
                        n_id = dr("ID")
                    Else
                        ' The 0 fallback is applied to each key on its own. A row with ID 7 and a
                        ' null PROGRESSIVO is queried as ID=7 AND PROGRESSIVO=0; it is not
                        ' skipped.
                        n_id = 0
                    End If
                    ' PROGRESSIVO is tested separately from ID, so a null in one key does not
                    ' change how the other is read.
                    If Not IsDBNull(dr("PROGRESSIVO")) Then
                        ' The same implicit conversion to Long is used as for ID. This is the
                        ' archived number that every section query below uses, never the number
                        ' the copy is filed under.
                        n_mod = dr("PROGRESSIVO")
                    Else
                        n_mod = 0
                    End If
                    '-----QUADRO D----
                    r = New ADODB.Recordset
                    ' The source is read by the archived key (ID, PROGRESSIVO), while the copy
                    ' is filed under n_modulo. The two must not be confused. For the example
                    ' above the text is "SELECT * FROM D WHERE ID=7 AND PROGRESSIVO=3". A null
                    ' key in the grid has been turned into 0, and ID=0 or PROGRESSIVO=0 is
                    ' then queried as a literal value. Both values are Long, so they enter the
                    ' SQL as plain integers.
                    r.Open("SELECT * FROM D WHERE ID=" & n_id & " AND PROGRESSIVO=" & n_mod & "", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                    ' Only the first matching D row is copied. There is no loop over r, so a
                    ' second D row with the same ID and PROGRESSIVO would be ignored.
                    If r.EOF = False Then
                        ' One free progressive is taken per copied certificate, and every
                        ' section below is filed under it. For example, a ticked row with ID 7
                        ' and PROGRESSIVO 3, where ProgressivoLibero gives 12, becomes a D row
                        ' with PROGRESSIVO 12. Its H rows with MODULO 1 and 2 become
                        ' CreaRecordH(12, 1) and CreaRecordH(12, 2). The source keeps
                        ' PROGRESSIVO 3 untouched.
                        Dim n_modulo As Long = frmModello.ProgressivoLibero
                        ' The row joins the D table before it is filled, so it sits there with
                        ' default values until EndEdit. ProgressivoLibero has already been
                        ' read by this point.
                        Dim row As DataRow = frmModello.dsD.Tables("D").NewRow
                        ' Add checks the D table's constraints against the row as NewRow built it,
                        ' holding only default values, before any field below is set. If a column
                        ' there refuses nulls and has no default, the error is raised on this
                        ' line, not at EndEdit.
                        frmModello.dsD.Tables("D").Rows.Add(row)
                        ' From BeginEdit to EndEdit the assignments are kept as the row's proposed
                        ' values. Row-change events and validation wait until EndEdit, so the
                        ' whole D record is checked once rather than field by field.
                        row.BeginEdit()
                        ' ID is not set here. The new row is identified only by this
                        ' progressive, and all section calls below use the same number.
                        row("PROGRESSIVO") = n_modulo
                        ' r!CF is shorthand for the Value of field CF in the current archived D
                        ' row. Fields are copied one for one by name, so each name must exist both
                        ' in the archive table and in frmModello's D table. A null in the archive
                        ' arrives as DBNull and is written as DBNull, which the target column must
                        ' accept.
                        row("CF") = r!CF
                        row("COGNOME") = r!COGNOME
                        row("NOME") = r!NOME
                        row("SESSO") = r!SESSO
                        row("DATANASCITA") = r!DATANASCITA
                        row("COMUNENASCITA") = r!COMUNENASCITA
                        row("PRNASCITA") = r!PRNASCITA
                        row("CATECORIEPARTICOLARI") = r!CATECORIEPARTICOLARI
                        row("EVENTIECCEZ") = r!EVENTIECCEZ
                        row("CASIDIESCLUSIONE") = r!CASIDIESCLUSIONE
                        row("STATOESTERO") = r!STATOESTERO
                        ' The 2023 and 2024 place fields are copied as two separate sets. Neither
                        ' is derived from the other, and neither is checked against the birth
                        ' fields above.
                        row("COMUNE2023") = r!COMUNE2023
                        row("PR2023") = r!PR2023
                        row("CODICECOMUNE2023") = r!CODICECOMUNE2023
                        row("FUSIONECOMUNI2023") = r!FUSIONECOMUNI2023
                        row("COMUNE2024") = r!COMUNE2024
                        row("PR2024") = r!PR2024
                        row("CODICECOMUNE2024") = r!CODICECOMUNE2024
                        row("FUSIONECOMUNI2024") = r!FUSIONECOMUNI2024
                        ' RCF and ECF are copied exactly as stored. This sub neither checks nor
                        ' reformats them.
                        row("RCF") = r!RCF
                        row("ECF") = r!ECF
                        row("ELOCALITA") = r!ELOCALITA
                        row("EINDIRIZZO") = r!EINDIRIZZO
                        row("ECODICESTATO") = r!ECODICESTATO
                        row("ENORESSHUMAKER") = r!ENORESSHUMAKER
                        ' The three QUADRO flags come from the archived D row. They are not set
                        ' from whether the H, L or G loops below find any rows, so the copy keeps
                        ' the archived flags even when the section tables disagree with them.
                        row("QUADROG") = r!QUADROG
                        row("QUADROH") = r!QUADROH
                        row("QUADROL") = r!QUADROL
                        ' This flag and TIPOINVIO = "1" below are what mark the copy as an
                        ' anomalous entry sent as a replacement. They are the only D fields
                        ' set to fixed values rather than taken from the archive. TIPOINVIO is
                        ' written as the text "1", not as a number.
                        row("DatoAnomalo") = True
                        ' ORDINEINTERNO is copied unchanged. Every copy of the same certificate
                        ' therefore carries the same archived value.
                        row("ORDINEINTERNO") = r!ORDINEINTERNO
                        ' The three module counts are taken from the archived D row as they are.
                        ' This sub does not recompute them from the number of section rows it
                        ' creates below.
                        row("NMODULIG") = r!NMODULIG
                        row("NMODULIH") = r!NMODULIH
                        row("NMODULIL") = r!NMODULIL
                        row("TIPOINVIO") = "1"
                        ' Both protocol numbers are carried over from the archived certificate
                        ' unchanged, so the copy still refers to the original submission.
                        row("PROTOCOLLO_SOST_ANN") = r!PROTOCOLLO_SOST_ANN
                        row("PROTOCOLLO") = r!PROTOCOLLO
                        ' EndEdit commits the D row before any section is created. The
                        ' sections refer to n_modulo, so this order keeps the D row in place
                        ' first.
                        row.EndEdit()
                        '-------QUADRO H-----------
                        rh = New ADODB.Recordset
                        ' The sections are read with the archived key, not n_modulo, because
                        ' the new progressive exists only in frmModello.
                        rh.Open("SELECT * FROM H WHERE ID=" & n_id & " AND PROGRESSIVO=" & n_mod & "", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                        ' Each H row in the archive gives one CreaRecordH call with its own
                        ' MODULO, so a certificate with several H modules keeps the same count
                        ' and numbering. No H rows means no call.
                        Do While rh.EOF = False
                            ' CF is set again for every section row, even though all rows of
                            ' one certificate share the same key.
                            Dato(1) = rh!CF
                            ' Each line reads one column of the current H row by name. SELECT *
                            ' returns every column of H, but only the columns written here are
                            ' carried. The list is not built from the recordset's Fields
                            ' collection.
                            AU001001 = rh!AU001001
                            AU001002 = rh!AU001002
                            AU001003 = rh!AU001003
                            AU001004 = rh!AU001004
                            AU001005 = rh!AU001005
                            AU001006 = rh!AU001006
                            AU001007 = rh!AU001007
                            AU001008 = rh!AU001008
                            AU001009 = rh!AU001009
                            AU001010 = rh!AU001010
                            AU001011 = rh!AU001011
                            AU001012 = rh!AU001012
                            AU001013 = rh!AU001013
                            AU001014 = rh!AU001014
                            AU001015 = rh!AU001015
                            AU001016 = rh!AU001016
                            AU001017 = rh!AU001017
                            AU001018 = rh!AU001018
                            AU001019 = rh!AU001019
                            AU001020 = rh!AU001020
                            AU001021 = rh!AU001021
                            AU001022 = rh!AU001022
                            ' The AU names jump from AU001022 to AU001029 here, and more jumps
                            ' follow. A name missing from this list is not read, whatever columns
                            ' H contains.
                            AU001029 = rh!AU001029
                            AU001030 = rh!AU001030
                            AU001032 = rh!AU001032
                            AU001033 = rh!AU001033
                            AU001034 = rh!AU001034
                            AU001035 = rh!AU001035
                            AU001036 = rh!AU001036
                            AU001037 = rh!AU001037
                            AU001038 = rh!AU001038
                            AU001039 = rh!AU001039
                            AU001041 = rh!AU001041
                            AU001042 = rh!AU001042
                            AU001052 = rh!AU001052
                            AU001053 = rh!AU001053
                            AU001054 = rh!AU001054
                            AU001055 = rh!AU001055
                            AU001056 = rh!AU001056
                            AU001057 = rh!AU001057
                            AU001058 = rh!AU001058
                            AU001059 = rh!AU001059
                            AU001060 = rh!AU001060
                            AU001061 = rh!AU001061
                            AU001062 = rh!AU001062
                            AU001071 = rh!AU001071
                            AU001072 = rh!AU001072
                            AU001073 = rh!AU001073
                            AU001101 = rh!AU001101
                            AU001102 = rh!AU001102
                            AU001103 = rh!AU001103
                            AU001104 = rh!AU001104
                            AU001105 = rh!AU001105
                            AU001106 = rh!AU001106
                            AU001107 = rh!AU001107
                            AU001108 = rh!AU001108
                            AU001131 = rh!AU001131
                            AU001132 = rh!AU001132
                            AU001133 = rh!AU001133
                            AU001134 = rh!AU001134
                            AU001135 = rh!AU001135
                            AU001136 = rh!AU001136
                            AU001137 = rh!AU001137
                            ' This is the last AU field of the list. Nothing clears these values
                            ' between H rows, but every row assigns all of them, so no value from
                            ' one H row reaches the next CreaRecordH call.
                            AU001138 = rh!AU001138
                            ' CreaRecordH is given only the new progressive and this row's
                            ' MODULO, so the values of the row reach it only through the
                            ' fields assigned just above. Keep every assignment ahead of this
                            ' call. A field added to the H table needs its own assignment here
                            ' before the call, or it is not carried over.
                            frmModello.CreaRecordH(n_modulo, rh!MODULO)

                            ' MoveNext steps the keyset cursor to the next H row. After the last
                            ' row EOF becomes True and the loop stops. Without this call the loop
                            ' would repeat the same row forever.
                            rh.MoveNext()
                        Loop
                        ' Each section recordset is closed before the next one opens, so only
                        ' r and one section recordset are open at a time.
                        rh.Close()
                        '-------QUADRO L-----------
                        rl = New ADODB.Recordset
                        ' As for H, the L rows are found by the archived ID and PROGRESSIVO alone,
                        ' not by MODULO, so all L modules of the certificate come back in one
                        ' recordset. With a keyset cursor the set of rows is fixed when the
                        ' recordset opens.
                        rl.Open("SELECT * FROM L WHERE ID=" & n_id & " AND PROGRESSIVO=" & n_mod & "", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                        ' Same pattern as H: one CreaRecordL call per archived L row, each
                        ' with the row's MODULO.
                        Do While rl.EOF = False
                            ' Dato(1) is overwritten with the CF of each L row. After this loop it
                            ' holds the CF of the last L row read. If the certificate has no L
                            ' rows, it still holds the value left by the H loop, or by an earlier
                            ' certificate.
                            Dato(1) = rl!CF
                            ' The L fields come in five runs of 21: LB001001 to 021, 101 to 121,
                            ' 201 to 221, 301 to 321 and 401 to 421, which makes 105 assignments
                            ' in all. A column added to one run needs its own line here.
                            LB001001 = rl!LB001001
                            LB001002 = rl!LB001002
                            LB001003 = rl!LB001003
                            LB001004 = rl!LB001004
                            LB001005 = rl!LB001005
                            LB001006 = rl!LB001006
                            LB001007 = rl!LB001007
                            LB001008 = rl!LB001008
                            LB001009 = rl!LB001009
                            LB001010 = rl!LB001010
                            LB001011 = rl!LB001011
                            LB001012 = rl!LB001012
                            LB001013 = rl!LB001013
                            LB001014 = rl!LB001014
                            LB001015 = rl!LB001015
                            LB001016 = rl!LB001016
                            LB001017 = rl!LB001017
                            LB001018 = rl!LB001018
                            LB001019 = rl!LB001019
                            LB001020 = rl!LB001020
                            LB001021 = rl!LB001021
                            LB001101 = rl!LB001101
                            LB001102 = rl!LB001102
                            LB001103 = rl!LB001103
                            LB001104 = rl!LB001104
                            LB001105 = rl!LB001105
                            LB001106 = rl!LB001106
                            LB001107 = rl!LB001107
                            LB001108 = rl!LB001108
                            LB001109 = rl!LB001109
                            LB001110 = rl!LB001110
                            LB001111 = rl!LB001111
                            LB001112 = rl!LB001112
                            LB001113 = rl!LB001113
                            LB001114 = rl!LB001114
                            LB001115 = rl!LB001115
                            LB001116 = rl!LB001116
                            LB001117 = rl!LB001117
                            LB001118 = rl!LB001118
                            LB001119 = rl!LB001119
                            LB001120 = rl!LB001120
                            LB001121 = rl!LB001121
                            LB001201 = rl!LB001201
                            LB001202 = rl!LB001202
                            LB001203 = rl!LB001203
                            LB001204 = rl!LB001204
                            LB001205 = rl!LB001205
                            LB001206 = rl!LB001206
                            LB001207 = rl!LB001207
                            LB001208 = rl!LB001208
                            LB001209 = rl!LB001209
                            LB001210 = rl!LB001210
                            LB001211 = rl!LB001211
                            LB001212 = rl!LB001212
                            LB001213 = rl!LB001213
                            LB001214 = rl!LB001214
                            LB001215 = rl!LB001215
                            LB001216 = rl!LB001216
                            LB001217 = rl!LB001217
                            LB001218 = rl!LB001218
                            LB001219 = rl!LB001219
                            LB001220 = rl!LB001220
                            LB001221 = rl!LB001221
                            LB001301 = rl!LB001301
                            LB001302 = rl!LB001302
                            LB001303 = rl!LB001303
                            LB001304 = rl!LB001304
                            LB001305 = rl!LB001305
                            LB001306 = rl!LB001306
                            LB001307 = rl!LB001307
                            LB001308 = rl!LB001308
                            LB001309 = rl!LB001309
                            LB001310 = rl!LB001310
                            LB001311 = rl!LB001311
                            LB001312 = rl!LB001312
                            LB001313 = rl!LB001313
                            LB001314 = rl!LB001314
                            LB001315 = rl!LB001315
                            LB001316 = rl!LB001316
                            LB001317 = rl!LB001317
                            LB001318 = rl!LB001318
                            LB001319 = rl!LB001319
                            LB001320 = rl!LB001320
                            LB001321 = rl!LB001321
                            LB001401 = rl!LB001401
                            LB001402 = rl!LB001402
                            LB001403 = rl!LB001403
                            LB001404 = rl!LB001404
                            LB001405 = rl!LB001405
                            LB001406 = rl!LB001406
                            LB001407 = rl!LB001407
                            LB001408 = rl!LB001408
                            LB001409 = rl!LB001409
                            LB001410 = rl!LB001410
                            LB001411 = rl!LB001411
                            LB001412 = rl!LB001412
                            LB001413 = rl!LB001413
                            LB001414 = rl!LB001414
                            LB001415 = rl!LB001415
                            LB001416 = rl!LB001416
                            LB001417 = rl!LB001417
                            LB001418 = rl!LB001418
                            LB001419 = rl!LB001419
                            LB001420 = rl!LB001420
                            LB001421 = rl!LB001421
                            ' The L values above are the only way this row's contents reach
                            ' CreaRecordL, so they must be set before this call.
                            frmModello.CreaRecordL(n_modulo, rl!MODULO)
                            ' Advances to the next L row. Once past the last row EOF is True and
                            ' the loop ends, so an L table with no match for this key gives no
                            ' CreaRecordL call at all.
                            rl.MoveNext()
                        Loop
                        ' After Close, rl still points at this closed recordset. If a later error
                        ' reaches the handler, ChiudiRecordset recognises the recordset as closed
                        ' by its State and does not close it again.
                        rl.Close()
                        '----------QUADRO G1---
                        rg1 = New ADODB.Recordset
                        ' G1 is read the same way as H and L: by archived ID and PROGRESSIVO, with
                        ' a read-only keyset cursor on basModulo.Base.
                        rg1.Open("SELECT * FROM G1 WHERE ID=" & n_id & " AND PROGRESSIVO=" & n_mod & "", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                        ' One CreaRecordG1 call per archived G1 row. Every field listed must
                        ' be present in G1, or reading it raises an error and goes to Errore.
                        Do While rg1.EOF = False
                            ' Dato(1) now takes the CF of each G1 row in turn, replacing the value
                            ' the L loop left.
                            Dato(1) = rg1!CF
                            ' The G1 list runs from DB001001 to DB001469, with many gaps. G2
                            ' carries on at DB001470, so the DB001 names are split between the two
                            ' tables at that point. Each field must be read in the loop of the
                            ' table that holds it as a column.
                            DB001001 = rg1!DB001001
                            DB001002 = rg1!DB001002
                            DB001003 = rg1!DB001003
                            DB001004 = rg1!DB001004
                            DB001005 = rg1!DB001005
                            DB001006 = rg1!DB001006
                            DB001007 = rg1!DB001007
                            DB001008 = rg1!DB001008
                            DB001009 = rg1!DB001009
                            DB001010 = rg1!DB001010
                            DB001011 = rg1!DB001011
                            DB001012 = rg1!DB001012
                            DB001021 = rg1!DB001021
                            DB001022 = rg1!DB001022
                            DB001023 = rg1!DB001023
                            DB001024 = rg1!DB001024
                            DB001025 = rg1!DB001025
                            DB001026 = rg1!DB001026
                            DB001027 = rg1!DB001027
                            DB001028 = rg1!DB001028
                            DB001029 = rg1!DB001029
                            DB001030 = rg1!DB001030
                            DB001031 = rg1!DB001031
                            DB001032 = rg1!DB001032
                            DB001033 = rg1!DB001033
                            DB001034 = rg1!DB001034
                            DB001035 = rg1!DB001035
                            DB001036 = rg1!DB001036
                            DB001051 = rg1!DB001051
                            DB001052 = rg1!DB001052
                            DB001054 = rg1!DB001054
                            DB001055 = rg1!DB001055
                            DB001061 = rg1!DB001061
                            DB001062 = rg1!DB001062
                            DB001063 = rg1!DB001063
                            DB001064 = rg1!DB001064
                            DB001071 = rg1!DB001071
                            DB001072 = rg1!DB001072
                            DB001073 = rg1!DB001073
                            DB001074 = rg1!DB001074
                            DB001075 = rg1!DB001075
                            DB001081 = rg1!DB001081
                            DB001082 = rg1!DB001082
                            DB001083 = rg1!DB001083
                            DB001084 = rg1!DB001084
                            DB001085 = rg1!DB001085
                            DB001091 = rg1!DB001091
                            DB001092 = rg1!DB001092
                            DB001093 = rg1!DB001093
                            DB001094 = rg1!DB001094
                            DB001101 = rg1!DB001101
                            DB001102 = rg1!DB001102
                            DB001111 = rg1!DB001111
                            DB001112 = rg1!DB001112
                            DB001121 = rg1!DB001121
                            DB001122 = rg1!DB001122
                            DB001123 = rg1!DB001123
                            DB001124 = rg1!DB001124
                            DB001125 = rg1!DB001125
                            DB001126 = rg1!DB001126
                            DB001127 = rg1!DB001127
                            DB001128 = rg1!DB001128
                            DB001131 = rg1!DB001131
                            DB001132 = rg1!DB001132
                            DB001133 = rg1!DB001133
                            DB001141 = rg1!DB001141
                            DB001142 = rg1!DB001142
                            DB001143 = rg1!DB001143
                            DB001151 = rg1!DB001151
                            DB001152 = rg1!DB001152
                            DB001153 = rg1!DB001153
                            DB001161 = rg1!DB001161
                            DB001162 = rg1!DB001162
                            DB001163 = rg1!DB001163
                            DB001164 = rg1!DB001164
                            DB001165 = rg1!DB001165
                            DB001166 = rg1!DB001166
                            DB001261 = rg1!DB001261
                            DB001262 = rg1!DB001262
                            DB001263 = rg1!DB001263
                            DB001264 = rg1!DB001264
                            DB001271 = rg1!DB001271
                            DB001272 = rg1!DB001272
                            DB001273 = rg1!DB001273
                            DB001274 = rg1!DB001274
                            DB001275 = rg1!DB001275
                            DB001281 = rg1!DB001281
                            DB001282 = rg1!DB001282
                            DB001283 = rg1!DB001283
                            DB001284 = rg1!DB001284
                            DB001285 = rg1!DB001285
                            DB001291 = rg1!DB001291
                            DB001292 = rg1!DB001292
                            DB001293 = rg1!DB001293
                            DB001294 = rg1!DB001294
                            DB001301 = rg1!DB001301
                            DB001302 = rg1!DB001302
                            DB001311 = rg1!DB001311
                            DB001312 = rg1!DB001312
                            DB001321 = rg1!DB001321
                            DB001322 = rg1!DB001322
                            DB001323 = rg1!DB001323
                            DB001324 = rg1!DB001324
                            DB001325 = rg1!DB001325
                            DB001326 = rg1!DB001326
                            DB001327 = rg1!DB001327
                            DB001328 = rg1!DB001328
                            DB001331 = rg1!DB001331
                            DB001332 = rg1!DB001332
                            DB001333 = rg1!DB001333
                            DB001341 = rg1!DB001341
                            DB001342 = rg1!DB001342
                            DB001343 = rg1!DB001343
                            DB001344 = rg1!DB001344
                            DB001345 = rg1!DB001345
                            DB001346 = rg1!DB001346
                            DB001347 = rg1!DB001347
                            DB001348 = rg1!DB001348
                            DB001349 = rg1!DB001349
                            DB001350 = rg1!DB001350
                            DB001351 = rg1!DB001351
                            DB001352 = rg1!DB001352
                            DB001361 = rg1!DB001361
                            DB001362 = rg1!DB001362
                            DB001367 = rg1!DB001367
                            DB001369 = rg1!DB001369
                            DB001370 = rg1!DB001370
                            DB001371 = rg1!DB001371
                            DB001372 = rg1!DB001372
                            DB001373 = rg1!DB001373
                            DB001374 = rg1!DB001374
                            DB001375 = rg1!DB001375
                            DB001376 = rg1!DB001376
                            DB001377 = rg1!DB001377
                            DB001378 = rg1!DB001378
                            DB001379 = rg1!DB001379
                            DB001380 = rg1!DB001380
                            DB001381 = rg1!DB001381
                            DB001382 = rg1!DB001382
                            DB001383 = rg1!DB001383
                            DB001384 = rg1!DB001384
                            DB001385 = rg1!DB001385
                            DB001390 = rg1!DB001390
                            DB001391 = rg1!DB001391
                            DB001392 = rg1!DB001392
                            DB001393 = rg1!DB001393
                            DB001394 = rg1!DB001394
                            DB001397 = rg1!DB001397
                            DB001398 = rg1!DB001398
                            DB001399 = rg1!DB001399
                            DB001400 = rg1!DB001400
                            ' The order of these assignments does not matter. Each one reads a
                            ' single field of the same current row.
                            DB001395 = rg1!DB001395
                            DB001403 = rg1!DB001403
                            DB001411 = rg1!DB001411
                            DB001412 = rg1!DB001412
                            DB001413 = rg1!DB001413
                            DB001415 = rg1!DB001415
                            DB001416 = rg1!DB001416
                            DB001417 = rg1!DB001417
                            DB001418 = rg1!DB001418
                            DB001419 = rg1!DB001419
                            DB001420 = rg1!DB001420
                            DB001421 = rg1!DB001421
                            DB001422 = rg1!DB001422
                            DB001423 = rg1!DB001423
                            DB001424 = rg1!DB001424
                            DB001425 = rg1!DB001425
                            DB001426 = rg1!DB001426
                            DB001427 = rg1!DB001427
                            DB001431 = rg1!DB001431
                            DB001432 = rg1!DB001432
                            DB001433 = rg1!DB001433
                            DB001434 = rg1!DB001434
                            DB001435 = rg1!DB001435
                            DB001436 = rg1!DB001436
                            DB001437 = rg1!DB001437
                            DB001438 = rg1!DB001438
                            DB001439 = rg1!DB001439
                            DB001440 = rg1!DB001440
                            DB001441 = rg1!DB001441
                            DB001442 = rg1!DB001442
                            DB001443 = rg1!DB001443
                            DB001444 = rg1!DB001444
                            DB001455 = rg1!DB001455
                            DB001456 = rg1!DB001456
                            DB001457 = rg1!DB001457
                            DB001458 = rg1!DB001458
                            DB001459 = rg1!DB001459
                            DB001461 = rg1!DB001461
                            DB001462 = rg1!DB001462
                            DB001463 = rg1!DB001463
                            DB001464 = rg1!DB001464
                            DB001465 = rg1!DB001465
                            DB001466 = rg1!DB001466
                            DB001467 = rg1!DB001467
                            DB001468 = rg1!DB001468
                            DB001469 = rg1!DB001469
                            ' Called after all G1 fields of the current row are set. Moving it
                            ' up would pass values left over from the previous row.
                            frmModello.CreaRecordG1(n_modulo, rg1!MODULO)

                            ' Advances to the next G1 row. Past the last row the loop ends.
                            rg1.MoveNext()
                        Loop
                        ' G1 is closed before G2 opens. After this, rg1 points at a closed
                        ' recordset, and the error path skips it.
                        rg1.Close()
                        '-------QUADRO G2-----------
                        RG2 = New ADODB.Recordset
                        ' G2 uses the same archived key and cursor settings as the earlier
                        ' sections, so every G2 module of the certificate is returned together.
                        RG2.Open("SELECT * FROM G2 WHERE ID=" & n_id & " AND PROGRESSIVO=" & n_mod & "", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                        ' G2 also fills some DC fields. The set of fields is tied to the G2
                        ' table, not to the name prefix.
                        Do While RG2.EOF = False
                            ' Dato(1) takes the CF of each G2 row, replacing the value left by G1.
                            Dato(1) = RG2!CF
                            DB001470 = RG2!DB001470
                            DB001471 = RG2!DB001471
                            DB001472 = RG2!DB001472
                            DB001473 = RG2!DB001473
                            DB001474 = RG2!DB001474
                            DB001475 = RG2!DB001475
                            DB001476 = RG2!DB001476
                            DB001477 = RG2!DB001477
                            DB001478 = RG2!DB001478
                            DB001479 = RG2!DB001479
                            DB001481 = RG2!DB001481
                            DB001482 = RG2!DB001482
                            DB001483 = RG2!DB001483
                            DB001484 = RG2!DB001484
                            DB001485 = RG2!DB001485
                            DB001486 = RG2!DB001486
                            DB001487 = RG2!DB001487
                            DB001488 = RG2!DB001488
                            ' DB001A89 and DB001B89 sit between DB001488 and DB001490, and there
                            ' is no DB001489 in the list. Names with a letter inside the number
                            ' are read exactly as written, and the same pattern appears in the DC
                            ' and DF lists.
                            DB001A89 = RG2!DB001A89
                            DB001B89 = RG2!DB001B89
                            DB001490 = RG2!DB001490
                            DB001491 = RG2!DB001491
                            DB001492 = RG2!DB001492
                            DB001493 = RG2!DB001493
                            DB001494 = RG2!DB001494
                            DB001495 = RG2!DB001495
                            DB001496 = RG2!DB001496
                            DB001497 = RG2!DB001497
                            DB001498 = RG2!DB001498
                            DB001499 = RG2!DB001499
                            DB001500 = RG2!DB001500
                            DB001501 = RG2!DB001501
                            DB001511 = RG2!DB001511
                            DB001512 = RG2!DB001512
                            DB001513 = RG2!DB001513
                            DB001514 = RG2!DB001514
                            DB001515 = RG2!DB001515
                            DB001516 = RG2!DB001516
                            DB001519 = RG2!DB001519
                            DB001520 = RG2!DB001520
                            DB001521 = RG2!DB001521
                            DB001522 = RG2!DB001522
                            DB001523 = RG2!DB001523
                            DB001524 = RG2!DB001524
                            DB001525 = RG2!DB001525
                            DB001526 = RG2!DB001526
                            DB001531 = RG2!DB001531
                            DB001532 = RG2!DB001532
                            DB001533 = RG2!DB001533
                            DB001534 = RG2!DB001534
                            DB001535 = RG2!DB001535
                            DB001536 = RG2!DB001536
                            DB001537 = RG2!DB001537
                            DB001538 = RG2!DB001538
                            DB001539 = RG2!DB001539
                            DB001540 = RG2!DB001540
                            DB001541 = RG2!DB001541
                            DB001542 = RG2!DB001542
                            DB001543 = RG2!DB001543
                            DB001544 = RG2!DB001544
                            DB001545 = RG2!DB001545
                            DB001546 = RG2!DB001546
                            DB001547 = RG2!DB001547
                            DB001548 = RG2!DB001548
                            DB001549 = RG2!DB001549
                            DB001550 = RG2!DB001550
                            DB001551 = RG2!DB001551
                            DB001552 = RG2!DB001552
                            DB001553 = RG2!DB001553
                            DB001554 = RG2!DB001554
                            DB001561 = RG2!DB001561
                            DB001562 = RG2!DB001562
                            DB001563 = RG2!DB001563
                            DB001564 = RG2!DB001564
                            DB001565 = RG2!DB001565
                            DB001566 = RG2!DB001566
                            DB001571 = RG2!DB001571
                            DB001572 = RG2!DB001572
                            DB001573 = RG2!DB001573
                            DB001574 = RG2!DB001574
                            DB001575 = RG2!DB001575
                            DB001576 = RG2!DB001576
                            DB001577 = RG2!DB001577
                            DB001578 = RG2!DB001578
                            DB001579 = RG2!DB001579
                            DB001580 = RG2!DB001580
                            DB001581 = RG2!DB001581
                            DB001582 = RG2!DB001582
                            DB001583 = RG2!DB001583
                            DB001591 = RG2!DB001591
                            DB001592 = RG2!DB001592
                            DB001593 = RG2!DB001593
                            DB001594 = RG2!DB001594
                            DB001595 = RG2!DB001595
                            DB001596 = RG2!DB001596
                            DB001597 = RG2!DB001597
                            DB001598 = RG2!DB001598
                            DB001599 = RG2!DB001599
                            DB001600 = RG2!DB001600
                            DB001601 = RG2!DB001601
                            DB001602 = RG2!DB001602
                            DB001603 = RG2!DB001603
                            DB001611 = RG2!DB001611
                            DB001612 = RG2!DB001612
                            DB001613 = RG2!DB001613
                            DB001614 = RG2!DB001614
                            DB001615 = RG2!DB001615
                            DB001616 = RG2!DB001616
                            DB001617 = RG2!DB001617
                            DB001618 = RG2!DB001618
                            DB001619 = RG2!DB001619
                            DB001620 = RG2!DB001620
                            DB001631 = RG2!DB001631
                            DB001632 = RG2!DB001632
                            DB001651 = RG2!DB001651
                            DB001652 = RG2!DB001652
                            DB001653 = RG2!DB001653
                            DB001654 = RG2!DB001654
                            DB001655 = RG2!DB001655
                            DB001656 = RG2!DB001656
                            DB001657 = RG2!DB001657
                            DB001658 = RG2!DB001658
                            DB001659 = RG2!DB001659
                            DB001660 = RG2!DB001660
                            DB001661 = RG2!DB001661
                            DB001662 = RG2!DB001662
                            DB001663 = RG2!DB001663
                            DB001681 = RG2!DB001681
                            DB001682 = RG2!DB001682
                            DB001683 = RG2!DB001683
                            ' The DB60x runs go from 601 to 609. DB601 has only 001, 004 and 005.
                            ' DB602 to DB609 each add A07, B07 and 008, which gives 3 + 8 × 6 = 51
                            ' fields read from G2. Their 010 fields are columns of G3 and are read
                            ' in that loop.
                            DB601001 = RG2!DB601001
                            DB601004 = RG2!DB601004
                            DB601005 = RG2!DB601005
                            DB602001 = RG2!DB602001
                            DB602004 = RG2!DB602004
                            DB602005 = RG2!DB602005
                            DB602A07 = RG2!DB602A07
                            DB602B07 = RG2!DB602B07
                            DB602008 = RG2!DB602008
                            DB603001 = RG2!DB603001
                            DB603004 = RG2!DB603004
                            DB603005 = RG2!DB603005
                            DB603A07 = RG2!DB603A07
                            DB603B07 = RG2!DB603B07
                            DB603008 = RG2!DB603008
                            DB604001 = RG2!DB604001
                            DB604004 = RG2!DB604004
                            DB604005 = RG2!DB604005
                            DB604A07 = RG2!DB604A07
                            DB604B07 = RG2!DB604B07
                            DB604008 = RG2!DB604008
                            DB605001 = RG2!DB605001
                            DB605004 = RG2!DB605004
                            DB605005 = RG2!DB605005
                            DB605A07 = RG2!DB605A07
                            DB605B07 = RG2!DB605B07
                            DB605008 = RG2!DB605008
                            DB606001 = RG2!DB606001
                            DB606004 = RG2!DB606004
                            DB606005 = RG2!DB606005
                            DB606A07 = RG2!DB606A07
                            DB606B07 = RG2!DB606B07
                            DB606008 = RG2!DB606008
                            DB607001 = RG2!DB607001
                            DB607004 = RG2!DB607004
                            DB607005 = RG2!DB607005
                            DB607A07 = RG2!DB607A07
                            DB607B07 = RG2!DB607B07
                            DB607008 = RG2!DB607008
                            DB608001 = RG2!DB608001
                            DB608004 = RG2!DB608004
                            DB608005 = RG2!DB608005
                            DB608A07 = RG2!DB608A07
                            DB608B07 = RG2!DB608B07
                            DB608008 = RG2!DB608008
                            DB609001 = RG2!DB609001
                            DB609004 = RG2!DB609004
                            DB609005 = RG2!DB609005
                            DB609A07 = RG2!DB609A07
                            DB609B07 = RG2!DB609B07
                            DB609008 = RG2!DB609008
                            DB001701 = RG2!DB001701
                            DB001702 = RG2!DB001702
                            DB001703 = RG2!DB001703
                            DB001704 = RG2!DB001704
                            DB001705 = RG2!DB001705
                            DB001706 = RG2!DB001706
                            DB001707 = RG2!DB001707
                            DB001708 = RG2!DB001708
                            DB001709 = RG2!DB001709
                            DB001710 = RG2!DB001710
                            DB001711 = RG2!DB001711
                            DB001712 = RG2!DB001712
                            DB001713 = RG2!DB001713
                            DB001741 = RG2!DB001741
                            DB001742 = RG2!DB001742
                            DB001743 = RG2!DB001743
                            DB001744 = RG2!DB001744
                            DB001745 = RG2!DB001745
                            DB001746 = RG2!DB001746
                            DB001761 = RG2!DB001761
                            DB001762 = RG2!DB001762
                            DB001763 = RG2!DB001763
                            DB001764 = RG2!DB001764
                            DB001765 = RG2!DB001765
                            DB001766 = RG2!DB001766
                            DB001771 = RG2!DB001771
                            DB001772 = RG2!DB001772
                            DB001773 = RG2!DB001773
                            DB001774 = RG2!DB001774
                            DB001775 = RG2!DB001775
                            DB001781 = RG2!DB001781
                            DB001782 = RG2!DB001782
                            DB001783 = RG2!DB001783
                            DB001784 = RG2!DB001784
                            DB001785 = RG2!DB001785
                            DB001786 = RG2!DB001786
                            ' The DC names are split across three tables. G2 holds DC001001 to
                            ' 023, with A13 and B13 in place of 013. G3 holds 024 to 052 and 074
                            ' to 096. G4 holds 053 to 073. A new DC column has to be added to the
                            ' loop of the table that stores it.
                            DC001001 = RG2!DC001001
                            DC001002 = RG2!DC001002
                            DC001003 = RG2!DC001003
                            DC001004 = RG2!DC001004
                            DC001005 = RG2!DC001005
                            DC001006 = RG2!DC001006
                            DC001007 = RG2!DC001007
                            DC001008 = RG2!DC001008
                            DC001009 = RG2!DC001009
                            DC001010 = RG2!DC001010
                            DC001011 = RG2!DC001011
                            DC001012 = RG2!DC001012
                            DC001A13 = RG2!DC001A13
                            DC001B13 = RG2!DC001B13
                            DC001014 = RG2!DC001014
                            DC001015 = RG2!DC001015
                            DC001016 = RG2!DC001016
                            DC001017 = RG2!DC001017
                            DC001018 = RG2!DC001018
                            DC001019 = RG2!DC001019
                            DC001020 = RG2!DC001020
                            DC001021 = RG2!DC001021
                            DC001022 = RG2!DC001022
                            DC001023 = RG2!DC001023
                            ' The G2 values above must all be set before this call, for the
                            ' same reason as CreaRecordH.
                            frmModello.CreaRecordG2(n_modulo, RG2!MODULO)

                            ' Advances to the next G2 row. When EOF is reached the loop ends, and
                            ' CreaRecordG2 has been called once for each G2 row.
                            RG2.MoveNext()
                        Loop
                        ' G2 is closed before G3 opens, so only the current section's recordset is
                        ' open alongside r.
                        RG2.Close()
                        '-------QUADRO G3-----------
                        RG3 = New ADODB.Recordset
                        ' G3 uses the same archived ID and PROGRESSIVO as the other sections, with
                        ' a read-only keyset cursor.
                        RG3.Open("SELECT * FROM G3 WHERE ID=" & n_id & " AND PROGRESSIVO=" & n_mod & "", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                        ' G3 mixes DC, DB, DF and DN fields and ANNOTAZIONI. Each one must
                        ' exist as a column in G3.
                        Do While RG3.EOF = False
                            ' Dato(1) takes the CF of each G3 row, replacing the value left by G2.
                            Dato(1) = RG3!CF
                            DC001024 = RG3!DC001024
                            DC001025 = RG3!DC001025
                            DC001026 = RG3!DC001026
                            DC001027 = RG3!DC001027
                            DC001028 = RG3!DC001028
                            DC001029 = RG3!DC001029
                            DC001030 = RG3!DC001030
                            DC001031 = RG3!DC001031
                            DC001032 = RG3!DC001032
                            DC001033 = RG3!DC001033
                            DC001034 = RG3!DC001034
                            DC001035 = RG3!DC001035
                            DC001036 = RG3!DC001036
                            DC001037 = RG3!DC001037
                            DC001038 = RG3!DC001038
                            DC001039 = RG3!DC001039
                            ' These eight DB60x010 fields, for 602 to 609, belong to the same runs
                            ' whose other fields were read from G2, but they are columns of G3.
                            ' There is no DB601010 here.
                            DB602010 = RG3!DB602010
                            DB603010 = RG3!DB603010
                            DB604010 = RG3!DB604010
                            DB605010 = RG3!DB605010
                            DB606010 = RG3!DB606010
                            DB607010 = RG3!DB607010
                            DB608010 = RG3!DB608010
                            DB609010 = RG3!DB609010
                            ' The DC run picks up again at DC001040, right after DC001039. The
                            ' DB60x010 lines between them are not part of the DC numbering.
                            DC001040 = RG3!DC001040
                            DC001041 = RG3!DC001041
                            DC001042 = RG3!DC001042
                            DC001043 = RG3!DC001043
                            DC001044 = RG3!DC001044
                            DC001045 = RG3!DC001045
                            DC001046 = RG3!DC001046
                            DC001047 = RG3!DC001047
                            DC001048 = RG3!DC001048
                            DC001049 = RG3!DC001049
                            DC001050 = RG3!DC001050
                            DC001051 = RG3!DC001051
                            DC001052 = RG3!DC001052
                            ' The DC names jump from DC001052 to DC001074. The 21 names in
                            ' between, 053 to 073, are read from G4 in the last loop.
                            DC001074 = RG3!DC001074
                            DC001075 = RG3!DC001075
                            DC001076 = RG3!DC001076
                            DC001077 = RG3!DC001077
                            DC001078 = RG3!DC001078
                            DC001079 = RG3!DC001079
                            DC001080 = RG3!DC001080
                            DC001081 = RG3!DC001081
                            DC001082 = RG3!DC001082
                            DC001083 = RG3!DC001083
                            DC001084 = RG3!DC001084
                            DC001085 = RG3!DC001085
                            DC001086 = RG3!DC001086
                            ' The DC names jump again, from DC001086 to DC001091. DC001087 to 090
                            ' are not read anywhere in this sub.
                            DC001091 = RG3!DC001091
                            DC001092 = RG3!DC001092
                            DC001093 = RG3!DC001093
                            DC001094 = RG3!DC001094
                            DC001095 = RG3!DC001095
                            DC001096 = RG3!DC001096
                            ' The DF list runs from DF001801 to DF001920. Several numbers are
                            ' replaced by A and B pairs: for example, DF001A20 and DF001B20 stand
                            ' where DF001820 would be. Each pair is two separate columns of G3.
                            DF001801 = RG3!DF001801
                            DF001802 = RG3!DF001802
                            DF001803 = RG3!DF001803
                            DF001804 = RG3!DF001804
                            DF001805 = RG3!DF001805
                            DF001806 = RG3!DF001806
                            DF001807 = RG3!DF001807
                            DF001808 = RG3!DF001808
                            DF001809 = RG3!DF001809
                            DF001810 = RG3!DF001810
                            DF001811 = RG3!DF001811
                            DF001812 = RG3!DF001812
                            DF001813 = RG3!DF001813
                            DF001814 = RG3!DF001814
                            DF001815 = RG3!DF001815
                            DF001816 = RG3!DF001816
                            DF001817 = RG3!DF001817
                            DF001818 = RG3!DF001818
                            DF001819 = RG3!DF001819
                            DF001A20 = RG3!DF001A20
                            DF001B20 = RG3!DF001B20
                            DF001A21 = RG3!DF001A21
                            DF001B21 = RG3!DF001B21
                            DF001A22 = RG3!DF001A22
                            DF001B22 = RG3!DF001B22
                            DF001823 = RG3!DF001823
                            DF001824 = RG3!DF001824
                            DF001825 = RG3!DF001825
                            DF001826 = RG3!DF001826
                            DF001827 = RG3!DF001827
                            DF001828 = RG3!DF001828
                            DF001829 = RG3!DF001829
                            DF001830 = RG3!DF001830
                            DF001831 = RG3!DF001831
                            DF001832 = RG3!DF001832
                            DF001833 = RG3!DF001833
                            DF001834 = RG3!DF001834
                            DF001A35 = RG3!DF001A35
                            DF001B35 = RG3!DF001B35
                            DF001A36 = RG3!DF001A36
                            DF001B36 = RG3!DF001B36
                            DF001A37 = RG3!DF001A37
                            DF001B37 = RG3!DF001B37
                            DF001838 = RG3!DF001838
                            DF001839 = RG3!DF001839
                            DF001840 = RG3!DF001840
                            DF001841 = RG3!DF001841
                            DF001842 = RG3!DF001842
                            DF001843 = RG3!DF001843
                            DF001844 = RG3!DF001844
                            DF001845 = RG3!DF001845
                            DF001846 = RG3!DF001846
                            DF001847 = RG3!DF001847
                            DF001848 = RG3!DF001848
                            DF001849 = RG3!DF001849
                            DF001850 = RG3!DF001850
                            DF001851 = RG3!DF001851
                            DF001852 = RG3!DF001852
                            DF001853 = RG3!DF001853
                            DF001854 = RG3!DF001854
                            DF001855 = RG3!DF001855
                            DF001856 = RG3!DF001856
                            DF001A57 = RG3!DF001A57
                            DF001B57 = RG3!DF001B57
                            DF001A58 = RG3!DF001A58
                            DF001B58 = RG3!DF001B58
                            DF001A59 = RG3!DF001A59
                            DF001B59 = RG3!DF001B59
                            DF001860 = RG3!DF001860
                            DF001861 = RG3!DF001861
                            DF001862 = RG3!DF001862
                            DF001863 = RG3!DF001863
                            DF001864 = RG3!DF001864
                            DF001865 = RG3!DF001865
                            DF001866 = RG3!DF001866
                            DF001867 = RG3!DF001867
                            DF001868 = RG3!DF001868
                            DF001869 = RG3!DF001869
                            DF001870 = RG3!DF001870
                            DF001871 = RG3!DF001871
                            DF001872 = RG3!DF001872
                            DF001873 = RG3!DF001873
                            DF001874 = RG3!DF001874
                            DF001A75 = RG3!DF001A75
                            DF001B75 = RG3!DF001B75
                            DF001876 = RG3!DF001876
                            DF001877 = RG3!DF001877
                            DF001878 = RG3!DF001878
                            DF001879 = RG3!DF001879
                            DF001880 = RG3!DF001880
                            DF001881 = RG3!DF001881
                            DF001882 = RG3!DF001882
                            DF001A83 = RG3!DF001A83
                            DF001B83 = RG3!DF001B83
                            DF001884 = RG3!DF001884
                            DF001885 = RG3!DF001885
                            DF001886 = RG3!DF001886
                            DF001887 = RG3!DF001887
                            DF001888 = RG3!DF001888
                            DF001889 = RG3!DF001889
                            DF001890 = RG3!DF001890
                            DF001891 = RG3!DF001891
                            DF001892 = RG3!DF001892
                            DF001893 = RG3!DF001893
                            DF001894 = RG3!DF001894
                            DF001895 = RG3!DF001895
                            DF001A96 = RG3!DF001A96
                            DF001B96 = RG3!DF001B96
                            DF001A97 = RG3!DF001A97
                            DF001B97 = RG3!DF001B97
                            DF001898 = RG3!DF001898
                            DF001899 = RG3!DF001899
                            DF001900 = RG3!DF001900
                            DF001901 = RG3!DF001901
                            DF001902 = RG3!DF001902
                            DF001903 = RG3!DF001903
                            DF001904 = RG3!DF001904
                            DF001905 = RG3!DF001905
                            DF001906 = RG3!DF001906
                            DF001907 = RG3!DF001907
                            DF001908 = RG3!DF001908
                            DF001909 = RG3!DF001909
                            DF001910 = RG3!DF001910
                            DF001911 = RG3!DF001911
                            DF001912 = RG3!DF001912
                            DF001913 = RG3!DF001913
                            DF001914 = RG3!DF001914
                            DF001915 = RG3!DF001915
                            DF001916 = RG3!DF001916
                            DF001917 = RG3!DF001917
                            ' DF001920 ends the DF list. DF001918 and DF001919 are not read.
                            DF001920 = RG3!DF001920
                            ' The DN fields run from DN001001 to DN001054 without gaps, 54
                            ' assignments in all. They are read only from G3.
                            DN001001 = RG3!DN001001
                            DN001002 = RG3!DN001002
                            DN001003 = RG3!DN001003
                            DN001004 = RG3!DN001004
                            DN001005 = RG3!DN001005
                            DN001006 = RG3!DN001006
                            DN001007 = RG3!DN001007
                            DN001008 = RG3!DN001008
                            DN001009 = RG3!DN001009
                            DN001010 = RG3!DN001010
                            DN001011 = RG3!DN001011
                            DN001012 = RG3!DN001012
                            DN001013 = RG3!DN001013
                            DN001014 = RG3!DN001014
                            DN001015 = RG3!DN001015
                            DN001016 = RG3!DN001016
                            DN001017 = RG3!DN001017
                            DN001018 = RG3!DN001018
                            DN001019 = RG3!DN001019
                            DN001020 = RG3!DN001020
                            DN001021 = RG3!DN001021
                            DN001022 = RG3!DN001022
                            DN001023 = RG3!DN001023
                            DN001024 = RG3!DN001024
                            DN001025 = RG3!DN001025
                            DN001026 = RG3!DN001026
                            DN001027 = RG3!DN001027
                            DN001028 = RG3!DN001028
                            DN001029 = RG3!DN001029
                            DN001030 = RG3!DN001030
                            DN001031 = RG3!DN001031
                            DN001032 = RG3!DN001032
                            DN001033 = RG3!DN001033
                            DN001034 = RG3!DN001034
                            DN001035 = RG3!DN001035
                            DN001036 = RG3!DN001036
                            DN001037 = RG3!DN001037
                            DN001038 = RG3!DN001038
                            DN001039 = RG3!DN001039
                            DN001040 = RG3!DN001040
                            DN001041 = RG3!DN001041
                            DN001042 = RG3!DN001042
                            DN001043 = RG3!DN001043
                            DN001044 = RG3!DN001044
                            DN001045 = RG3!DN001045
                            DN001046 = RG3!DN001046
                            DN001047 = RG3!DN001047
                            DN001048 = RG3!DN001048
                            DN001049 = RG3!DN001049
                            DN001050 = RG3!DN001050
                            DN001051 = RG3!DN001051
                            DN001052 = RG3!DN001052
                            DN001053 = RG3!DN001053
                            DN001054 = RG3!DN001054
                            ' ANNOTAZIONI is the only G3 field here whose name does not follow the
                            ' prefix-and-number pattern. Like the rest, it must exist as a column
                            ' of G3, or reading it raises an error.
                            ANNOTAZIONI = RG3!ANNOTAZIONI
                            ' Called once per G3 row, after the fields above, with the row's
                            ' own MODULO.
                            frmModello.CreaRecordG3(n_modulo, RG3!MODULO)

                            ' Advances to the next G3 row. Past the last row the loop ends.
                            RG3.MoveNext()
                        Loop
                        ' G3 is closed before G4 opens. From here on rg1, RG2 and RG3 all point at
                        ' closed recordsets.
                        RG3.Close()
                        '-------QUADRO G4-----------
                        RG4 = New ADODB.Recordset
                        ' G4 is read with the same archived key. It supplies the DC fields that G3
                        ' skips.
                        RG4.Open("SELECT * FROM G4 WHERE ID=" & n_id & " AND PROGRESSIVO=" & n_mod & "", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)

                        ' G4 is the last section copied. An error in any earlier section with
                        ' a resume still reaches this loop.
                        Do While RG4.EOF = False
                            ' Dato(1) takes the CF of each G4 row. When the next certificate
                            ' starts, it holds the CF of the last G4 row read, if there was one.
                            Dato(1) = RG4!CF
                            ' The 21 G4 fields, DC001053 to DC001073, fill exactly the gap between
                            ' DC001052 and DC001074 that the G3 list leaves.
                            DC001053 = RG4!DC001053
                            DC001054 = RG4!DC001054
                            DC001055 = RG4!DC001055
                            DC001056 = RG4!DC001056
                            DC001057 = RG4!DC001057
                            DC001058 = RG4!DC001058
                            DC001059 = RG4!DC001059
                            DC001060 = RG4!DC001060
                            DC001061 = RG4!DC001061
                            DC001062 = RG4!DC001062
                            DC001063 = RG4!DC001063
                            DC001064 = RG4!DC001064
                            DC001065 = RG4!DC001065
                            DC001066 = RG4!DC001066
                            DC001067 = RG4!DC001067
                            DC001068 = RG4!DC001068
                            DC001069 = RG4!DC001069
                            DC001070 = RG4!DC001070
                            DC001071 = RG4!DC001071
                            DC001072 = RG4!DC001072
                            DC001073 = RG4!DC001073
                            ' Called once per G4 row, after the DC fields above are set.
                            frmModello.CreaRecordG4(n_modulo, RG4!MODULO)

                            ' Advances to the next G4 row. When EOF is reached, all sections of
                            ' this certificate have been copied.
                            RG4.MoveNext()
                        Loop
                        ' After this Close, every section recordset of the certificate is closed.
                        ' Only r is still open, and it is closed just after the End If.
                        RG4.Close()
                    End If
                    ' r is closed whether or not a D row was found. The section loops sit
                    ' inside the EOF test, so a certificate with no D row copies none of its
                    ' H, L or G sections, even if such rows exist.
                    r.Close()
                End If
            Next
        End If
        ' Normal exit. The cursor and form are restored before closing so the state is not
        ' left changed if Close raises an error.
        Cursor.Current = Cursors.Default
        Me.Enabled = True
        ' Close raises the form's closing events. The Dispose that follows releases the form
        ' whether it was shown modally or not, because a form shown with ShowDialog is not
        ' disposed by Close alone.
        Me.Close()
        ' After Dispose this instance cannot be shown again.
        Me.Dispose()
        ' Without this Exit Sub the normal flow would fall into Errore and call GestioneERRORE
        ' with no error pending.
        Exit Sub
' The error path is reached only through On Error. The Exit Sub above keeps the normal flow from
' running into it.
Errore:
        ' Each error enters the handler separately. After Resume Next, On Error GoTo Errore is
        ' still active, so a later failure resets the cursor again and asks GestioneERRORE again.
        Cursor.Current = Cursors.Default
        Me.Enabled = True
        ' After an error the cursor and form are restored first, then GestioneERRORE decides.
        ' Any answer other than "N" resumes at the statement after the one that failed, so the
        ' copy goes on with the default cursor and the form enabled. In that case the current
        ' row or section keeps whatever fields were set before the failure. With "N" the sub
        ' ends here with the search form left open. Rows already added to frmModello for
        ' earlier certificates stay there.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdOk_Click", False) <> "N" Then Resume Next
        ' These calls run only after an "N" answer. r may still be open if the failure happened
        ' while a certificate was being copied, and the guard in ChiudiRecordset skips it if it
        ' was already closed.
        ChiudiRecordset(r)
        ' Section recordsets from earlier certificates were closed in the loop, and a variable
        ' never used in this run is Nothing. The guard passes over both, so only a recordset still
        ' open at the failed step is actually closed.
        ChiudiRecordset(rh)
        ChiudiRecordset(rl)
        ChiudiRecordset(rg1)
        ChiudiRecordset(RG2)
        ChiudiRecordset(RG3)
        ChiudiRecordset(RG4)
    End Sub

    ''' <summary>
    ''' Closes a recordset only when there is an open one. The guard matters because Close on an
    ''' already closed ADO recordset raises an error. An error raised while Errore is running is not
    ''' caught by it, but passed up to the caller of cmdOk_ItemClick.
    ''' </summary>
    Private Sub ChiudiRecordset(rs As ADODB.Recordset)
        ' AndAlso keeps State from being read when rs is Nothing. Any state other than
        ' adStateClosed counts as open and leads to Close.
        If rs IsNot Nothing AndAlso rs.State <> ADODB.ObjectStateEnum.adStateClosed Then rs.Close()
    End Sub

End Class

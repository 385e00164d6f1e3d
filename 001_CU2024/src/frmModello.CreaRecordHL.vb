' Appends one row to the "H" table of dsH or the "L" table of dsL and fills it from form state. It
' sets five key columns (ID, PROGRESSIVO, CodiceAz, CF, MODULO), then copies one form-level
' variable of the same name into each data column: AU… columns for H, LB… columns for L. The
' caller supplies the progressive and module numbers, while ID is read from the text of lblID and
' CF from Dato(1), so those must be set before either method is called. Each call that reaches its
' end adds one to a counter label, lblNH or lblNL. Errors go to GestioneERRORE, whose answer
' decides whether execution resumes after the failing statement or the whole program ends.
Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' crhProgressivo and crhModulo are stored exactly as passed; this method does not range-check
    ''' them or look for an existing row with the same pair.
    ''' </summary>
    Public Sub CreaRecordH(crhProgressivo As Long, crhModulo As Long)
        ' Any runtime error jumps to Errore below, including a failed conversion or a column name
        ' missing from the table.
        On Error GoTo Errore
        Dim w As DataRow
        w = dsH.Tables("H").NewRow
        ' The row joins the table before any value is set, so if an error is resumed past, the row
        ' stays in Rows with only the columns filled so far.
        dsH.Tables("H").Rows.Add(w)
        ' Between BeginEdit and EndEdit, row events and constraint checks on this row are
        ' deferred, so the columns can be filled one at a time without firing checks on a
        ' half-built row.
        w.BeginEdit()
        ' lblID must show a whole number: "42" gives 42, while empty or non-numeric text raises an
        ' error that goes to the handler.
        w.Item("ID") = CLng(lblID.Text)
        w.Item("PROGRESSIVO") = crhProgressivo
        w.Item("CodiceAz") = CodAnaAzienda
        w.Item("CF") = Dato(1)
        w.Item("MODULO") = crhModulo
        w.Item("AU001001") = AU001001
        w.Item("AU001002") = AU001002
        w.Item("AU001003") = AU001003
        w.Item("AU001004") = AU001004
        w.Item("AU001005") = AU001005
        ' This is the only column converted here; CInt rounds half to even, so 2.5 is stored as 2
        ' and 3.5 as 4.
        w.Item("AU001006") = CInt(AU001006)
        w.Item("AU001007") = AU001007
        w.Item("AU001008") = AU001008
        w.Item("AU001009") = AU001009
        w.Item("AU001010") = AU001010
        w.Item("AU001011") = AU001011
        w.Item("AU001012") = AU001012
        w.Item("AU001013") = AU001013
        w.Item("AU001014") = AU001014
        w.Item("AU001015") = AU001015
        w.Item("AU001016") = AU001016
        w.Item("AU001017") = AU001017
        w.Item("AU001018") = AU001018
        w.Item("AU001019") = AU001019
        w.Item("AU001020") = AU001020
        w.Item("AU001021") = AU001021
        w.Item("AU001022") = AU001022
        ' The AU numbering skips values from here on; every name written must exist as a column of
        ' the H table, or that assignment raises an error.
        w.Item("AU001029") = AU001029
        w.Item("AU001030") = AU001030
        w.Item("AU001032") = AU001032
        w.Item("AU001033") = AU001033
        w.Item("AU001034") = AU001034
        w.Item("AU001035") = AU001035
        w.Item("AU001036") = AU001036
        w.Item("AU001037") = AU001037
        w.Item("AU001038") = AU001038
        w.Item("AU001039") = AU001039
        w.Item("AU001041") = AU001041
        w.Item("AU001042") = AU001042
        w.Item("AU001052") = AU001052
        w.Item("AU001053") = AU001053
        w.Item("AU001054") = AU001054
        w.Item("AU001055") = AU001055
        w.Item("AU001056") = AU001056
        w.Item("AU001057") = AU001057
        w.Item("AU001058") = AU001058
        w.Item("AU001059") = AU001059
        w.Item("AU001060") = AU001060
        w.Item("AU001061") = AU001061
        w.Item("AU001062") = AU001062
        w.Item("AU001071") = AU001071
        w.Item("AU001072") = AU001072
        w.Item("AU001073") = AU001073
        w.Item("AU001101") = AU001101
        w.Item("AU001102") = AU001102
        w.Item("AU001103") = AU001103
        w.Item("AU001104") = AU001104
        w.Item("AU001105") = AU001105
        w.Item("AU001106") = AU001106
        w.Item("AU001107") = AU001107
        w.Item("AU001108") = AU001108
        w.Item("AU001131") = AU001131
        w.Item("AU001132") = AU001132
        w.Item("AU001133") = AU001133
        w.Item("AU001134") = AU001134
        w.Item("AU001135") = AU001135
        w.Item("AU001136") = AU001136
        w.Item("AU001137") = AU001137
        w.Item("AU001138") = AU001138
        ' Constraint violations deferred since BeginEdit can surface here and are routed to the
        ' handler.
        w.EndEdit()
        ' The label stores the count as text: "5" is read as 5 and written back as "6". A Resume
        ' Next from the handler also leads here, so a row filled only in part is still counted.
        lblNH.Text = CInt(lblNH.Text) + 1
        ' Keeps normal flow from falling into the handler.
        Exit Sub
Errore:
        ' Unless GestioneERRORE answers "N", Resume Next continues with the statement after the
        ' failed one. On "N", End terminates the whole application, not only this method.
        If GestioneERRORE(Err.Number, Err.Description, Text & " - CreaRecordH", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

    ''' <summary>
    ''' Same steps as CreaRecordH, but for table "L" of dsL with the LB… columns and the counter
    ''' lblNL; here no column value is converted.
    ''' </summary>
    Public Sub CreaRecordL(crhProgressivo As Long, crhModulo As Long)
        On Error GoTo Errore
        Dim w As DataRow
        w = dsL.Tables("L").NewRow
        ' As in CreaRecordH, the row is in the table before it is filled, so an error that is
        ' resumed past leaves a partly filled row behind.
        dsL.Tables("L").Rows.Add(w)
        w.BeginEdit()
        ' Same rule as in CreaRecordH: lblID must hold whole-number text, or the error goes to the
        ' handler.
        w.Item("ID") = CLng(lblID.Text)
        w.Item("PROGRESSIVO") = crhProgressivo
        w.Item("CodiceAz") = CodAnaAzienda
        w.Item("CF") = Dato(1)
        w.Item("MODULO") = crhModulo
        w.Item("LB001001") = LB001001
        w.Item("LB001002") = LB001002
        w.Item("LB001003") = LB001003
        w.Item("LB001004") = LB001004
        w.Item("LB001005") = LB001005
        w.Item("LB001006") = LB001006
        w.Item("LB001007") = LB001007
        w.Item("LB001008") = LB001008
        w.Item("LB001009") = LB001009
        w.Item("LB001010") = LB001010
        w.Item("LB001011") = LB001011
        w.Item("LB001012") = LB001012
        w.Item("LB001013") = LB001013
        w.Item("LB001014") = LB001014
        w.Item("LB001015") = LB001015
        w.Item("LB001016") = LB001016
        w.Item("LB001017") = LB001017
        w.Item("LB001018") = LB001018
        w.Item("LB001019") = LB001019
        w.Item("LB001020") = LB001020
        w.Item("LB001021") = LB001021
        w.Item("LB001101") = LB001101
        w.Item("LB001102") = LB001102
        w.Item("LB001103") = LB001103
        w.Item("LB001104") = LB001104
        w.Item("LB001105") = LB001105
        w.Item("LB001106") = LB001106
        w.Item("LB001107") = LB001107
        w.Item("LB001108") = LB001108
        w.Item("LB001109") = LB001109
        w.Item("LB001110") = LB001110
        w.Item("LB001111") = LB001111
        w.Item("LB001112") = LB001112
        w.Item("LB001113") = LB001113
        w.Item("LB001114") = LB001114
        w.Item("LB001115") = LB001115
        w.Item("LB001116") = LB001116
        w.Item("LB001117") = LB001117
        w.Item("LB001118") = LB001118
        w.Item("LB001119") = LB001119
        w.Item("LB001120") = LB001120
        w.Item("LB001121") = LB001121
        w.Item("LB001201") = LB001201
        w.Item("LB001202") = LB001202
        w.Item("LB001203") = LB001203
        w.Item("LB001204") = LB001204
        w.Item("LB001205") = LB001205
        w.Item("LB001206") = LB001206
        w.Item("LB001207") = LB001207
        w.Item("LB001208") = LB001208
        w.Item("LB001209") = LB001209
        w.Item("LB001210") = LB001210
        w.Item("LB001211") = LB001211
        w.Item("LB001212") = LB001212
        w.Item("LB001213") = LB001213
        w.Item("LB001214") = LB001214
        w.Item("LB001215") = LB001215
        w.Item("LB001216") = LB001216
        w.Item("LB001217") = LB001217
        w.Item("LB001218") = LB001218
        w.Item("LB001219") = LB001219
        w.Item("LB001220") = LB001220
        w.Item("LB001221") = LB001221
        w.Item("LB001301") = LB001301
        w.Item("LB001302") = LB001302
        w.Item("LB001303") = LB001303
        w.Item("LB001304") = LB001304
        w.Item("LB001305") = LB001305
        w.Item("LB001306") = LB001306
        w.Item("LB001307") = LB001307
        w.Item("LB001308") = LB001308
        w.Item("LB001309") = LB001309
        w.Item("LB001310") = LB001310
        w.Item("LB001311") = LB001311
        w.Item("LB001312") = LB001312
        w.Item("LB001313") = LB001313
        w.Item("LB001314") = LB001314
        w.Item("LB001315") = LB001315
        w.Item("LB001316") = LB001316
        w.Item("LB001317") = LB001317
        w.Item("LB001318") = LB001318
        w.Item("LB001319") = LB001319
        w.Item("LB001320") = LB001320
        w.Item("LB001321") = LB001321
        w.Item("LB001401") = LB001401
        w.Item("LB001402") = LB001402
        w.Item("LB001403") = LB001403
        w.Item("LB001404") = LB001404
        w.Item("LB001405") = LB001405
        w.Item("LB001406") = LB001406
        w.Item("LB001407") = LB001407
        w.Item("LB001408") = LB001408
        w.Item("LB001409") = LB001409
        w.Item("LB001410") = LB001410
        w.Item("LB001411") = LB001411
        w.Item("LB001412") = LB001412
        w.Item("LB001413") = LB001413
        w.Item("LB001414") = LB001414
        w.Item("LB001415") = LB001415
        w.Item("LB001416") = LB001416
        w.Item("LB001417") = LB001417
        w.Item("LB001418") = LB001418
        w.Item("LB001419") = LB001419
        w.Item("LB001420") = LB001420
        w.Item("LB001421") = LB001421
        ' Deferred constraint checks on the L row can raise their error here.
        w.EndEdit()
        ' lblNL counts the rows added to "L" the same way lblNH counts rows added to "H".
        lblNL.Text = CInt(lblNL.Text) + 1
        Exit Sub
Errore:
        ' The context text joins the form caption with this method's name, so GestioneERRORE can
        ' tell which of the two methods failed.
        If GestioneERRORE(Err.Number, Err.Description, Text & " - CreaRecordL", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

End Class

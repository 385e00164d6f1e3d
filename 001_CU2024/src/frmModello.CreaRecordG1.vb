' Adds one new row to the "G1" table of the dsG1 dataset and fills it from values already held in
' basModulo. The row's key fields come from the form's lblID label and the two arguments. The
' company code and the sender fiscal code come from basModulo, and every DBxxxxxx column is copied
' one to one from the basModulo member with the same name. After the row is committed, the lblNG
' label is raised by one, so callers must fill basModulo before each call and keep lblID and lblNG
' holding numeric text. Any runtime error goes to basGestioneErrore.GestioneERRORE, whose answer
' decides whether execution resumes after the failing statement or the program ends.
Imports System.ComponentModel
Imports ControlliTelematici
Imports ADODB    'Gestione Dati
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports SKeyCU = SKeyLicenzaCU2024.SKeyLicenzaCU2024

Partial Public Class frmModello
    Inherits RibbonForm

    ''' <summary>
    ''' Builds one G1 row per call; crg1Progressivo and crg1Modulo are written unchanged into the
    ''' PROGRESSIVO and MODULO columns. Calling it twice with the same values adds two rows, because
    ''' nothing here looks for an existing row first.
    ''' </summary>
    Public Sub CreaRecordG1(crg1Progressivo As Long, crg1Modulo As Long)


        ' Every failure below jumps to the errore label. When the handler answers "N", only the
        ' failing statement is skipped, so the row can end up partly filled but still present in
        ' the table.
        On Error GoTo errore

        ' Legge le informazioni del modello e le carica in un temporaneo
        Dim drCU2024DatiG1 As DataRow = dsG1.Tables("G1").NewRow
        ' The row is attached to the table before any value is set. So it stays in dsG1 as an
        ' added row even if a later assignment fails and execution resumes.
        dsG1.Tables("G1").Rows.Add(drCU2024DatiG1)

        ' BeginEdit holds the following assignments as proposed values and postpones the row's
        ' validation until EndEdit. This lets the many columns be set one by one without a check
        ' firing after each one.
        drCU2024DatiG1.BeginEdit()

        ' CLng raises an error if lblID.Text is empty or not numeric. If the handler then resumes,
        ' the ID column is left at its default.
        drCU2024DatiG1.Item("ID") = CLng(lblID.Text)
        drCU2024DatiG1.Item("PROGRESSIVO") = crg1Progressivo     'Se il progressivo è diverso è un nuovo record CU
        ' basModulo.CodAnaAzienda and basModulo.Dato(1) are read as they stand at call time. They
        ' must already be loaded for the current company and sender.
        drCU2024DatiG1.Item("CodiceAz") = basModulo.CodAnaAzienda   'Codice Azienda
        drCU2024DatiG1.Item("CF") = basModulo.Dato(1)   'Codice Fiscale mittente

        ' MODULO comes from the caller, while ID comes from the form. Several rows with the same
        ' ID can therefore be told apart by PROGRESSIVO and MODULO.
        drCU2024DatiG1.Item("MODULO") = crg1Modulo

        ' From here on, each column name matches a basModulo member of the same name. Adding a
        ' field means adding both the G1 column and the basModulo member; if the column is
        ' missing, the assignment raises an error that goes to the handler. Gaps in the numbering,
        ' such as DB001013 to DB001020, are simply not copied.
        drCU2024DatiG1.Item("DB001001") = basModulo.DB001001
        drCU2024DatiG1.Item("DB001002") = basModulo.DB001002
        drCU2024DatiG1.Item("DB001003") = basModulo.DB001003
        drCU2024DatiG1.Item("DB001004") = basModulo.DB001004
        drCU2024DatiG1.Item("DB001005") = basModulo.DB001005
        drCU2024DatiG1.Item("DB001006") = basModulo.DB001006
        drCU2024DatiG1.Item("DB001007") = basModulo.DB001007
        drCU2024DatiG1.Item("DB001008") = basModulo.DB001008
        drCU2024DatiG1.Item("DB001009") = basModulo.DB001009
        drCU2024DatiG1.Item("DB001010") = basModulo.DB001010
        drCU2024DatiG1.Item("DB001011") = basModulo.DB001011
        drCU2024DatiG1.Item("DB001012") = basModulo.DB001012
        drCU2024DatiG1.Item("DB001021") = basModulo.DB001021
        drCU2024DatiG1.Item("DB001022") = basModulo.DB001022
        drCU2024DatiG1.Item("DB001023") = basModulo.DB001023
        drCU2024DatiG1.Item("DB001024") = basModulo.DB001024
        drCU2024DatiG1.Item("DB001025") = basModulo.DB001025
        drCU2024DatiG1.Item("DB001026") = basModulo.DB001026
        drCU2024DatiG1.Item("DB001027") = basModulo.DB001027
        drCU2024DatiG1.Item("DB001028") = basModulo.DB001028
        drCU2024DatiG1.Item("DB001029") = basModulo.DB001029
        drCU2024DatiG1.Item("DB001030") = basModulo.DB001030
        drCU2024DatiG1.Item("DB001031") = basModulo.DB001031
        drCU2024DatiG1.Item("DB001032") = basModulo.DB001032
        drCU2024DatiG1.Item("DB001033") = basModulo.DB001033
        drCU2024DatiG1.Item("DB001034") = basModulo.DB001034
        drCU2024DatiG1.Item("DB001035") = basModulo.DB001035
        drCU2024DatiG1.Item("DB001036") = basModulo.DB001036
        drCU2024DatiG1.Item("DB001051") = basModulo.DB001051
        drCU2024DatiG1.Item("DB001052") = basModulo.DB001052
        drCU2024DatiG1.Item("DB001054") = basModulo.DB001054
        drCU2024DatiG1.Item("DB001055") = basModulo.DB001055
        drCU2024DatiG1.Item("DB001061") = basModulo.DB001061
        drCU2024DatiG1.Item("DB001062") = basModulo.DB001062
        drCU2024DatiG1.Item("DB001063") = basModulo.DB001063
        drCU2024DatiG1.Item("DB001064") = basModulo.DB001064
        drCU2024DatiG1.Item("DB001071") = basModulo.DB001071
        drCU2024DatiG1.Item("DB001072") = basModulo.DB001072
        drCU2024DatiG1.Item("DB001073") = basModulo.DB001073
        drCU2024DatiG1.Item("DB001074") = basModulo.DB001074
        drCU2024DatiG1.Item("DB001075") = basModulo.DB001075
        drCU2024DatiG1.Item("DB001081") = basModulo.DB001081
        drCU2024DatiG1.Item("DB001082") = basModulo.DB001082
        drCU2024DatiG1.Item("DB001083") = basModulo.DB001083
        drCU2024DatiG1.Item("DB001084") = basModulo.DB001084
        drCU2024DatiG1.Item("DB001085") = basModulo.DB001085
        drCU2024DatiG1.Item("DB001091") = basModulo.DB001091
        drCU2024DatiG1.Item("DB001092") = basModulo.DB001092
        drCU2024DatiG1.Item("DB001093") = basModulo.DB001093
        drCU2024DatiG1.Item("DB001094") = basModulo.DB001094
        drCU2024DatiG1.Item("DB001101") = basModulo.DB001101
        drCU2024DatiG1.Item("DB001102") = basModulo.DB001102
        drCU2024DatiG1.Item("DB001111") = basModulo.DB001111
        drCU2024DatiG1.Item("DB001112") = basModulo.DB001112
        drCU2024DatiG1.Item("DB001121") = basModulo.DB001121
        drCU2024DatiG1.Item("DB001122") = basModulo.DB001122
        drCU2024DatiG1.Item("DB001123") = basModulo.DB001123
        drCU2024DatiG1.Item("DB001124") = basModulo.DB001124
        drCU2024DatiG1.Item("DB001125") = basModulo.DB001125
        drCU2024DatiG1.Item("DB001126") = basModulo.DB001126
        drCU2024DatiG1.Item("DB001127") = basModulo.DB001127
        drCU2024DatiG1.Item("DB001128") = basModulo.DB001128
        drCU2024DatiG1.Item("DB001131") = basModulo.DB001131
        drCU2024DatiG1.Item("DB001132") = basModulo.DB001132
        drCU2024DatiG1.Item("DB001133") = basModulo.DB001133
        drCU2024DatiG1.Item("DB001141") = basModulo.DB001141
        drCU2024DatiG1.Item("DB001142") = basModulo.DB001142
        drCU2024DatiG1.Item("DB001143") = basModulo.DB001143
        drCU2024DatiG1.Item("DB001151") = basModulo.DB001151
        drCU2024DatiG1.Item("DB001152") = basModulo.DB001152
        drCU2024DatiG1.Item("DB001153") = basModulo.DB001153
        drCU2024DatiG1.Item("DB001161") = basModulo.DB001161
        drCU2024DatiG1.Item("DB001162") = basModulo.DB001162
        drCU2024DatiG1.Item("DB001163") = basModulo.DB001163
        drCU2024DatiG1.Item("DB001164") = basModulo.DB001164
        drCU2024DatiG1.Item("DB001165") = basModulo.DB001165
        drCU2024DatiG1.Item("DB001166") = basModulo.DB001166
        ' The numbering jumps from DB001166 to DB001261 here. Any G1 columns in that range are not
        ' copied by this method.
        drCU2024DatiG1.Item("DB001261") = basModulo.DB001261
        drCU2024DatiG1.Item("DB001262") = basModulo.DB001262
        drCU2024DatiG1.Item("DB001263") = basModulo.DB001263
        drCU2024DatiG1.Item("DB001264") = basModulo.DB001264
        drCU2024DatiG1.Item("DB001271") = basModulo.DB001271
        drCU2024DatiG1.Item("DB001272") = basModulo.DB001272
        drCU2024DatiG1.Item("DB001273") = basModulo.DB001273
        drCU2024DatiG1.Item("DB001274") = basModulo.DB001274
        drCU2024DatiG1.Item("DB001275") = basModulo.DB001275
        drCU2024DatiG1.Item("DB001281") = basModulo.DB001281
        drCU2024DatiG1.Item("DB001282") = basModulo.DB001282
        drCU2024DatiG1.Item("DB001283") = basModulo.DB001283
        drCU2024DatiG1.Item("DB001284") = basModulo.DB001284
        drCU2024DatiG1.Item("DB001285") = basModulo.DB001285
        drCU2024DatiG1.Item("DB001291") = basModulo.DB001291
        drCU2024DatiG1.Item("DB001292") = basModulo.DB001292
        drCU2024DatiG1.Item("DB001293") = basModulo.DB001293
        drCU2024DatiG1.Item("DB001294") = basModulo.DB001294
        drCU2024DatiG1.Item("DB001301") = basModulo.DB001301
        drCU2024DatiG1.Item("DB001302") = basModulo.DB001302
        drCU2024DatiG1.Item("DB001311") = basModulo.DB001311
        drCU2024DatiG1.Item("DB001312") = basModulo.DB001312
        drCU2024DatiG1.Item("DB001321") = basModulo.DB001321
        drCU2024DatiG1.Item("DB001322") = basModulo.DB001322
        drCU2024DatiG1.Item("DB001323") = basModulo.DB001323
        drCU2024DatiG1.Item("DB001324") = basModulo.DB001324
        drCU2024DatiG1.Item("DB001325") = basModulo.DB001325
        drCU2024DatiG1.Item("DB001326") = basModulo.DB001326
        drCU2024DatiG1.Item("DB001327") = basModulo.DB001327
        drCU2024DatiG1.Item("DB001328") = basModulo.DB001328
        drCU2024DatiG1.Item("DB001331") = basModulo.DB001331
        drCU2024DatiG1.Item("DB001332") = basModulo.DB001332
        drCU2024DatiG1.Item("DB001333") = basModulo.DB001333
        drCU2024DatiG1.Item("DB001341") = basModulo.DB001341
        drCU2024DatiG1.Item("DB001342") = basModulo.DB001342
        drCU2024DatiG1.Item("DB001343") = basModulo.DB001343
        drCU2024DatiG1.Item("DB001344") = basModulo.DB001344
        drCU2024DatiG1.Item("DB001345") = basModulo.DB001345
        drCU2024DatiG1.Item("DB001346") = basModulo.DB001346
        drCU2024DatiG1.Item("DB001347") = basModulo.DB001347
        drCU2024DatiG1.Item("DB001348") = basModulo.DB001348
        drCU2024DatiG1.Item("DB001349") = basModulo.DB001349
        drCU2024DatiG1.Item("DB001350") = basModulo.DB001350
        drCU2024DatiG1.Item("DB001351") = basModulo.DB001351
        drCU2024DatiG1.Item("DB001352") = basModulo.DB001352
        drCU2024DatiG1.Item("DB001361") = basModulo.DB001361
        drCU2024DatiG1.Item("DB001362") = basModulo.DB001362
        ' DB001363 to DB001366 and DB001368 are skipped in this block, so only the listed codes
        ' reach the row.
        drCU2024DatiG1.Item("DB001367") = basModulo.DB001367
        drCU2024DatiG1.Item("DB001369") = basModulo.DB001369
        drCU2024DatiG1.Item("DB001370") = basModulo.DB001370
        drCU2024DatiG1.Item("DB001371") = basModulo.DB001371
        drCU2024DatiG1.Item("DB001372") = basModulo.DB001372
        drCU2024DatiG1.Item("DB001373") = basModulo.DB001373
        drCU2024DatiG1.Item("DB001374") = basModulo.DB001374
        drCU2024DatiG1.Item("DB001375") = basModulo.DB001375
        drCU2024DatiG1.Item("DB001376") = basModulo.DB001376
        drCU2024DatiG1.Item("DB001377") = basModulo.DB001377
        drCU2024DatiG1.Item("DB001378") = basModulo.DB001378
        drCU2024DatiG1.Item("DB001379") = basModulo.DB001379
        drCU2024DatiG1.Item("DB001380") = basModulo.DB001380
        drCU2024DatiG1.Item("DB001381") = basModulo.DB001381
        drCU2024DatiG1.Item("DB001382") = basModulo.DB001382
        drCU2024DatiG1.Item("DB001383") = basModulo.DB001383
        drCU2024DatiG1.Item("DB001384") = basModulo.DB001384
        drCU2024DatiG1.Item("DB001385") = basModulo.DB001385
        drCU2024DatiG1.Item("DB001390") = basModulo.DB001390
        drCU2024DatiG1.Item("DB001391") = basModulo.DB001391
        drCU2024DatiG1.Item("DB001392") = basModulo.DB001392
        drCU2024DatiG1.Item("DB001393") = basModulo.DB001393
        drCU2024DatiG1.Item("DB001394") = basModulo.DB001394
        drCU2024DatiG1.Item("DB001397") = basModulo.DB001397
        drCU2024DatiG1.Item("DB001398") = basModulo.DB001398
        drCU2024DatiG1.Item("DB001399") = basModulo.DB001399
        drCU2024DatiG1.Item("DB001400") = basModulo.DB001400
        ' DB001395 is written after DB001400. The order has no effect, because each column is
        ' addressed by name and all the values are committed together at EndEdit.
        drCU2024DatiG1.Item("DB001395") = basModulo.DB001395
        drCU2024DatiG1.Item("DB001403") = basModulo.DB001403
        drCU2024DatiG1.Item("DB001411") = basModulo.DB001411
        drCU2024DatiG1.Item("DB001412") = basModulo.DB001412
        drCU2024DatiG1.Item("DB001413") = basModulo.DB001413
        drCU2024DatiG1.Item("DB001415") = basModulo.DB001415
        drCU2024DatiG1.Item("DB001416") = basModulo.DB001416
        drCU2024DatiG1.Item("DB001417") = basModulo.DB001417
        drCU2024DatiG1.Item("DB001418") = basModulo.DB001418
        drCU2024DatiG1.Item("DB001419") = basModulo.DB001419
        drCU2024DatiG1.Item("DB001420") = basModulo.DB001420
        drCU2024DatiG1.Item("DB001421") = basModulo.DB001421
        drCU2024DatiG1.Item("DB001422") = basModulo.DB001422
        drCU2024DatiG1.Item("DB001423") = basModulo.DB001423
        drCU2024DatiG1.Item("DB001424") = basModulo.DB001424
        drCU2024DatiG1.Item("DB001425") = basModulo.DB001425
        drCU2024DatiG1.Item("DB001426") = basModulo.DB001426
        drCU2024DatiG1.Item("DB001427") = basModulo.DB001427
        drCU2024DatiG1.Item("DB001431") = basModulo.DB001431
        drCU2024DatiG1.Item("DB001432") = basModulo.DB001432
        drCU2024DatiG1.Item("DB001433") = basModulo.DB001433
        drCU2024DatiG1.Item("DB001434") = basModulo.DB001434
        drCU2024DatiG1.Item("DB001435") = basModulo.DB001435
        drCU2024DatiG1.Item("DB001436") = basModulo.DB001436
        drCU2024DatiG1.Item("DB001437") = basModulo.DB001437
        drCU2024DatiG1.Item("DB001438") = basModulo.DB001438
        drCU2024DatiG1.Item("DB001439") = basModulo.DB001439
        drCU2024DatiG1.Item("DB001440") = basModulo.DB001440
        drCU2024DatiG1.Item("DB001441") = basModulo.DB001441
        drCU2024DatiG1.Item("DB001442") = basModulo.DB001442
        drCU2024DatiG1.Item("DB001443") = basModulo.DB001443
        drCU2024DatiG1.Item("DB001444") = basModulo.DB001444
        drCU2024DatiG1.Item("DB001455") = basModulo.DB001455
        drCU2024DatiG1.Item("DB001456") = basModulo.DB001456
        drCU2024DatiG1.Item("DB001457") = basModulo.DB001457
        drCU2024DatiG1.Item("DB001458") = basModulo.DB001458
        drCU2024DatiG1.Item("DB001459") = basModulo.DB001459
        drCU2024DatiG1.Item("DB001461") = basModulo.DB001461
        drCU2024DatiG1.Item("DB001462") = basModulo.DB001462
        drCU2024DatiG1.Item("DB001463") = basModulo.DB001463
        drCU2024DatiG1.Item("DB001464") = basModulo.DB001464
        drCU2024DatiG1.Item("DB001465") = basModulo.DB001465
        drCU2024DatiG1.Item("DB001466") = basModulo.DB001466
        drCU2024DatiG1.Item("DB001467") = basModulo.DB001467
        drCU2024DatiG1.Item("DB001468") = basModulo.DB001468
        ' DB001469 is the last value copied; nothing after it is taken from basModulo.
        drCU2024DatiG1.Item("DB001469") = basModulo.DB001469

        ' EndEdit turns the proposed values into the row's current values and runs the deferred
        ' checks. A constraint violation, such as a duplicate key, surfaces here and is sent to
        ' the handler.
        drCU2024DatiG1.EndEdit()

        ' lblNG counts the G1 rows created. The label text is converted with CInt, raised by one
        ' and written back as text, so "3" becomes "4". This line is also reached after an earlier
        ' error that the handler chose to resume from.
        lblNG.Text = CInt(lblNG.Text) + 1

        ' Exit Sub keeps the normal path from running into the error handler below.
        Exit Sub
errore:
        ' The handler receives the error number, its description and a context string made of the
        ' form's caption plus " - CreaRecordG1". An answer of "N" resumes at the statement after
        ' the one that failed. Any other answer runs End, which stops the whole application at
        ' once without committing the row or running further code.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordG1") = "N" Then
            Resume Next
        Else
            End
        End If

    End Sub

End Class

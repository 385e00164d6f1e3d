' Builds one new row in the "G2" table of the dsG2 DataSet and fills it from values already held
' in basModulo, plus an ID read from the form's lblID label and the two arguments. The row is
' attached to the table first, then filled inside a BeginEdit/EndEdit pair, so its values are
' validated together when EndEdit runs. Nothing here writes to a database: the row stays in dsG2
' in the Added state until other code persists it. Any runtime error goes to GestioneERRORE, whose
' answer decides whether filling carries on or the program ends.
Imports DevExpress
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars
Imports ADODB
Imports Chilkat
Imports DevExpress.XtraPrinting.Native

Partial Public Class frmModello
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    '******************************************************************
    Public Sub CreaRecordG2(crg2Progressivo As Long, crg2Modulo As Long)

        ' Every runtime error in the routine jumps to errori. With Resume Next there, execution
        ' continues at the statement after the one that failed. So one bad assignment, such as a
        ' column name missing from the G2 schema, leaves only that column unset while the rest are
        ' still copied.
        On Error GoTo errori

        Dim drG2 As DataRow

        ' NewRow gives a detached row with the G2 table's schema and column defaults. Every name
        ' used in the indexer below must exist in that schema, otherwise the assignment raises an
        ' error that is routed to the handler.
        drG2 = dsG2.Tables("G2").NewRow

        ' The row is added before any value is set, so it is already part of the table here. If G2
        ' has a not-null or unique constraint, it is checked against this still-empty row, and an
        ' error raised here is also handled by errori.
        dsG2.Tables("G2").Rows.Add(drG2)

        ' From here to EndEdit the assignments are held as proposed values. Validation of the row
        ' is deferred until EndEdit instead of running after each of the many column writes.
        drG2.BeginEdit()
        '************************************************
        'PRIMO BLOCCO

        drG2("ID") = CLng(lblID.Text)
        ' The ID set just above comes from CLng(lblID.Text). Empty or non-numeric label text makes
        ' that conversion fail, and after Resume Next the row has no ID. PROGRESSIVO and MODULO
        ' are stored exactly as the caller passed them, with no range check.
        drG2("PROGRESSIVO") = crg2Progressivo
        ' CodiceAz and CF come from shared module state, not from arguments. They must already be
        ' loaded in basModulo before this routine is called, or the row gets whatever those
        ' members hold at that moment.
        drG2("CodiceAz") = basModulo.CodAnaAzienda
        drG2("CF") = basModulo.Dato(1)
        drG2("MODULO") = crg2Modulo

        ' Each column from here on takes the basModulo member with exactly the same name, one to
        ' one and with no conversion. Adding a column to G2 means adding both the member and a
        ' line here. Some names carry a letter in place of a digit, as in DB001A89 and DB001B89,
        ' and must be written exactly as they stand.
        drG2("DB001470") = basModulo.DB001470
        drG2("DB001471") = basModulo.DB001471
        drG2("DB001472") = basModulo.DB001472
        drG2("DB001473") = basModulo.DB001473
        drG2("DB001474") = basModulo.DB001474
        drG2("DB001475") = basModulo.DB001475
        drG2("DB001476") = basModulo.DB001476
        drG2("DB001477") = basModulo.DB001477
        drG2("DB001478") = basModulo.DB001478
        drG2("DB001479") = basModulo.DB001479
        drG2("DB001481") = basModulo.DB001481
        drG2("DB001482") = basModulo.DB001482
        drG2("DB001483") = basModulo.DB001483
        drG2("DB001484") = basModulo.DB001484
        drG2("DB001485") = basModulo.DB001485
        drG2("DB001486") = basModulo.DB001486
        drG2("DB001487") = basModulo.DB001487
        drG2("DB001488") = basModulo.DB001488
        drG2("DB001A89") = basModulo.DB001A89
        drG2("DB001B89") = basModulo.DB001B89
        drG2("DB001490") = basModulo.DB001490
        drG2("DB001491") = basModulo.DB001491
        drG2("DB001492") = basModulo.DB001492
        drG2("DB001493") = basModulo.DB001493
        drG2("DB001494") = basModulo.DB001494
        drG2("DB001495") = basModulo.DB001495
        drG2("DB001496") = basModulo.DB001496
        drG2("DB001497") = basModulo.DB001497
        drG2("DB001498") = basModulo.DB001498
        drG2("DB001499") = basModulo.DB001499
        drG2("DB001500") = basModulo.DB001500
        drG2("DB001501") = basModulo.DB001501
        drG2("DB001511") = basModulo.DB001511
        drG2("DB001512") = basModulo.DB001512
        drG2("DB001513") = basModulo.DB001513
        drG2("DB001514") = basModulo.DB001514
        drG2("DB001515") = basModulo.DB001515
        drG2("DB001516") = basModulo.DB001516
        drG2("DB001519") = basModulo.DB001519
        drG2("DB001520") = basModulo.DB001520
        drG2("DB001521") = basModulo.DB001521
        drG2("DB001522") = basModulo.DB001522
        drG2("DB001523") = basModulo.DB001523
        drG2("DB001524") = basModulo.DB001524
        drG2("DB001525") = basModulo.DB001525
        drG2("DB001526") = basModulo.DB001526
        drG2("DB001531") = basModulo.DB001531
        drG2("DB001532") = basModulo.DB001532
        drG2("DB001533") = basModulo.DB001533
        drG2("DB001534") = basModulo.DB001534
        drG2("DB001535") = basModulo.DB001535
        drG2("DB001536") = basModulo.DB001536
        drG2("DB001537") = basModulo.DB001537
        drG2("DB001538") = basModulo.DB001538
        drG2("DB001539") = basModulo.DB001539
        drG2("DB001540") = basModulo.DB001540
        drG2("DB001541") = basModulo.DB001541
        drG2("DB001542") = basModulo.DB001542
        drG2("DB001543") = basModulo.DB001543
        drG2("DB001544") = basModulo.DB001544
        drG2("DB001545") = basModulo.DB001545
        drG2("DB001546") = basModulo.DB001546
        drG2("DB001547") = basModulo.DB001547
        drG2("DB001548") = basModulo.DB001548
        drG2("DB001549") = basModulo.DB001549
        drG2("DB001550") = basModulo.DB001550
        drG2("DB001551") = basModulo.DB001551
        drG2("DB001552") = basModulo.DB001552
        drG2("DB001553") = basModulo.DB001553
        drG2("DB001554") = basModulo.DB001554
        drG2("DB001561") = basModulo.DB001561
        drG2("DB001562") = basModulo.DB001562
        drG2("DB001563") = basModulo.DB001563
        drG2("DB001564") = basModulo.DB001564
        drG2("DB001565") = basModulo.DB001565
        drG2("DB001566") = basModulo.DB001566
        drG2("DB001571") = basModulo.DB001571
        drG2("DB001572") = basModulo.DB001572
        drG2("DB001573") = basModulo.DB001573
        drG2("DB001574") = basModulo.DB001574
        drG2("DB001575") = basModulo.DB001575
        drG2("DB001576") = basModulo.DB001576
        drG2("DB001577") = basModulo.DB001577
        drG2("DB001578") = basModulo.DB001578
        drG2("DB001579") = basModulo.DB001579
        drG2("DB001580") = basModulo.DB001580
        drG2("DB001581") = basModulo.DB001581
        drG2("DB001582") = basModulo.DB001582
        drG2("DB001583") = basModulo.DB001583
        drG2("DB001591") = basModulo.DB001591
        drG2("DB001592") = basModulo.DB001592
        drG2("DB001593") = basModulo.DB001593
        drG2("DB001594") = basModulo.DB001594
        drG2("DB001595") = basModulo.DB001595
        drG2("DB001596") = basModulo.DB001596
        drG2("DB001597") = basModulo.DB001597
        drG2("DB001598") = basModulo.DB001598
        drG2("DB001599") = basModulo.DB001599
        drG2("DB001600") = basModulo.DB001600
        drG2("DB001601") = basModulo.DB001601
        drG2("DB001602") = basModulo.DB001602
        drG2("DB001603") = basModulo.DB001603
        drG2("DB001611") = basModulo.DB001611
        drG2("DB001612") = basModulo.DB001612
        drG2("DB001613") = basModulo.DB001613
        drG2("DB001614") = basModulo.DB001614
        drG2("DB001615") = basModulo.DB001615
        drG2("DB001616") = basModulo.DB001616
        drG2("DB001617") = basModulo.DB001617
        drG2("DB001618") = basModulo.DB001618
        drG2("DB001619") = basModulo.DB001619
        drG2("DB001620") = basModulo.DB001620
        drG2("DB001631") = basModulo.DB001631
        drG2("DB001632") = basModulo.DB001632
        drG2("DB001651") = basModulo.DB001651
        drG2("DB001652") = basModulo.DB001652
        drG2("DB001653") = basModulo.DB001653
        drG2("DB001654") = basModulo.DB001654
        drG2("DB001655") = basModulo.DB001655
        drG2("DB001656") = basModulo.DB001656
        drG2("DB001657") = basModulo.DB001657
        drG2("DB001658") = basModulo.DB001658
        drG2("DB001659") = basModulo.DB001659
        drG2("DB001660") = basModulo.DB001660
        drG2("DB001661") = basModulo.DB001661
        drG2("DB001662") = basModulo.DB001662
        drG2("DB001663") = basModulo.DB001663
        drG2("DB001681") = basModulo.DB001681
        drG2("DB001682") = basModulo.DB001682
        drG2("DB001683") = basModulo.DB001683
        ' The DB601 to DB609 groups repeat one pattern. Groups 602 to 609 each copy the suffixes
        ' 001, 004, 005, A07, B07 and 008, while 601 copies only 001, 004 and 005.
        drG2("DB601001") = basModulo.DB601001
        drG2("DB601004") = basModulo.DB601004
        drG2("DB601005") = basModulo.DB601005
        drG2("DB602001") = basModulo.DB602001
        drG2("DB602004") = basModulo.DB602004
        drG2("DB602005") = basModulo.DB602005
        drG2("DB602A07") = basModulo.DB602A07
        drG2("DB602B07") = basModulo.DB602B07
        drG2("DB602008") = basModulo.DB602008
        drG2("DB603001") = basModulo.DB603001
        drG2("DB603004") = basModulo.DB603004
        drG2("DB603005") = basModulo.DB603005
        drG2("DB603A07") = basModulo.DB603A07
        drG2("DB603B07") = basModulo.DB603B07
        drG2("DB603008") = basModulo.DB603008
        drG2("DB604001") = basModulo.DB604001
        drG2("DB604004") = basModulo.DB604004
        drG2("DB604005") = basModulo.DB604005
        drG2("DB604A07") = basModulo.DB604A07
        drG2("DB604B07") = basModulo.DB604B07
        drG2("DB604008") = basModulo.DB604008
        drG2("DB605001") = basModulo.DB605001
        drG2("DB605004") = basModulo.DB605004
        drG2("DB605005") = basModulo.DB605005
        drG2("DB605A07") = basModulo.DB605A07
        drG2("DB605B07") = basModulo.DB605B07
        drG2("DB605008") = basModulo.DB605008
        drG2("DB606001") = basModulo.DB606001
        drG2("DB606004") = basModulo.DB606004
        drG2("DB606005") = basModulo.DB606005
        drG2("DB606A07") = basModulo.DB606A07
        drG2("DB606B07") = basModulo.DB606B07
        drG2("DB606008") = basModulo.DB606008
        drG2("DB607001") = basModulo.DB607001
        drG2("DB607004") = basModulo.DB607004
        drG2("DB607005") = basModulo.DB607005
        drG2("DB607A07") = basModulo.DB607A07
        drG2("DB607B07") = basModulo.DB607B07
        drG2("DB607008") = basModulo.DB607008
        drG2("DB608001") = basModulo.DB608001
        drG2("DB608004") = basModulo.DB608004
        drG2("DB608005") = basModulo.DB608005
        drG2("DB608A07") = basModulo.DB608A07
        drG2("DB608B07") = basModulo.DB608B07
        drG2("DB608008") = basModulo.DB608008
        drG2("DB609001") = basModulo.DB609001
        drG2("DB609004") = basModulo.DB609004
        drG2("DB609005") = basModulo.DB609005
        drG2("DB609A07") = basModulo.DB609A07
        drG2("DB609B07") = basModulo.DB609B07
        drG2("DB609008") = basModulo.DB609008

        ' The DB001 series resumes here in separate runs: 701–713, 741–746, 761–766, 771–775 and
        ' 781–786, each copied one to one like the block above.
        drG2("DB001701") = basModulo.DB001701
        drG2("DB001702") = basModulo.DB001702
        drG2("DB001703") = basModulo.DB001703
        drG2("DB001704") = basModulo.DB001704
        drG2("DB001705") = basModulo.DB001705
        drG2("DB001706") = basModulo.DB001706
        drG2("DB001707") = basModulo.DB001707
        drG2("DB001708") = basModulo.DB001708
        drG2("DB001709") = basModulo.DB001709
        drG2("DB001710") = basModulo.DB001710
        drG2("DB001711") = basModulo.DB001711
        drG2("DB001712") = basModulo.DB001712
        drG2("DB001713") = basModulo.DB001713

        drG2("DB001741") = basModulo.DB001741
        drG2("DB001742") = basModulo.DB001742
        drG2("DB001743") = basModulo.DB001743
        drG2("DB001744") = basModulo.DB001744
        drG2("DB001745") = basModulo.DB001745
        drG2("DB001746") = basModulo.DB001746

        drG2("DB001761") = basModulo.DB001761
        drG2("DB001762") = basModulo.DB001762
        drG2("DB001763") = basModulo.DB001763
        drG2("DB001764") = basModulo.DB001764
        drG2("DB001765") = basModulo.DB001765
        drG2("DB001766") = basModulo.DB001766

        drG2("DB001771") = basModulo.DB001771
        drG2("DB001772") = basModulo.DB001772
        drG2("DB001773") = basModulo.DB001773
        drG2("DB001774") = basModulo.DB001774
        drG2("DB001775") = basModulo.DB001775

        drG2("DB001781") = basModulo.DB001781
        drG2("DB001782") = basModulo.DB001782
        drG2("DB001783") = basModulo.DB001783
        drG2("DB001784") = basModulo.DB001784
        drG2("DB001785") = basModulo.DB001785
        drG2("DB001786") = basModulo.DB001786

        '-----------------------
        drG2("DC001001") = basModulo.DC001001
        ' The DC001 series starts on the line above and runs from 001 to 023. Number 13 is split
        ' into DC001A13 and DC001B13, matching how DB001A89 and DB001B89 are split.
        drG2("DC001002") = basModulo.DC001002
        drG2("DC001003") = basModulo.DC001003
        drG2("DC001004") = basModulo.DC001004
        drG2("DC001005") = basModulo.DC001005
        drG2("DC001006") = basModulo.DC001006
        drG2("DC001007") = basModulo.DC001007
        drG2("DC001008") = basModulo.DC001008
        drG2("DC001009") = basModulo.DC001009
        drG2("DC001010") = basModulo.DC001010
        drG2("DC001011") = basModulo.DC001011
        drG2("DC001012") = basModulo.DC001012
        drG2("DC001A13") = basModulo.DC001A13
        drG2("DC001B13") = basModulo.DC001B13
        drG2("DC001014") = basModulo.DC001014
        drG2("DC001015") = basModulo.DC001015
        drG2("DC001016") = basModulo.DC001016
        drG2("DC001017") = basModulo.DC001017
        drG2("DC001018") = basModulo.DC001018
        drG2("DC001019") = basModulo.DC001019
        drG2("DC001020") = basModulo.DC001020
        drG2("DC001021") = basModulo.DC001021
        drG2("DC001022") = basModulo.DC001022
        drG2("DC001023") = basModulo.DC001023

        ' EndEdit commits the proposed values and runs the deferred validation. A constraint
        ' violation surfaces here and goes to the handler, but the row stays in the table because
        ' it was added earlier.
        drG2.EndEdit()
' This keeps a successful run from falling through into the handler label below.
Exit Sub
errori:
        ' GestioneERRORE receives the error number, its description and a context made of the form
        ' caption plus " - CreaRecordG2", together with False. Any reply other than "N" resumes
        ' filling. "N" reaches End, which stops the whole application at once rather than just
        ' leaving this routine.
        If (GestioneERRORE(Err.Number, Err.Description, Me.Text & " - CreaRecordG2", False) <> "N") Then
            ' Resume Next continues with the statement after the failing one, so a failed
            ' assignment is skipped and the rest of the row is still copied.
            Resume Next
        End If
        End
    End Sub
    '***************************************

End Class

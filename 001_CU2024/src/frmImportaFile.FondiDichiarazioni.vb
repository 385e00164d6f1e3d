Imports CU2024.basFunzioni
Imports ADODB
Imports System.Data.OleDb

Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors
Imports DevExpress.Utils.Menu
Imports DevExpress

Partial Public Class frmImportaFile
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Copies every D row of company IDcom into company IDcomAziendaPresente, together with the
    ''' matching rows of H, L, G1, G2, G3 and G4, and then passes IDcom to EliminaModelloImportato.
    ''' Each copied taxpayer gets a new PROGRESSIVO above the highest one the target already has.
    ''' All of its child rows are written with that same new number, so parent and children stay
    ''' linked by ID plus PROGRESSIVO.
    ''' </summary>
    Private Sub FondiDichiarazioni()
        ' Each table uses one pair of recordsets: the odd-numbered one appends to the target and
        ' the even-numbered one reads the source. The pairs are Rs1/Rs2 for D, Rs5/Rs6 for H,
        ' Rs13/Rs14 for L, Rs3/Rs4 for G1, Rs7/Rs8 for G2, Rs9/Rs10 for G3 and Rs11/Rs12 for G4.
        Dim Rs1 As Recordset = New Recordset
        ' Rs2 stays on the current source D row from the first child loop to the last, so every
        ' child query and every CodiceAz copy for one taxpayer reads the same Rs2 row.
        Dim Rs2 As Recordset = New Recordset
        Dim Rs3 As Recordset = New Recordset
        Dim Rs4 As Recordset = New Recordset
        Dim Rs5 As Recordset = New Recordset
        Dim Rs6 As Recordset = New Recordset
        Dim Rs7 As Recordset = New Recordset
        ' Rs7 to Rs12 are first opened inside the main loop, once for each source D row, not here
        ' at the start of the method.
        Dim Rs8 As Recordset = New Recordset
        Dim Rs9 As Recordset = New Recordset
        Dim Rs10 As Recordset = New Recordset
        Dim Rs11 As Recordset = New Recordset
        Dim Rs12 As Recordset = New Recordset
        Dim Rs13 As Recordset = New Recordset
        ' Rs13 and Rs14 serve table L, which is copied second, right after H, so the recordset
        ' numbers do not follow the order in which the tables are copied.
        Dim Rs14 As Recordset = New Recordset

        ' iProgressivo holds the next free PROGRESSIVO in the target company.
        Dim iProgressivo As Long
        ' Set by the handler below when any step fails.
        Dim bErrore As Boolean = False

        ' Starting at 1 means a target with no D rows, or only rows whose PROGRESSIVO is Null,
        ' gets numbers from 1 upwards.
        iProgressivo = 1

        ' This is set before any Open, so a failure while opening a cursor also lands in the
        ' handler below.
        On Error GoTo errori

        ' Reads the target's D rows only to find the highest PROGRESSIVO. Example: existing values
        ' 1, 2 and 5 leave iProgressivo at 6. Gaps such as 3 and 4 are never reused.
        Rs1.Open("SELECT * FROM D WHERE ID=" & IDcomAziendaPresente & " ORDER BY PROGRESSIVO", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)

        ' If the target has no D rows this loop does not run and numbering starts at 1.
        While Not Rs1.EOF
            ' Null PROGRESSIVO values are skipped, so they neither break the comparison nor affect
            ' the next number.
            If Not IsDBNull(Rs1.Fields("PROGRESSIVO").Value) Then
                ' The rows arrive in ascending order, so each non-null value at or above the
                ' counter pushes it to that value plus one. After the last row the counter sits at
                ' the maximum plus one.
                If Rs1.Fields("PROGRESSIVO").Value >= iProgressivo Then
                    ' Trace for existing values 1, 2 and 5: the counter goes from 1 to 2 at the
                    ' first row, from 2 to 3 at the second, and from 3 to 6 at the third. A
                    ' repeated value leaves it alone: 1, 1, 2 gives 2, then no change, then 3. A
                    ' value below 1, such as 0, never passes the test, so a target holding only 0
                    ' still starts at 1.
                    iProgressivo = Rs1.Fields("PROGRESSIVO").Value + 1
                End If
            End If
            ' Without this call EOF would never become true and the scan would not end.
            Rs1.MoveNext()
        End While

        ' Rs1 must be closed before it is opened again, because ADO raises an error on Open for a
        ' Recordset that is already open. The reopen also switches from read-only to optimistic
        ' locking so that AddNew and Update are allowed.
        Rs1.Close()

        ' This cursor is only used to append rows, and its existing rows are never read, so it has
        ' no WHERE clause. Rs5, Rs13, Rs3, Rs7, Rs9 and Rs11 follow the same pattern.
        Rs1.Open("SELECT * FROM D", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)

        ' Source rows are read in PROGRESSIVO order so the new numbers keep the same relative
        ' order. Example: source values 3, 7 and 9 with a target maximum of 5 become 6, 7 and 8.
        ' If IDcom has no D rows, nothing is copied, but EliminaModelloImportato is still called
        ' at the end.
        Rs2.Open("SELECT * FROM D WHERE ID=" & IDcom & " ORDER BY PROGRESSIVO", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
        ' A keyset cursor fixes its membership at Open, so the D rows that Rs1 appends during this
        ' loop are not read back here.
        While Not Rs2.EOF

            ' AddNew starts a new target row. Its field values stay in the cursor until Update
            ' writes them.
            Rs1.AddNew()

            ' ID and PROGRESSIVO are the only D columns given new values; every other assignment
            ' copies the source column unchanged. A D column not listed here keeps whatever
            ' default the table gives it, so a new column needs its own line.
            Rs1.Fields("ID").Value = IDcomAziendaPresente
            ' Every child copy below writes this same value, so iProgressivo must not change until
            ' all child tables for this row are done.
            Rs1.Fields("PROGRESSIVO").Value = iProgressivo

            ' Assigning one Field's Value to another carries a Null across as Null, so an empty
            ' source column stays empty in the target and does not turn into zero or an empty
            ' string. The same holds for every copy line in this method.
            Rs1.Fields("CodiceAz").Value = Rs2.Fields("CodiceAz").Value

            ' CF here comes from the D row. The child tables copy their own CF values rather than
            ' reusing this one.
            Rs1.Fields("CF").Value = Rs2.Fields("CF").Value
            ' Both D cursors select every column of the same table, so each name used here exists
            ' on both sides or on neither. A misspelt name fails at the Fields lookup and goes to
            ' the handler.
            Rs1.Fields("COGNOME").Value = Rs2.Fields("COGNOME").Value
            Rs1.Fields("NOME").Value = Rs2.Fields("NOME").Value
            Rs1.Fields("SESSO").Value = Rs2.Fields("SESSO").Value
            ' Source and target are the same table, so the date value goes across with no
            ' formatting or conversion.
            Rs1.Fields("DATANASCITA").Value = Rs2.Fields("DATANASCITA").Value
            Rs1.Fields("COMUNENASCITA").Value = Rs2.Fields("COMUNENASCITA").Value
            Rs1.Fields("PRNASCITA").Value = Rs2.Fields("PRNASCITA").Value
            Rs1.Fields("CATECORIEPARTICOLARI").Value = Rs2.Fields("CATECORIEPARTICOLARI").Value
            Rs1.Fields("EVENTIECCEZ").Value = Rs2.Fields("EVENTIECCEZ").Value
            Rs1.Fields("CASIDIESCLUSIONE").Value = Rs2.Fields("CASIDIESCLUSIONE").Value


            Rs1.Fields("STATOESTERO").Value = Rs2.Fields("STATOESTERO").Value

            ' The 2023 and 2024 place columns are copied as two independent sets. Nothing here
            ' derives one from the other or checks them against each other.
            Rs1.Fields("COMUNE2023").Value = Rs2.Fields("COMUNE2023").Value
            Rs1.Fields("PR2023").Value = Rs2.Fields("PR2023").Value
            Rs1.Fields("CODICECOMUNE2023").Value = Rs2.Fields("CODICECOMUNE2023").Value
            Rs1.Fields("FUSIONECOMUNI2023").Value = Rs2.Fields("FUSIONECOMUNI2023").Value
            Rs1.Fields("COMUNE2024").Value = Rs2.Fields("COMUNE2024").Value
            Rs1.Fields("PR2024").Value = Rs2.Fields("PR2024").Value
            Rs1.Fields("CODICECOMUNE2024").Value = Rs2.Fields("CODICECOMUNE2024").Value
            Rs1.Fields("FUSIONECOMUNI2024").Value = Rs2.Fields("FUSIONECOMUNI2024").Value
            ' RCF through ECODICESTATO are copied like the rest. None of them is used to look
            ' anything up during the merge.
            Rs1.Fields("RCF").Value = Rs2.Fields("RCF").Value
            Rs1.Fields("ECF").Value = Rs2.Fields("ECF").Value
            Rs1.Fields("ELOCALITA").Value = Rs2.Fields("ELOCALITA").Value
            Rs1.Fields("EINDIRIZZO").Value = Rs2.Fields("EINDIRIZZO").Value
            Rs1.Fields("ENORESSHUMAKER").Value = Rs2.Fields("ENORESSHUMAKER").Value
            Rs1.Fields("ECODICESTATO").Value = Rs2.Fields("ECODICESTATO").Value
            ' QUADROG, QUADROH and QUADROL do not steer the copy. The H, L and G loops below run
            ' for every D row and copy whatever child rows the source has, whatever these three
            ' columns hold.
            Rs1.Fields("QUADROG").Value = Rs2.Fields("QUADROG").Value
            Rs1.Fields("QUADROH").Value = Rs2.Fields("QUADROH").Value
            Rs1.Fields("QUADROL").Value = Rs2.Fields("QUADROL").Value
            ' DatoAnomalo is carried over as stored, and the merge does not recheck any of the
            ' copied data.
            Rs1.Fields("DatoAnomalo").Value = Rs2.Fields("DatoAnomalo").Value
            ' ORDINEINTERNO is copied as it is, unlike PROGRESSIVO, so it keeps the source
            ' company's value.
            Rs1.Fields("ORDINEINTERNO").Value = Rs2.Fields("ORDINEINTERNO").Value
            ' NMODULIG, NMODULIH and NMODULIL are copied as stored, not recounted from the child
            ' rows that the loops below actually copy.
            Rs1.Fields("NMODULIG").Value = Rs2.Fields("NMODULIG").Value
            Rs1.Fields("NMODULIH").Value = Rs2.Fields("NMODULIH").Value
            Rs1.Fields("NMODULIL").Value = Rs2.Fields("NMODULIL").Value
            ' TIPOINVIO and the two PROTOCOLLO columns keep exactly the values they had under
            ' IDcom.
            Rs1.Fields("TIPOINVIO").Value = Rs2.Fields("TIPOINVIO").Value
            Rs1.Fields("PROTOCOLLO_SOST_ANN").Value = Rs2.Fields("PROTOCOLLO_SOST_ANN").Value
            Rs1.Fields("PROTOCOLLO").Value = Rs2.Fields("PROTOCOLLO").Value


            ' Update writes the D row at once, before any of its child rows. Nothing in this
            ' method groups the writes, so rows already updated stay in the target if a later step
            ' raises an error.
            Rs1.Update()


            ' Each pair of child recordsets is opened and closed once per D row. The Close calls
            ' after each loop are required because the next D row opens the same Recordset objects
            ' again, and Open on an open Recordset raises an error.
            Rs5.Open("SELECT * FROM H", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
            ' Child rows are looked up by the source row's own PROGRESSIVO, not by iProgressivo,
            ' because the source still uses its old numbering. Example: source row 3 becomes
            ' target row 6, so this reads H rows with PROGRESSIVO=3 and writes them with
            ' PROGRESSIVO=6. L, G1, G2, G3 and G4 below use the same pairing.
            Rs6.Open("SELECT * FROM H WHERE ID=" & IDcom & " AND PROGRESSIVO=" & Rs2.Fields("PROGRESSIVO").Value & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
            ' A D row with no H rows adds none here, and the taxpayer is still copied. The same
            ' holds for every child table below.
            While Not Rs6.EOF
                ' AddNew runs once per row read from Rs6, so the number of H rows added for this
                ' taxpayer equals the number of source H rows found for it.
                Rs5.AddNew()

                ' These are the same two key values just written to the parent D row, which is
                ' what ties these H rows to it.
                Rs5.Fields("ID").Value = IDcomAziendaPresente

                Rs5.Fields("PROGRESSIVO").Value = iProgressivo

                ' CodiceAz in child rows comes from the parent D row (Rs2), not from the child
                ' row, so every copied child gets its parent's value. CF and MODULO, by contrast,
                ' are taken from the child row itself.
                Rs5.Fields("CodiceAz").Value = Rs2.Fields("CodiceAz").Value

                Rs5.Fields("CF").Value = Rs6.Fields("CF").Value
                ' MODULO is copied unchanged, so a taxpayer with several rows in one child table
                ' keeps them apart by their original MODULO values under the new PROGRESSIVO.
                Rs5.Fields("MODULO").Value = Rs6.Fields("MODULO").Value

                ' The order of these assignments has no effect, because ADO keeps the values in
                ' the pending row until Update. Both H cursors select every column of H, so each
                ' AU name must exist in that table, or the lookup fails.
                Rs5.Fields("AU001001").Value = Rs6.Fields("AU001001").Value
                Rs5.Fields("AU001002").Value = Rs6.Fields("AU001002").Value
                Rs5.Fields("AU001003").Value = Rs6.Fields("AU001003").Value
                Rs5.Fields("AU001004").Value = Rs6.Fields("AU001004").Value
                Rs5.Fields("AU001005").Value = Rs6.Fields("AU001005").Value
                Rs5.Fields("AU001006").Value = Rs6.Fields("AU001006").Value
                Rs5.Fields("AU001007").Value = Rs6.Fields("AU001007").Value
                Rs5.Fields("AU001008").Value = Rs6.Fields("AU001008").Value
                Rs5.Fields("AU001009").Value = Rs6.Fields("AU001009").Value
                Rs5.Fields("AU001010").Value = Rs6.Fields("AU001010").Value
                Rs5.Fields("AU001011").Value = Rs6.Fields("AU001011").Value
                Rs5.Fields("AU001012").Value = Rs6.Fields("AU001012").Value
                Rs5.Fields("AU001013").Value = Rs6.Fields("AU001013").Value
                Rs5.Fields("AU001014").Value = Rs6.Fields("AU001014").Value
                Rs5.Fields("AU001015").Value = Rs6.Fields("AU001015").Value
                Rs5.Fields("AU001016").Value = Rs6.Fields("AU001016").Value
                Rs5.Fields("AU001017").Value = Rs6.Fields("AU001017").Value
                Rs5.Fields("AU001018").Value = Rs6.Fields("AU001018").Value
                Rs5.Fields("AU001019").Value = Rs6.Fields("AU001019").Value
                Rs5.Fields("AU001020").Value = Rs6.Fields("AU001020").Value
                Rs5.Fields("AU001021").Value = Rs6.Fields("AU001021").Value
                Rs5.Fields("AU001022").Value = Rs6.Fields("AU001022").Value
                ' AU001029 onward are copied the same way. As for D, an H column that is not named
                ' in this list is left to the table's default in the new row.
                Rs5.Fields("AU001029").Value = Rs6.Fields("AU001029").Value
                Rs5.Fields("AU001030").Value = Rs6.Fields("AU001030").Value
                Rs5.Fields("AU001032").Value = Rs6.Fields("AU001032").Value
                Rs5.Fields("AU001033").Value = Rs6.Fields("AU001033").Value
                Rs5.Fields("AU001034").Value = Rs6.Fields("AU001034").Value
                Rs5.Fields("AU001035").Value = Rs6.Fields("AU001035").Value
                Rs5.Fields("AU001036").Value = Rs6.Fields("AU001036").Value
                Rs5.Fields("AU001037").Value = Rs6.Fields("AU001037").Value
                Rs5.Fields("AU001038").Value = Rs6.Fields("AU001038").Value
                Rs5.Fields("AU001039").Value = Rs6.Fields("AU001039").Value
                Rs5.Fields("AU001041").Value = Rs6.Fields("AU001041").Value
                Rs5.Fields("AU001042").Value = Rs6.Fields("AU001042").Value

                Rs5.Fields("AU001052").Value = Rs6.Fields("AU001052").Value
                Rs5.Fields("AU001053").Value = Rs6.Fields("AU001053").Value
                Rs5.Fields("AU001054").Value = Rs6.Fields("AU001054").Value
                Rs5.Fields("AU001055").Value = Rs6.Fields("AU001055").Value
                Rs5.Fields("AU001056").Value = Rs6.Fields("AU001056").Value
                Rs5.Fields("AU001057").Value = Rs6.Fields("AU001057").Value
                Rs5.Fields("AU001058").Value = Rs6.Fields("AU001058").Value
                Rs5.Fields("AU001059").Value = Rs6.Fields("AU001059").Value
                Rs5.Fields("AU001060").Value = Rs6.Fields("AU001060").Value
                Rs5.Fields("AU001061").Value = Rs6.Fields("AU001061").Value
                Rs5.Fields("AU001062").Value = Rs6.Fields("AU001062").Value

                Rs5.Fields("AU001071").Value = Rs6.Fields("AU001071").Value
                Rs5.Fields("AU001072").Value = Rs6.Fields("AU001072").Value
                Rs5.Fields("AU001073").Value = Rs6.Fields("AU001073").Value

                Rs5.Fields("AU001101").Value = Rs6.Fields("AU001101").Value
                Rs5.Fields("AU001102").Value = Rs6.Fields("AU001102").Value
                Rs5.Fields("AU001103").Value = Rs6.Fields("AU001103").Value
                Rs5.Fields("AU001104").Value = Rs6.Fields("AU001104").Value
                Rs5.Fields("AU001105").Value = Rs6.Fields("AU001105").Value
                Rs5.Fields("AU001106").Value = Rs6.Fields("AU001106").Value
                Rs5.Fields("AU001107").Value = Rs6.Fields("AU001107").Value

                Rs5.Fields("AU001108").Value = Rs6.Fields("AU001108").Value
                Rs5.Fields("AU001131").Value = Rs6.Fields("AU001131").Value
                Rs5.Fields("AU001132").Value = Rs6.Fields("AU001132").Value
                Rs5.Fields("AU001133").Value = Rs6.Fields("AU001133").Value

                Rs5.Fields("AU001134").Value = Rs6.Fields("AU001134").Value
                Rs5.Fields("AU001135").Value = Rs6.Fields("AU001135").Value
                Rs5.Fields("AU001136").Value = Rs6.Fields("AU001136").Value
                Rs5.Fields("AU001137").Value = Rs6.Fields("AU001137").Value

                Rs5.Fields("AU001138").Value = Rs6.Fields("AU001138").Value
                ' Each H row is written before the next source row is read, so a failure on one
                ' row does not undo the H rows already written for this taxpayer.
                Rs5.Update()

                ' The loop ends once every H row with this ID and this source PROGRESSIVO has been
                ' copied.
                Rs6.MoveNext()
            End While

            ' Rs6 and Rs5 are closed here so they can be reopened for the next D row.
            Rs6.Close()
            ' Rs5 holds no pending row at this point, because every AddNew above is followed by
            ' Update before the loop moves on.
            Rs5.Close()

            ' L is copied the same way as H. It is opened per D row, filtered on IDcom and the
            ' source PROGRESSIVO, and written under IDcomAziendaPresente and iProgressivo.
            Rs13.Open("SELECT * FROM L", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
            ' Rs2 has not moved since the H copy, so these L rows belong to the same source
            ' taxpayer, identified by the same old PROGRESSIVO.
            Rs14.Open("SELECT * FROM L WHERE ID=" & IDcom & " AND PROGRESSIVO=" & Rs2.Fields("PROGRESSIVO").Value & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
            While Not Rs14.EOF
                Rs13.AddNew()

                Rs13.Fields("ID").Value = IDcomAziendaPresente

                Rs13.Fields("PROGRESSIVO").Value = iProgressivo

                ' CodiceAz here equals the value given to the parent D row, because Rs2 is still
                ' on that row.
                Rs13.Fields("CodiceAz").Value = Rs2.Fields("CodiceAz").Value

                Rs13.Fields("CF").Value = Rs14.Fields("CF").Value
                Rs13.Fields("MODULO").Value = Rs14.Fields("MODULO").Value

                ' The LB columns come in five blocks of 21, numbered 001 to 021, 101 to 121, 201
                ' to 221, 301 to 321 and 401 to 421. That makes 105 copy lines, and a new L column
                ' needs its own line here.
                Rs13.Fields("LB001001").Value = Rs14.Fields("LB001001").Value
                Rs13.Fields("LB001002").Value = Rs14.Fields("LB001002").Value
                Rs13.Fields("LB001003").Value = Rs14.Fields("LB001003").Value
                Rs13.Fields("LB001004").Value = Rs14.Fields("LB001004").Value
                Rs13.Fields("LB001005").Value = Rs14.Fields("LB001005").Value
                Rs13.Fields("LB001006").Value = Rs14.Fields("LB001006").Value
                Rs13.Fields("LB001007").Value = Rs14.Fields("LB001007").Value
                Rs13.Fields("LB001008").Value = Rs14.Fields("LB001008").Value
                Rs13.Fields("LB001009").Value = Rs14.Fields("LB001009").Value
                Rs13.Fields("LB001010").Value = Rs14.Fields("LB001010").Value
                Rs13.Fields("LB001011").Value = Rs14.Fields("LB001011").Value
                Rs13.Fields("LB001012").Value = Rs14.Fields("LB001012").Value
                Rs13.Fields("LB001013").Value = Rs14.Fields("LB001013").Value
                Rs13.Fields("LB001014").Value = Rs14.Fields("LB001014").Value
                Rs13.Fields("LB001015").Value = Rs14.Fields("LB001015").Value
                Rs13.Fields("LB001016").Value = Rs14.Fields("LB001016").Value
                Rs13.Fields("LB001017").Value = Rs14.Fields("LB001017").Value
                Rs13.Fields("LB001018").Value = Rs14.Fields("LB001018").Value
                Rs13.Fields("LB001019").Value = Rs14.Fields("LB001019").Value
                Rs13.Fields("LB001020").Value = Rs14.Fields("LB001020").Value
                Rs13.Fields("LB001021").Value = Rs14.Fields("LB001021").Value

                Rs13.Fields("LB001101").Value = Rs14.Fields("LB001101").Value
                Rs13.Fields("LB001102").Value = Rs14.Fields("LB001102").Value
                Rs13.Fields("LB001103").Value = Rs14.Fields("LB001103").Value
                Rs13.Fields("LB001104").Value = Rs14.Fields("LB001104").Value
                Rs13.Fields("LB001105").Value = Rs14.Fields("LB001105").Value
                Rs13.Fields("LB001106").Value = Rs14.Fields("LB001106").Value
                Rs13.Fields("LB001107").Value = Rs14.Fields("LB001107").Value
                Rs13.Fields("LB001108").Value = Rs14.Fields("LB001108").Value
                Rs13.Fields("LB001109").Value = Rs14.Fields("LB001109").Value
                Rs13.Fields("LB001110").Value = Rs14.Fields("LB001110").Value
                Rs13.Fields("LB001111").Value = Rs14.Fields("LB001111").Value
                Rs13.Fields("LB001112").Value = Rs14.Fields("LB001112").Value
                Rs13.Fields("LB001113").Value = Rs14.Fields("LB001113").Value
                Rs13.Fields("LB001114").Value = Rs14.Fields("LB001114").Value
                Rs13.Fields("LB001115").Value = Rs14.Fields("LB001115").Value
                Rs13.Fields("LB001116").Value = Rs14.Fields("LB001116").Value
                Rs13.Fields("LB001117").Value = Rs14.Fields("LB001117").Value
                Rs13.Fields("LB001118").Value = Rs14.Fields("LB001118").Value
                Rs13.Fields("LB001119").Value = Rs14.Fields("LB001119").Value
                Rs13.Fields("LB001120").Value = Rs14.Fields("LB001120").Value
                Rs13.Fields("LB001121").Value = Rs14.Fields("LB001121").Value

                Rs13.Fields("LB001201").Value = Rs14.Fields("LB001201").Value
                Rs13.Fields("LB001202").Value = Rs14.Fields("LB001202").Value
                Rs13.Fields("LB001203").Value = Rs14.Fields("LB001203").Value
                Rs13.Fields("LB001204").Value = Rs14.Fields("LB001204").Value
                Rs13.Fields("LB001205").Value = Rs14.Fields("LB001205").Value
                Rs13.Fields("LB001206").Value = Rs14.Fields("LB001206").Value
                Rs13.Fields("LB001207").Value = Rs14.Fields("LB001207").Value
                Rs13.Fields("LB001208").Value = Rs14.Fields("LB001208").Value
                Rs13.Fields("LB001209").Value = Rs14.Fields("LB001209").Value
                Rs13.Fields("LB001210").Value = Rs14.Fields("LB001210").Value
                Rs13.Fields("LB001211").Value = Rs14.Fields("LB001211").Value
                Rs13.Fields("LB001212").Value = Rs14.Fields("LB001212").Value
                Rs13.Fields("LB001213").Value = Rs14.Fields("LB001213").Value
                Rs13.Fields("LB001214").Value = Rs14.Fields("LB001214").Value
                Rs13.Fields("LB001215").Value = Rs14.Fields("LB001215").Value
                Rs13.Fields("LB001216").Value = Rs14.Fields("LB001216").Value
                Rs13.Fields("LB001217").Value = Rs14.Fields("LB001217").Value
                Rs13.Fields("LB001218").Value = Rs14.Fields("LB001218").Value
                Rs13.Fields("LB001219").Value = Rs14.Fields("LB001219").Value
                Rs13.Fields("LB001220").Value = Rs14.Fields("LB001220").Value
                Rs13.Fields("LB001221").Value = Rs14.Fields("LB001221").Value

                Rs13.Fields("LB001301").Value = Rs14.Fields("LB001301").Value
                Rs13.Fields("LB001302").Value = Rs14.Fields("LB001302").Value
                Rs13.Fields("LB001303").Value = Rs14.Fields("LB001303").Value
                Rs13.Fields("LB001304").Value = Rs14.Fields("LB001304").Value
                Rs13.Fields("LB001305").Value = Rs14.Fields("LB001305").Value
                Rs13.Fields("LB001306").Value = Rs14.Fields("LB001306").Value
                Rs13.Fields("LB001307").Value = Rs14.Fields("LB001307").Value
                Rs13.Fields("LB001308").Value = Rs14.Fields("LB001308").Value
                Rs13.Fields("LB001309").Value = Rs14.Fields("LB001309").Value
                Rs13.Fields("LB001310").Value = Rs14.Fields("LB001310").Value
                Rs13.Fields("LB001311").Value = Rs14.Fields("LB001311").Value
                Rs13.Fields("LB001312").Value = Rs14.Fields("LB001312").Value
                Rs13.Fields("LB001313").Value = Rs14.Fields("LB001313").Value
                Rs13.Fields("LB001314").Value = Rs14.Fields("LB001314").Value
                Rs13.Fields("LB001315").Value = Rs14.Fields("LB001315").Value
                Rs13.Fields("LB001316").Value = Rs14.Fields("LB001316").Value
                Rs13.Fields("LB001317").Value = Rs14.Fields("LB001317").Value
                Rs13.Fields("LB001318").Value = Rs14.Fields("LB001318").Value
                Rs13.Fields("LB001319").Value = Rs14.Fields("LB001319").Value
                Rs13.Fields("LB001320").Value = Rs14.Fields("LB001320").Value
                Rs13.Fields("LB001321").Value = Rs14.Fields("LB001321").Value

                Rs13.Fields("LB001401").Value = Rs14.Fields("LB001401").Value
                Rs13.Fields("LB001402").Value = Rs14.Fields("LB001402").Value
                Rs13.Fields("LB001403").Value = Rs14.Fields("LB001403").Value
                Rs13.Fields("LB001404").Value = Rs14.Fields("LB001404").Value
                Rs13.Fields("LB001405").Value = Rs14.Fields("LB001405").Value
                Rs13.Fields("LB001406").Value = Rs14.Fields("LB001406").Value
                Rs13.Fields("LB001407").Value = Rs14.Fields("LB001407").Value
                Rs13.Fields("LB001408").Value = Rs14.Fields("LB001408").Value
                Rs13.Fields("LB001409").Value = Rs14.Fields("LB001409").Value
                Rs13.Fields("LB001410").Value = Rs14.Fields("LB001410").Value
                Rs13.Fields("LB001411").Value = Rs14.Fields("LB001411").Value
                Rs13.Fields("LB001412").Value = Rs14.Fields("LB001412").Value
                Rs13.Fields("LB001413").Value = Rs14.Fields("LB001413").Value
                Rs13.Fields("LB001414").Value = Rs14.Fields("LB001414").Value
                Rs13.Fields("LB001415").Value = Rs14.Fields("LB001415").Value
                Rs13.Fields("LB001416").Value = Rs14.Fields("LB001416").Value
                Rs13.Fields("LB001417").Value = Rs14.Fields("LB001417").Value
                Rs13.Fields("LB001418").Value = Rs14.Fields("LB001418").Value
                Rs13.Fields("LB001419").Value = Rs14.Fields("LB001419").Value
                Rs13.Fields("LB001420").Value = Rs14.Fields("LB001420").Value
                Rs13.Fields("LB001421").Value = Rs14.Fields("LB001421").Value

                ' One Update is made per source L row, under the same ID and PROGRESSIVO as the
                ' parent.
                Rs13.Update()

                ' Moving on here is what lets the loop reach EOF once this taxpayer's L rows are
                ' used up.
                Rs14.MoveNext()
            End While

            Rs14.Close()
            ' After this point L is finished for the taxpayer, and G1 opens its own independent
            ' pair of cursors.
            Rs13.Close()

            ' Each child loop reads and writes only its own table. Their order among themselves
            ' therefore does not change the result, as long as all of them run before iProgressivo
            ' is incremented.
            Rs3.Open("SELECT * FROM G1", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
            ' G1 holds the lowest DB numbers copied in this method, DB001001 to DB001469, arranged
            ' in groups under uppercase headings.
            Rs4.Open("SELECT * FROM G1 WHERE ID=" & IDcom & " AND PROGRESSIVO=" & Rs2.Fields("PROGRESSIVO").Value & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
            While Not Rs4.EOF
                Rs3.AddNew()

                Rs3.Fields("ID").Value = IDcomAziendaPresente

                Rs3.Fields("PROGRESSIVO").Value = iProgressivo

                Rs3.Fields("CodiceAz").Value = Rs2.Fields("CodiceAz").Value

                Rs3.Fields("CF").Value = Rs4.Fields("CF").Value
                Rs3.Fields("MODULO").Value = Rs4.Fields("MODULO").Value
                'FONO
                Rs3.Fields("DB001001").Value = Rs4.Fields("DB001001").Value
                Rs3.Fields("DB001002").Value = Rs4.Fields("DB001002").Value
                Rs3.Fields("DB001003").Value = Rs4.Fields("DB001003").Value
                Rs3.Fields("DB001004").Value = Rs4.Fields("DB001004").Value
                Rs3.Fields("DB001005").Value = Rs4.Fields("DB001005").Value
                Rs3.Fields("DB001006").Value = Rs4.Fields("DB001006").Value
                Rs3.Fields("DB001007").Value = Rs4.Fields("DB001007").Value
                Rs3.Fields("DB001008").Value = Rs4.Fields("DB001008").Value
                Rs3.Fields("DB001009").Value = Rs4.Fields("DB001009").Value
                Rs3.Fields("DB001010").Value = Rs4.Fields("DB001010").Value
                Rs3.Fields("DB001011").Value = Rs4.Fields("DB001011").Value
                Rs3.Fields("DB001012").Value = Rs4.Fields("DB001012").Value

                'CONI COMODATO
                Rs3.Fields("DB001021").Value = Rs4.Fields("DB001021").Value
                Rs3.Fields("DB001022").Value = Rs4.Fields("DB001022").Value
                Rs3.Fields("DB001023").Value = Rs4.Fields("DB001023").Value
                Rs3.Fields("DB001024").Value = Rs4.Fields("DB001024").Value
                Rs3.Fields("DB001025").Value = Rs4.Fields("DB001025").Value
                Rs3.Fields("DB001026").Value = Rs4.Fields("DB001026").Value
                Rs3.Fields("DB001027").Value = Rs4.Fields("DB001027").Value
                Rs3.Fields("DB001028").Value = Rs4.Fields("DB001028").Value
                Rs3.Fields("DB001029").Value = Rs4.Fields("DB001029").Value
                Rs3.Fields("DB001030").Value = Rs4.Fields("DB001030").Value
                Rs3.Fields("DB001031").Value = Rs4.Fields("DB001031").Value
                Rs3.Fields("DB001032").Value = Rs4.Fields("DB001032").Value
                Rs3.Fields("DB001033").Value = Rs4.Fields("DB001033").Value
                Rs3.Fields("DB001034").Value = Rs4.Fields("DB001034").Value
                Rs3.Fields("DB001035").Value = Rs4.Fields("DB001035").Value
                Rs3.Fields("DB001036").Value = Rs4.Fields("DB001036").Value

                'TITOLI
                Rs3.Fields("DB001051").Value = Rs4.Fields("DB001051").Value
                Rs3.Fields("DB001052").Value = Rs4.Fields("DB001052").Value

                Rs3.Fields("DB001054").Value = Rs4.Fields("DB001054").Value
                Rs3.Fields("DB001055").Value = Rs4.Fields("DB001055").Value

                'PRESTITI
                Rs3.Fields("DB001061").Value = Rs4.Fields("DB001061").Value
                Rs3.Fields("DB001062").Value = Rs4.Fields("DB001062").Value
                Rs3.Fields("DB001063").Value = Rs4.Fields("DB001063").Value
                Rs3.Fields("DB001064").Value = Rs4.Fields("DB001064").Value

                Rs3.Fields("DB001071").Value = Rs4.Fields("DB001071").Value
                Rs3.Fields("DB001072").Value = Rs4.Fields("DB001072").Value
                Rs3.Fields("DB001073").Value = Rs4.Fields("DB001073").Value
                Rs3.Fields("DB001074").Value = Rs4.Fields("DB001074").Value
                Rs3.Fields("DB001075").Value = Rs4.Fields("DB001075").Value

                Rs3.Fields("DB001081").Value = Rs4.Fields("DB001081").Value
                Rs3.Fields("DB001082").Value = Rs4.Fields("DB001082").Value
                Rs3.Fields("DB001083").Value = Rs4.Fields("DB001083").Value
                Rs3.Fields("DB001084").Value = Rs4.Fields("DB001084").Value
                Rs3.Fields("DB001085").Value = Rs4.Fields("DB001085").Value


                Rs3.Fields("DB001091").Value = Rs4.Fields("DB001091").Value
                Rs3.Fields("DB001092").Value = Rs4.Fields("DB001092").Value
                Rs3.Fields("DB001093").Value = Rs4.Fields("DB001093").Value

                Rs3.Fields("DB001094").Value = Rs4.Fields("DB001094").Value

                'TERRENI E/O FABB
                Rs3.Fields("DB001101").Value = Rs4.Fields("DB001101").Value
                Rs3.Fields("DB001102").Value = Rs4.Fields("DB001102").Value

                Rs3.Fields("DB001111").Value = Rs4.Fields("DB001111").Value
                Rs3.Fields("DB001112").Value = Rs4.Fields("DB001112").Value

                'SPESI AFFITTO
                Rs3.Fields("DB001121").Value = Rs4.Fields("DB001121").Value
                Rs3.Fields("DB001122").Value = Rs4.Fields("DB001122").Value
                Rs3.Fields("DB001123").Value = Rs4.Fields("DB001123").Value
                Rs3.Fields("DB001124").Value = Rs4.Fields("DB001124").Value
                Rs3.Fields("DB001125").Value = Rs4.Fields("DB001125").Value
                Rs3.Fields("DB001126").Value = Rs4.Fields("DB001126").Value
                Rs3.Fields("DB001127").Value = Rs4.Fields("DB001127").Value
                Rs3.Fields("DB001128").Value = Rs4.Fields("DB001128").Value

                'FABB STRUMENTALE
                Rs3.Fields("DB001131").Value = Rs4.Fields("DB001131").Value
                Rs3.Fields("DB001132").Value = Rs4.Fields("DB001132").Value
                Rs3.Fields("DB001133").Value = Rs4.Fields("DB001133").Value

                Rs3.Fields("DB001141").Value = Rs4.Fields("DB001141").Value
                Rs3.Fields("DB001142").Value = Rs4.Fields("DB001142").Value
                Rs3.Fields("DB001143").Value = Rs4.Fields("DB001143").Value

                Rs3.Fields("DB001151").Value = Rs4.Fields("DB001151").Value
                Rs3.Fields("DB001152").Value = Rs4.Fields("DB001152").Value
                Rs3.Fields("DB001153").Value = Rs4.Fields("DB001153").Value

                Rs3.Fields("DB001161").Value = Rs4.Fields("DB001161").Value
                Rs3.Fields("DB001162").Value = Rs4.Fields("DB001162").Value
                Rs3.Fields("DB001163").Value = Rs4.Fields("DB001163").Value
                Rs3.Fields("DB001164").Value = Rs4.Fields("DB001164").Value
                Rs3.Fields("DB001165").Value = Rs4.Fields("DB001165").Value
                Rs3.Fields("DB001166").Value = Rs4.Fields("DB001166").Value

                Rs3.Fields("DB001261").Value = Rs4.Fields("DB001261").Value
                Rs3.Fields("DB001262").Value = Rs4.Fields("DB001262").Value
                Rs3.Fields("DB001263").Value = Rs4.Fields("DB001263").Value
                Rs3.Fields("DB001264").Value = Rs4.Fields("DB001264").Value

                Rs3.Fields("DB001271").Value = Rs4.Fields("DB001271").Value
                Rs3.Fields("DB001272").Value = Rs4.Fields("DB001272").Value
                Rs3.Fields("DB001273").Value = Rs4.Fields("DB001273").Value
                Rs3.Fields("DB001274").Value = Rs4.Fields("DB001274").Value
                Rs3.Fields("DB001275").Value = Rs4.Fields("DB001275").Value


                Rs3.Fields("DB001281").Value = Rs4.Fields("DB001281").Value
                Rs3.Fields("DB001282").Value = Rs4.Fields("DB001282").Value
                Rs3.Fields("DB001283").Value = Rs4.Fields("DB001283").Value

                Rs3.Fields("DB001284").Value = Rs4.Fields("DB001284").Value

                Rs3.Fields("DB001285").Value = Rs4.Fields("DB001285").Value


                Rs3.Fields("DB001291").Value = Rs4.Fields("DB001291").Value
                Rs3.Fields("DB001292").Value = Rs4.Fields("DB001292").Value

                Rs3.Fields("DB001293").Value = Rs4.Fields("DB001293").Value

                Rs3.Fields("DB001294").Value = Rs4.Fields("DB001294").Value

                'TERRENI E/O FABB
                Rs3.Fields("DB001301").Value = Rs4.Fields("DB001301").Value
                Rs3.Fields("DB001302").Value = Rs4.Fields("DB001302").Value

                Rs3.Fields("DB001311").Value = Rs4.Fields("DB001311").Value
                Rs3.Fields("DB001312").Value = Rs4.Fields("DB001312").Value


                'SPESI AFFITTO
                Rs3.Fields("DB001321").Value = Rs4.Fields("DB001321").Value
                Rs3.Fields("DB001322").Value = Rs4.Fields("DB001322").Value

                Rs3.Fields("DB001323").Value = Rs4.Fields("DB001323").Value
                Rs3.Fields("DB001324").Value = Rs4.Fields("DB001324").Value
                Rs3.Fields("DB001325").Value = Rs4.Fields("DB001325").Value
                Rs3.Fields("DB001326").Value = Rs4.Fields("DB001326").Value
                Rs3.Fields("DB001327").Value = Rs4.Fields("DB001327").Value
                Rs3.Fields("DB001328").Value = Rs4.Fields("DB001328").Value

                'FABB STRUMENTALE
                Rs3.Fields("DB001331").Value = Rs4.Fields("DB001331").Value
                Rs3.Fields("DB001332").Value = Rs4.Fields("DB001332").Value

                Rs3.Fields("DB001333").Value = Rs4.Fields("DB001333").Value

                Rs3.Fields("DB001341").Value = Rs4.Fields("DB001341").Value
                Rs3.Fields("DB001342").Value = Rs4.Fields("DB001342").Value

                Rs3.Fields("DB001343").Value = Rs4.Fields("DB001343").Value

                Rs3.Fields("DB001344").Value = Rs4.Fields("DB001344").Value

                Rs3.Fields("DB001345").Value = Rs4.Fields("DB001345").Value

                Rs3.Fields("DB001346").Value = Rs4.Fields("DB001346").Value
                Rs3.Fields("DB001347").Value = Rs4.Fields("DB001347").Value

                Rs3.Fields("DB001348").Value = Rs4.Fields("DB001348").Value
                Rs3.Fields("DB001349").Value = Rs4.Fields("DB001349").Value
                Rs3.Fields("DB001350").Value = Rs4.Fields("DB001350").Value

                Rs3.Fields("DB001351").Value = Rs4.Fields("DB001351").Value

                Rs3.Fields("DB001352").Value = Rs4.Fields("DB001352").Value

                Rs3.Fields("DB001361").Value = Rs4.Fields("DB001361").Value
                Rs3.Fields("DB001362").Value = Rs4.Fields("DB001362").Value

                Rs3.Fields("DB001367").Value = Rs4.Fields("DB001367").Value

                Rs3.Fields("DB001369").Value = Rs4.Fields("DB001369").Value
                Rs3.Fields("DB001370").Value = Rs4.Fields("DB001370").Value

                Rs3.Fields("DB001371").Value = Rs4.Fields("DB001371").Value
                Rs3.Fields("DB001372").Value = Rs4.Fields("DB001372").Value

                Rs3.Fields("DB001373").Value = Rs4.Fields("DB001373").Value

                'AGGIUNTA 06 febbraio 2020
                Rs3.Fields("DB001374").Value = Rs4.Fields("DB001374").Value
                Rs3.Fields("DB001375").Value = Rs4.Fields("DB001375").Value

                Rs3.Fields("DB001376").Value = Rs4.Fields("DB001376").Value
                Rs3.Fields("DB001377").Value = Rs4.Fields("DB001377").Value

                'SPESI AFFITTO
                Rs3.Fields("DB001378").Value = Rs4.Fields("DB001378").Value
                Rs3.Fields("DB001379").Value = Rs4.Fields("DB001379").Value
                Rs3.Fields("DB001380").Value = Rs4.Fields("DB001380").Value
                Rs3.Fields("DB001381").Value = Rs4.Fields("DB001381").Value
                Rs3.Fields("DB001382").Value = Rs4.Fields("DB001382").Value
                Rs3.Fields("DB001383").Value = Rs4.Fields("DB001383").Value
                Rs3.Fields("DB001384").Value = Rs4.Fields("DB001384").Value
                Rs3.Fields("DB001385").Value = Rs4.Fields("DB001385").Value

                'SERV + FABB STRUM

                Rs3.Fields("DB001390").Value = Rs4.Fields("DB001390").Value
                Rs3.Fields("DB001391").Value = Rs4.Fields("DB001391").Value
                Rs3.Fields("DB001392").Value = Rs4.Fields("DB001392").Value
                Rs3.Fields("DB001393").Value = Rs4.Fields("DB001393").Value

                Rs3.Fields("DB001394").Value = Rs4.Fields("DB001394").Value

                'GESTIONE ZOOTECNICA
                Rs3.Fields("DB001397").Value = Rs4.Fields("DB001397").Value
                Rs3.Fields("DB001398").Value = Rs4.Fields("DB001398").Value
                Rs3.Fields("DB001399").Value = Rs4.Fields("DB001399").Value
                Rs3.Fields("DB001400").Value = Rs4.Fields("DB001400").Value

                'SERVIZI

                Rs3.Fields("DB001395").Value = Rs4.Fields("DB001395").Value

                Rs3.Fields("DB001403").Value = Rs4.Fields("DB001403").Value

                Rs3.Fields("DB001411").Value = Rs4.Fields("DB001411").Value
                Rs3.Fields("DB001412").Value = Rs4.Fields("DB001412").Value
                Rs3.Fields("DB001413").Value = Rs4.Fields("DB001413").Value

                'GESTIONE ZOOTECNICA
                Rs3.Fields("DB001415").Value = Rs4.Fields("DB001415").Value
                Rs3.Fields("DB001416").Value = Rs4.Fields("DB001416").Value
                Rs3.Fields("DB001417").Value = Rs4.Fields("DB001417").Value
                Rs3.Fields("DB001418").Value = Rs4.Fields("DB001418").Value
                Rs3.Fields("DB001419").Value = Rs4.Fields("DB001419").Value
                Rs3.Fields("DB001420").Value = Rs4.Fields("DB001420").Value
                Rs3.Fields("DB001421").Value = Rs4.Fields("DB001421").Value
                Rs3.Fields("DB001422").Value = Rs4.Fields("DB001422").Value
                Rs3.Fields("DB001423").Value = Rs4.Fields("DB001423").Value
                Rs3.Fields("DB001424").Value = Rs4.Fields("DB001424").Value
                Rs3.Fields("DB001425").Value = Rs4.Fields("DB001425").Value
                Rs3.Fields("DB001426").Value = Rs4.Fields("DB001426").Value
                Rs3.Fields("DB001427").Value = Rs4.Fields("DB001427").Value

                'AGG RIB PER TERRENI E/O FABB DA AFFITTO QUADRO DB

                Rs3.Fields("DB001431").Value = Rs4.Fields("DB001431").Value

                Rs3.Fields("DB001432").Value = Rs4.Fields("DB001432").Value
                Rs3.Fields("DB001433").Value = Rs4.Fields("DB001433").Value
                Rs3.Fields("DB001434").Value = Rs4.Fields("DB001434").Value

                'COMPATIBILITA INAIL

                Rs3.Fields("DB001435").Value = Rs4.Fields("DB001435").Value
                Rs3.Fields("DB001436").Value = Rs4.Fields("DB001436").Value
                Rs3.Fields("DB001437").Value = Rs4.Fields("DB001437").Value
                Rs3.Fields("DB001438").Value = Rs4.Fields("DB001438").Value
                Rs3.Fields("DB001439").Value = Rs4.Fields("DB001439").Value
                Rs3.Fields("DB001440").Value = Rs4.Fields("DB001440").Value
                Rs3.Fields("DB001441").Value = Rs4.Fields("DB001441").Value
                Rs3.Fields("DB001442").Value = Rs4.Fields("DB001442").Value
                Rs3.Fields("DB001443").Value = Rs4.Fields("DB001443").Value
                Rs3.Fields("DB001444").Value = Rs4.Fields("DB001444").Value

                'AGGIUNTI 06 FEBBRAIO 2020
                Rs3.Fields("DB001455").Value = Rs4.Fields("DB001455").Value
                Rs3.Fields("DB001456").Value = Rs4.Fields("DB001456").Value

                Rs3.Fields("DB001457").Value = Rs4.Fields("DB001457").Value
                Rs3.Fields("DB001458").Value = Rs4.Fields("DB001458").Value
                Rs3.Fields("DB001459").Value = Rs4.Fields("DB001459").Value


                Rs3.Fields("DB001461").Value = Rs4.Fields("DB001461").Value
                Rs3.Fields("DB001462").Value = Rs4.Fields("DB001462").Value
                Rs3.Fields("DB001463").Value = Rs4.Fields("DB001463").Value

                Rs3.Fields("DB001464").Value = Rs4.Fields("DB001464").Value

                Rs3.Fields("DB001465").Value = Rs4.Fields("DB001465").Value
                Rs3.Fields("DB001466").Value = Rs4.Fields("DB001466").Value
                Rs3.Fields("DB001467").Value = Rs4.Fields("DB001467").Value

                Rs3.Fields("DB001468").Value = Rs4.Fields("DB001468").Value
                Rs3.Fields("DB001469").Value = Rs4.Fields("DB001469").Value

                ' Update writes the G1 row with every DB value assigned above. A column that was
                ' never assigned keeps its default.
                Rs3.Update()

                ' This moves to the next G1 row of the same source taxpayer.
                Rs4.MoveNext()
            End While


            ' Both G1 cursors are closed before G2 is opened, and they are reopened for the next D
            ' row.
            Rs4.Close()
            Rs3.Close()


            ' G2 is opened on the whole table only for appending, like the other target cursors.
            Rs7.Open("SELECT * FROM G2", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
            Rs8.Open("SELECT * FROM G2 WHERE ID=" & IDcom & " AND PROGRESSIVO=" & Rs2.Fields("PROGRESSIVO").Value & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
            While Not Rs8.EOF
                Rs7.AddNew()

                ' The ID and PROGRESSIVO key pair is repeated for G2 so that these rows line up
                ' with the parent D row and with the other child tables.
                Rs7.Fields("ID").Value = IDcomAziendaPresente

                Rs7.Fields("PROGRESSIVO").Value = iProgressivo

                Rs7.Fields("CodiceAz").Value = Rs2.Fields("CodiceAz").Value

                Rs7.Fields("CF").Value = Rs8.Fields("CF").Value
                Rs7.Fields("MODULO").Value = Rs8.Fields("MODULO").Value

                ' G2 continues the DB numbering after the last G1 column, DB001469, starting here
                ' at DB001470.
                Rs7.Fields("DB001470").Value = Rs8.Fields("DB001470").Value
                Rs7.Fields("DB001471").Value = Rs8.Fields("DB001471").Value
                Rs7.Fields("DB001472").Value = Rs8.Fields("DB001472").Value
                Rs7.Fields("DB001473").Value = Rs8.Fields("DB001473").Value
                Rs7.Fields("DB001474").Value = Rs8.Fields("DB001474").Value
                Rs7.Fields("DB001475").Value = Rs8.Fields("DB001475").Value
                Rs7.Fields("DB001476").Value = Rs8.Fields("DB001476").Value
                Rs7.Fields("DB001477").Value = Rs8.Fields("DB001477").Value
                Rs7.Fields("DB001478").Value = Rs8.Fields("DB001478").Value
                Rs7.Fields("DB001479").Value = Rs8.Fields("DB001479").Value

                'ALIQ DETRAZ
                Rs7.Fields("DB001481").Value = Rs8.Fields("DB001481").Value
                Rs7.Fields("DB001482").Value = Rs8.Fields("DB001482").Value
                Rs7.Fields("DB001483").Value = Rs8.Fields("DB001483").Value
                Rs7.Fields("DB001484").Value = Rs8.Fields("DB001484").Value
                Rs7.Fields("DB001485").Value = Rs8.Fields("DB001485").Value
                Rs7.Fields("DB001486").Value = Rs8.Fields("DB001486").Value
                Rs7.Fields("DB001487").Value = Rs8.Fields("DB001487").Value
                Rs7.Fields("DB001488").Value = Rs8.Fields("DB001488").Value

                ' DB001A89 and DB001B89 carry a letter inside the number. They are two separate
                ' columns, and each needs its own line.
                Rs7.Fields("DB001A89").Value = Rs8.Fields("DB001A89").Value
                Rs7.Fields("DB001B89").Value = Rs8.Fields("DB001B89").Value

                'POSSESSO
                Rs7.Fields("DB001490").Value = Rs8.Fields("DB001490").Value
                Rs7.Fields("DB001491").Value = Rs8.Fields("DB001491").Value
                Rs7.Fields("DB001492").Value = Rs8.Fields("DB001492").Value
                Rs7.Fields("DB001493").Value = Rs8.Fields("DB001493").Value
                Rs7.Fields("DB001494").Value = Rs8.Fields("DB001494").Value
                Rs7.Fields("DB001495").Value = Rs8.Fields("DB001495").Value
                Rs7.Fields("DB001496").Value = Rs8.Fields("DB001496").Value
                Rs7.Fields("DB001497").Value = Rs8.Fields("DB001497").Value
                Rs7.Fields("DB001498").Value = Rs8.Fields("DB001498").Value
                Rs7.Fields("DB001499").Value = Rs8.Fields("DB001499").Value
                Rs7.Fields("DB001500").Value = Rs8.Fields("DB001500").Value
                Rs7.Fields("DB001501").Value = Rs8.Fields("DB001501").Value

                Rs7.Fields("DB001511").Value = Rs8.Fields("DB001511").Value
                Rs7.Fields("DB001512").Value = Rs8.Fields("DB001512").Value
                Rs7.Fields("DB001513").Value = Rs8.Fields("DB001513").Value
                Rs7.Fields("DB001514").Value = Rs8.Fields("DB001514").Value
                Rs7.Fields("DB001515").Value = Rs8.Fields("DB001515").Value
                Rs7.Fields("DB001516").Value = Rs8.Fields("DB001516").Value

                Rs7.Fields("DB001519").Value = Rs8.Fields("DB001519").Value
                Rs7.Fields("DB001520").Value = Rs8.Fields("DB001520").Value
                Rs7.Fields("DB001521").Value = Rs8.Fields("DB001521").Value
                Rs7.Fields("DB001522").Value = Rs8.Fields("DB001522").Value
                Rs7.Fields("DB001523").Value = Rs8.Fields("DB001523").Value
                Rs7.Fields("DB001524").Value = Rs8.Fields("DB001524").Value
                Rs7.Fields("DB001525").Value = Rs8.Fields("DB001525").Value
                Rs7.Fields("DB001526").Value = Rs8.Fields("DB001526").Value

                Rs7.Fields("DB001531").Value = Rs8.Fields("DB001531").Value
                Rs7.Fields("DB001532").Value = Rs8.Fields("DB001532").Value
                Rs7.Fields("DB001533").Value = Rs8.Fields("DB001533").Value
                Rs7.Fields("DB001534").Value = Rs8.Fields("DB001534").Value
                Rs7.Fields("DB001535").Value = Rs8.Fields("DB001535").Value
                Rs7.Fields("DB001536").Value = Rs8.Fields("DB001536").Value
                Rs7.Fields("DB001537").Value = Rs8.Fields("DB001537").Value
                Rs7.Fields("DB001538").Value = Rs8.Fields("DB001538").Value
                Rs7.Fields("DB001539").Value = Rs8.Fields("DB001539").Value
                Rs7.Fields("DB001540").Value = Rs8.Fields("DB001540").Value
                Rs7.Fields("DB001541").Value = Rs8.Fields("DB001541").Value
                Rs7.Fields("DB001542").Value = Rs8.Fields("DB001542").Value
                Rs7.Fields("DB001543").Value = Rs8.Fields("DB001543").Value
                Rs7.Fields("DB001544").Value = Rs8.Fields("DB001544").Value
                Rs7.Fields("DB001545").Value = Rs8.Fields("DB001545").Value
                Rs7.Fields("DB001546").Value = Rs8.Fields("DB001546").Value
                Rs7.Fields("DB001547").Value = Rs8.Fields("DB001547").Value
                Rs7.Fields("DB001548").Value = Rs8.Fields("DB001548").Value
                Rs7.Fields("DB001549").Value = Rs8.Fields("DB001549").Value
                Rs7.Fields("DB001550").Value = Rs8.Fields("DB001550").Value
                Rs7.Fields("DB001551").Value = Rs8.Fields("DB001551").Value
                Rs7.Fields("DB001552").Value = Rs8.Fields("DB001552").Value
                Rs7.Fields("DB001553").Value = Rs8.Fields("DB001553").Value
                Rs7.Fields("DB001554").Value = Rs8.Fields("DB001554").Value

                Rs7.Fields("DB001561").Value = Rs8.Fields("DB001561").Value
                Rs7.Fields("DB001562").Value = Rs8.Fields("DB001562").Value
                Rs7.Fields("DB001563").Value = Rs8.Fields("DB001563").Value
                Rs7.Fields("DB001564").Value = Rs8.Fields("DB001564").Value
                Rs7.Fields("DB001565").Value = Rs8.Fields("DB001565").Value
                Rs7.Fields("DB001566").Value = Rs8.Fields("DB001566").Value

                Rs7.Fields("DB001571").Value = Rs8.Fields("DB001571").Value
                Rs7.Fields("DB001572").Value = Rs8.Fields("DB001572").Value
                Rs7.Fields("DB001573").Value = Rs8.Fields("DB001573").Value
                Rs7.Fields("DB001574").Value = Rs8.Fields("DB001574").Value
                Rs7.Fields("DB001575").Value = Rs8.Fields("DB001575").Value
                Rs7.Fields("DB001576").Value = Rs8.Fields("DB001576").Value
                Rs7.Fields("DB001577").Value = Rs8.Fields("DB001577").Value
                Rs7.Fields("DB001578").Value = Rs8.Fields("DB001578").Value
                Rs7.Fields("DB001579").Value = Rs8.Fields("DB001579").Value
                Rs7.Fields("DB001580").Value = Rs8.Fields("DB001580").Value
                Rs7.Fields("DB001581").Value = Rs8.Fields("DB001581").Value
                Rs7.Fields("DB001582").Value = Rs8.Fields("DB001582").Value
                Rs7.Fields("DB001583").Value = Rs8.Fields("DB001583").Value

                Rs7.Fields("DB001591").Value = Rs8.Fields("DB001591").Value
                Rs7.Fields("DB001592").Value = Rs8.Fields("DB001592").Value
                Rs7.Fields("DB001593").Value = Rs8.Fields("DB001593").Value
                Rs7.Fields("DB001594").Value = Rs8.Fields("DB001594").Value
                Rs7.Fields("DB001595").Value = Rs8.Fields("DB001595").Value
                Rs7.Fields("DB001596").Value = Rs8.Fields("DB001596").Value
                Rs7.Fields("DB001597").Value = Rs8.Fields("DB001597").Value
                Rs7.Fields("DB001598").Value = Rs8.Fields("DB001598").Value
                Rs7.Fields("DB001599").Value = Rs8.Fields("DB001599").Value
                Rs7.Fields("DB001600").Value = Rs8.Fields("DB001600").Value
                Rs7.Fields("DB001601").Value = Rs8.Fields("DB001601").Value
                Rs7.Fields("DB001602").Value = Rs8.Fields("DB001602").Value
                Rs7.Fields("DB001603").Value = Rs8.Fields("DB001603").Value

                Rs7.Fields("DB001611").Value = Rs8.Fields("DB001611").Value
                Rs7.Fields("DB001612").Value = Rs8.Fields("DB001612").Value
                Rs7.Fields("DB001613").Value = Rs8.Fields("DB001613").Value
                Rs7.Fields("DB001614").Value = Rs8.Fields("DB001614").Value
                Rs7.Fields("DB001615").Value = Rs8.Fields("DB001615").Value
                Rs7.Fields("DB001616").Value = Rs8.Fields("DB001616").Value
                Rs7.Fields("DB001617").Value = Rs8.Fields("DB001617").Value
                Rs7.Fields("DB001618").Value = Rs8.Fields("DB001618").Value
                Rs7.Fields("DB001619").Value = Rs8.Fields("DB001619").Value
                Rs7.Fields("DB001620").Value = Rs8.Fields("DB001620").Value

                Rs7.Fields("DB001631").Value = Rs8.Fields("DB001631").Value
                Rs7.Fields("DB001632").Value = Rs8.Fields("DB001632").Value

                Rs7.Fields("DB001651").Value = Rs8.Fields("DB001651").Value
                Rs7.Fields("DB001652").Value = Rs8.Fields("DB001652").Value
                Rs7.Fields("DB001653").Value = Rs8.Fields("DB001653").Value
                Rs7.Fields("DB001654").Value = Rs8.Fields("DB001654").Value
                Rs7.Fields("DB001655").Value = Rs8.Fields("DB001655").Value
                Rs7.Fields("DB001656").Value = Rs8.Fields("DB001656").Value
                Rs7.Fields("DB001657").Value = Rs8.Fields("DB001657").Value
                Rs7.Fields("DB001658").Value = Rs8.Fields("DB001658").Value
                Rs7.Fields("DB001659").Value = Rs8.Fields("DB001659").Value
                Rs7.Fields("DB001660").Value = Rs8.Fields("DB001660").Value
                Rs7.Fields("DB001661").Value = Rs8.Fields("DB001661").Value
                Rs7.Fields("DB001662").Value = Rs8.Fields("DB001662").Value
                Rs7.Fields("DB001663").Value = Rs8.Fields("DB001663").Value

                Rs7.Fields("DB001681").Value = Rs8.Fields("DB001681").Value
                Rs7.Fields("DB001682").Value = Rs8.Fields("DB001682").Value
                Rs7.Fields("DB001683").Value = Rs8.Fields("DB001683").Value

                ' From the DB601 series only the 004 and 005 columns are copied here. Each of
                ' DB602 to DB609 gets 001, 004, 005, A07, B07 and 008 in this loop, and 010 in the
                ' G3 loop.
                Rs7.Fields("DB601004").Value = Rs8.Fields("DB601004").Value
                Rs7.Fields("DB601005").Value = Rs8.Fields("DB601005").Value


                ' The blocks from DB602 to DB609 repeat the same six suffixes, so a suffix added
                ' to the series needs one line in each of the eight blocks.
                Rs7.Fields("DB602001").Value = Rs8.Fields("DB602001").Value
                Rs7.Fields("DB602004").Value = Rs8.Fields("DB602004").Value
                Rs7.Fields("DB602005").Value = Rs8.Fields("DB602005").Value
                Rs7.Fields("DB602A07").Value = Rs8.Fields("DB602A07").Value
                Rs7.Fields("DB602B07").Value = Rs8.Fields("DB602B07").Value
                'ANNOTAZIONI
                Rs7.Fields("DB602008").Value = Rs8.Fields("DB602008").Value

                Rs7.Fields("DB603001").Value = Rs8.Fields("DB603001").Value
                Rs7.Fields("DB603004").Value = Rs8.Fields("DB603004").Value
                Rs7.Fields("DB603005").Value = Rs8.Fields("DB603005").Value
                Rs7.Fields("DB603A07").Value = Rs8.Fields("DB603A07").Value
                Rs7.Fields("DB603B07").Value = Rs8.Fields("DB603B07").Value
                'ANNOTAZIONI
                Rs7.Fields("DB603008").Value = Rs8.Fields("DB603008").Value

                Rs7.Fields("DB604001").Value = Rs8.Fields("DB604001").Value
                Rs7.Fields("DB604004").Value = Rs8.Fields("DB604004").Value
                Rs7.Fields("DB604005").Value = Rs8.Fields("DB604005").Value
                Rs7.Fields("DB604A07").Value = Rs8.Fields("DB604A07").Value
                Rs7.Fields("DB604B07").Value = Rs8.Fields("DB604B07").Value
                'ANNOTAZIONI
                Rs7.Fields("DB604008").Value = Rs8.Fields("DB604008").Value

                Rs7.Fields("DB605001").Value = Rs8.Fields("DB605001").Value
                Rs7.Fields("DB605004").Value = Rs8.Fields("DB605004").Value
                Rs7.Fields("DB605005").Value = Rs8.Fields("DB605005").Value
                Rs7.Fields("DB605A07").Value = Rs8.Fields("DB605A07").Value
                Rs7.Fields("DB605B07").Value = Rs8.Fields("DB605B07").Value
                'ANNOTAZIONI
                Rs7.Fields("DB605008").Value = Rs8.Fields("DB605008").Value

                Rs7.Fields("DB606001").Value = Rs8.Fields("DB606001").Value
                Rs7.Fields("DB606004").Value = Rs8.Fields("DB606004").Value
                Rs7.Fields("DB606005").Value = Rs8.Fields("DB606005").Value
                Rs7.Fields("DB606A07").Value = Rs8.Fields("DB606A07").Value
                Rs7.Fields("DB606B07").Value = Rs8.Fields("DB606B07").Value
                'ANNOTAZIONI
                Rs7.Fields("DB606008").Value = Rs8.Fields("DB606008").Value

                Rs7.Fields("DB607001").Value = Rs8.Fields("DB607001").Value
                Rs7.Fields("DB607004").Value = Rs8.Fields("DB607004").Value
                Rs7.Fields("DB607005").Value = Rs8.Fields("DB607005").Value
                Rs7.Fields("DB607A07").Value = Rs8.Fields("DB607A07").Value
                Rs7.Fields("DB607B07").Value = Rs8.Fields("DB607B07").Value
                'ANNOTAZIONI
                Rs7.Fields("DB607008").Value = Rs8.Fields("DB607008").Value

                Rs7.Fields("DB608001").Value = Rs8.Fields("DB608001").Value
                Rs7.Fields("DB608004").Value = Rs8.Fields("DB608004").Value
                Rs7.Fields("DB608005").Value = Rs8.Fields("DB608005").Value
                Rs7.Fields("DB608A07").Value = Rs8.Fields("DB608A07").Value
                Rs7.Fields("DB608B07").Value = Rs8.Fields("DB608B07").Value
                'ANNOTAZIONI
                Rs7.Fields("DB608008").Value = Rs8.Fields("DB608008").Value

                Rs7.Fields("DB609001").Value = Rs8.Fields("DB609001").Value
                Rs7.Fields("DB609004").Value = Rs8.Fields("DB609004").Value
                Rs7.Fields("DB609005").Value = Rs8.Fields("DB609005").Value
                Rs7.Fields("DB609A07").Value = Rs8.Fields("DB609A07").Value
                Rs7.Fields("DB609B07").Value = Rs8.Fields("DB609B07").Value
                'ANNOTAZIONI
                Rs7.Fields("DB609008").Value = Rs8.Fields("DB609008").Value

                ' The DB001 numbering resumes here, at DB001701, after the DB60n blocks.
                Rs7.Fields("DB001701").Value = Rs8.Fields("DB001701").Value
                Rs7.Fields("DB001702").Value = Rs8.Fields("DB001702").Value
                Rs7.Fields("DB001703").Value = Rs8.Fields("DB001703").Value
                Rs7.Fields("DB001704").Value = Rs8.Fields("DB001704").Value
                Rs7.Fields("DB001705").Value = Rs8.Fields("DB001705").Value
                Rs7.Fields("DB001706").Value = Rs8.Fields("DB001706").Value
                Rs7.Fields("DB001707").Value = Rs8.Fields("DB001707").Value
                Rs7.Fields("DB001708").Value = Rs8.Fields("DB001708").Value
                Rs7.Fields("DB001709").Value = Rs8.Fields("DB001709").Value
                Rs7.Fields("DB001710").Value = Rs8.Fields("DB001710").Value
                Rs7.Fields("DB001711").Value = Rs8.Fields("DB001711").Value
                Rs7.Fields("DB001712").Value = Rs8.Fields("DB001712").Value
                Rs7.Fields("DB001713").Value = Rs8.Fields("DB001713").Value

                Rs7.Fields("DB001741").Value = Rs8.Fields("DB001741").Value
                Rs7.Fields("DB001742").Value = Rs8.Fields("DB001742").Value
                Rs7.Fields("DB001743").Value = Rs8.Fields("DB001743").Value
                Rs7.Fields("DB001744").Value = Rs8.Fields("DB001744").Value
                Rs7.Fields("DB001745").Value = Rs8.Fields("DB001745").Value
                Rs7.Fields("DB001746").Value = Rs8.Fields("DB001746").Value

                Rs7.Fields("DB001761").Value = Rs8.Fields("DB001761").Value
                Rs7.Fields("DB001762").Value = Rs8.Fields("DB001762").Value
                Rs7.Fields("DB001763").Value = Rs8.Fields("DB001763").Value
                Rs7.Fields("DB001764").Value = Rs8.Fields("DB001764").Value
                Rs7.Fields("DB001765").Value = Rs8.Fields("DB001765").Value
                Rs7.Fields("DB001766").Value = Rs8.Fields("DB001766").Value

                Rs7.Fields("DB001771").Value = Rs8.Fields("DB001771").Value
                Rs7.Fields("DB001772").Value = Rs8.Fields("DB001772").Value
                Rs7.Fields("DB001773").Value = Rs8.Fields("DB001773").Value
                Rs7.Fields("DB001774").Value = Rs8.Fields("DB001774").Value
                Rs7.Fields("DB001775").Value = Rs8.Fields("DB001775").Value

                Rs7.Fields("DB001781").Value = Rs8.Fields("DB001781").Value
                Rs7.Fields("DB001782").Value = Rs8.Fields("DB001782").Value
                Rs7.Fields("DB001783").Value = Rs8.Fields("DB001783").Value
                Rs7.Fields("DB001784").Value = Rs8.Fields("DB001784").Value
                Rs7.Fields("DB001785").Value = Rs8.Fields("DB001785").Value
                Rs7.Fields("DB001786").Value = Rs8.Fields("DB001786").Value

                ' The first DC range, DC001001 to DC001023, is copied through the G2 pair.
                Rs7.Fields("DC001001").Value = Rs8.Fields("DC001001").Value
                Rs7.Fields("DC001002").Value = Rs8.Fields("DC001002").Value
                Rs7.Fields("DC001003").Value = Rs8.Fields("DC001003").Value
                Rs7.Fields("DC001004").Value = Rs8.Fields("DC001004").Value
                Rs7.Fields("DC001005").Value = Rs8.Fields("DC001005").Value
                Rs7.Fields("DC001006").Value = Rs8.Fields("DC001006").Value
                Rs7.Fields("DC001007").Value = Rs8.Fields("DC001007").Value
                Rs7.Fields("DC001008").Value = Rs8.Fields("DC001008").Value
                Rs7.Fields("DC001009").Value = Rs8.Fields("DC001009").Value
                Rs7.Fields("DC001010").Value = Rs8.Fields("DC001010").Value
                Rs7.Fields("DC001011").Value = Rs8.Fields("DC001011").Value
                Rs7.Fields("DC001012").Value = Rs8.Fields("DC001012").Value

                ' DC001A13 and DC001B13 sit between DC001012 and DC001014 and are copied like any
                ' other column.
                Rs7.Fields("DC001A13").Value = Rs8.Fields("DC001A13").Value
                Rs7.Fields("DC001B13").Value = Rs8.Fields("DC001B13").Value

                Rs7.Fields("DC001014").Value = Rs8.Fields("DC001014").Value
                Rs7.Fields("DC001015").Value = Rs8.Fields("DC001015").Value
                Rs7.Fields("DC001016").Value = Rs8.Fields("DC001016").Value
                Rs7.Fields("DC001017").Value = Rs8.Fields("DC001017").Value
                Rs7.Fields("DC001018").Value = Rs8.Fields("DC001018").Value
                Rs7.Fields("DC001019").Value = Rs8.Fields("DC001019").Value
                Rs7.Fields("DC001020").Value = Rs8.Fields("DC001020").Value
                Rs7.Fields("DC001021").Value = Rs8.Fields("DC001021").Value
                Rs7.Fields("DC001022").Value = Rs8.Fields("DC001022").Value
                Rs7.Fields("DC001023").Value = Rs8.Fields("DC001023").Value


                ' One G2 row is written per source G2 row, carrying the parent's new PROGRESSIVO.
                Rs7.Update()

                Rs8.MoveNext()
            End While


            ' The G2 pair is closed here so that the next D row can reopen it.
            Rs8.Close()
            Rs7.Close()


            ' The G3 source is selected by the same source ID and PROGRESSIVO as the earlier child
            ' tables.
            Rs9.Open("SELECT * FROM G3", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
            Rs10.Open("SELECT * FROM G3 WHERE ID=" & IDcom & " AND PROGRESSIVO=" & Rs2.Fields("PROGRESSIVO").Value & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
            While Not Rs10.EOF
                Rs9.AddNew()

                Rs9.Fields("ID").Value = IDcomAziendaPresente

                Rs9.Fields("PROGRESSIVO").Value = iProgressivo

                Rs9.Fields("CodiceAz").Value = Rs2.Fields("CodiceAz").Value

                Rs9.Fields("CF").Value = Rs10.Fields("CF").Value
                Rs9.Fields("MODULO").Value = Rs10.Fields("MODULO").Value

                ' DC columns are split across three tables. DC001001 to DC001023 are in G2,
                ' DC001024 to DC001052 and DC001074 to DC001096 are here in G3, and DC001053 to
                ' DC001073 are in G4. A DC column added to one of these tables has to be copied in
                ' that table's loop.
                Rs9.Fields("DC001024").Value = Rs10.Fields("DC001024").Value
                Rs9.Fields("DC001025").Value = Rs10.Fields("DC001025").Value
                Rs9.Fields("DC001026").Value = Rs10.Fields("DC001026").Value
                Rs9.Fields("DC001027").Value = Rs10.Fields("DC001027").Value
                Rs9.Fields("DC001028").Value = Rs10.Fields("DC001028").Value
                Rs9.Fields("DC001029").Value = Rs10.Fields("DC001029").Value
                Rs9.Fields("DC001030").Value = Rs10.Fields("DC001030").Value
                Rs9.Fields("DC001031").Value = Rs10.Fields("DC001031").Value
                Rs9.Fields("DC001032").Value = Rs10.Fields("DC001032").Value

                Rs9.Fields("DC001033").Value = Rs10.Fields("DC001033").Value
                Rs9.Fields("DC001034").Value = Rs10.Fields("DC001034").Value
                Rs9.Fields("DC001035").Value = Rs10.Fields("DC001035").Value
                Rs9.Fields("DC001036").Value = Rs10.Fields("DC001036").Value
                Rs9.Fields("DC001037").Value = Rs10.Fields("DC001037").Value
                Rs9.Fields("DC001038").Value = Rs10.Fields("DC001038").Value
                Rs9.Fields("DC001039").Value = Rs10.Fields("DC001039").Value

                ' DB602010 to DB609010 are columns of G3, while the other DB602 to DB609 fields
                ' are copied through G2. Fields() raises an error for a name its recordset does
                ' not have, so each column must be copied through the recordset of the table that
                ' holds it.
                Rs9.Fields("DB602010").Value = Rs10.Fields("DB602010").Value
                Rs9.Fields("DB603010").Value = Rs10.Fields("DB603010").Value
                Rs9.Fields("DB604010").Value = Rs10.Fields("DB604010").Value
                Rs9.Fields("DB605010").Value = Rs10.Fields("DB605010").Value
                Rs9.Fields("DB606010").Value = Rs10.Fields("DB606010").Value
                Rs9.Fields("DB607010").Value = Rs10.Fields("DB607010").Value
                Rs9.Fields("DB608010").Value = Rs10.Fields("DB608010").Value
                Rs9.Fields("DB609010").Value = Rs10.Fields("DB609010").Value

                Rs9.Fields("DC001040").Value = Rs10.Fields("DC001040").Value
                Rs9.Fields("DC001041").Value = Rs10.Fields("DC001041").Value
                Rs9.Fields("DC001042").Value = Rs10.Fields("DC001042").Value
                Rs9.Fields("DC001043").Value = Rs10.Fields("DC001043").Value
                Rs9.Fields("DC001044").Value = Rs10.Fields("DC001044").Value
                Rs9.Fields("DC001045").Value = Rs10.Fields("DC001045").Value
                Rs9.Fields("DC001046").Value = Rs10.Fields("DC001046").Value
                Rs9.Fields("DC001047").Value = Rs10.Fields("DC001047").Value
                Rs9.Fields("DC001048").Value = Rs10.Fields("DC001048").Value
                Rs9.Fields("DC001049").Value = Rs10.Fields("DC001049").Value
                Rs9.Fields("DC001050").Value = Rs10.Fields("DC001050").Value
                Rs9.Fields("DC001051").Value = Rs10.Fields("DC001051").Value

                Rs9.Fields("DC001052").Value = Rs10.Fields("DC001052").Value

                Rs9.Fields("DC001074").Value = Rs10.Fields("DC001074").Value
                Rs9.Fields("DC001075").Value = Rs10.Fields("DC001075").Value
                Rs9.Fields("DC001076").Value = Rs10.Fields("DC001076").Value
                Rs9.Fields("DC001077").Value = Rs10.Fields("DC001077").Value
                Rs9.Fields("DC001078").Value = Rs10.Fields("DC001078").Value
                Rs9.Fields("DC001079").Value = Rs10.Fields("DC001079").Value
                Rs9.Fields("DC001080").Value = Rs10.Fields("DC001080").Value
                Rs9.Fields("DC001081").Value = Rs10.Fields("DC001081").Value
                Rs9.Fields("DC001082").Value = Rs10.Fields("DC001082").Value
                Rs9.Fields("DC001083").Value = Rs10.Fields("DC001083").Value

                Rs9.Fields("DC001084").Value = Rs10.Fields("DC001084").Value
                Rs9.Fields("DC001085").Value = Rs10.Fields("DC001085").Value
                Rs9.Fields("DC001086").Value = Rs10.Fields("DC001086").Value

                Rs9.Fields("DC001091").Value = Rs10.Fields("DC001091").Value
                Rs9.Fields("DC001092").Value = Rs10.Fields("DC001092").Value
                Rs9.Fields("DC001093").Value = Rs10.Fields("DC001093").Value

                Rs9.Fields("DC001094").Value = Rs10.Fields("DC001094").Value
                Rs9.Fields("DC001095").Value = Rs10.Fields("DC001095").Value
                Rs9.Fields("DC001096").Value = Rs10.Fields("DC001096").Value

                ' DF001801 to DF001920 are copied next. At positions 20, 21, 22, 35, 36, 37, 57,
                ' 58, 59, 75, 83, 96 and 97 the list has an A column and a B column instead of a
                ' plain number, and both are copied.
                Rs9.Fields("DF001801").Value = Rs10.Fields("DF001801").Value
                Rs9.Fields("DF001802").Value = Rs10.Fields("DF001802").Value
                Rs9.Fields("DF001803").Value = Rs10.Fields("DF001803").Value
                Rs9.Fields("DF001804").Value = Rs10.Fields("DF001804").Value
                Rs9.Fields("DF001805").Value = Rs10.Fields("DF001805").Value
                Rs9.Fields("DF001806").Value = Rs10.Fields("DF001806").Value
                Rs9.Fields("DF001807").Value = Rs10.Fields("DF001807").Value
                Rs9.Fields("DF001808").Value = Rs10.Fields("DF001808").Value
                Rs9.Fields("DF001809").Value = Rs10.Fields("DF001809").Value
                Rs9.Fields("DF001810").Value = Rs10.Fields("DF001810").Value
                Rs9.Fields("DF001811").Value = Rs10.Fields("DF001811").Value
                Rs9.Fields("DF001812").Value = Rs10.Fields("DF001812").Value
                Rs9.Fields("DF001813").Value = Rs10.Fields("DF001813").Value
                Rs9.Fields("DF001814").Value = Rs10.Fields("DF001814").Value
                Rs9.Fields("DF001815").Value = Rs10.Fields("DF001815").Value
                Rs9.Fields("DF001816").Value = Rs10.Fields("DF001816").Value
                Rs9.Fields("DF001817").Value = Rs10.Fields("DF001817").Value
                Rs9.Fields("DF001818").Value = Rs10.Fields("DF001818").Value
                Rs9.Fields("DF001819").Value = Rs10.Fields("DF001819").Value

                Rs9.Fields("DF001A20").Value = Rs10.Fields("DF001A20").Value
                Rs9.Fields("DF001B20").Value = Rs10.Fields("DF001B20").Value
                Rs9.Fields("DF001A21").Value = Rs10.Fields("DF001A21").Value
                Rs9.Fields("DF001B21").Value = Rs10.Fields("DF001B21").Value
                Rs9.Fields("DF001A22").Value = Rs10.Fields("DF001A22").Value
                Rs9.Fields("DF001B22").Value = Rs10.Fields("DF001B22").Value

                Rs9.Fields("DF001823").Value = Rs10.Fields("DF001823").Value
                Rs9.Fields("DF001824").Value = Rs10.Fields("DF001824").Value
                Rs9.Fields("DF001825").Value = Rs10.Fields("DF001825").Value
                Rs9.Fields("DF001826").Value = Rs10.Fields("DF001826").Value
                Rs9.Fields("DF001827").Value = Rs10.Fields("DF001827").Value
                Rs9.Fields("DF001828").Value = Rs10.Fields("DF001828").Value
                Rs9.Fields("DF001829").Value = Rs10.Fields("DF001829").Value
                Rs9.Fields("DF001830").Value = Rs10.Fields("DF001830").Value
                Rs9.Fields("DF001831").Value = Rs10.Fields("DF001831").Value
                Rs9.Fields("DF001832").Value = Rs10.Fields("DF001832").Value
                Rs9.Fields("DF001833").Value = Rs10.Fields("DF001833").Value
                Rs9.Fields("DF001834").Value = Rs10.Fields("DF001834").Value

                Rs9.Fields("DF001A35").Value = Rs10.Fields("DF001A35").Value
                Rs9.Fields("DF001B35").Value = Rs10.Fields("DF001B35").Value
                Rs9.Fields("DF001A36").Value = Rs10.Fields("DF001A36").Value
                Rs9.Fields("DF001B36").Value = Rs10.Fields("DF001B36").Value
                Rs9.Fields("DF001A37").Value = Rs10.Fields("DF001A37").Value
                Rs9.Fields("DF001B37").Value = Rs10.Fields("DF001B37").Value
                Rs9.Fields("DF001838").Value = Rs10.Fields("DF001838").Value
                Rs9.Fields("DF001839").Value = Rs10.Fields("DF001839").Value
                Rs9.Fields("DF001840").Value = Rs10.Fields("DF001840").Value
                Rs9.Fields("DF001841").Value = Rs10.Fields("DF001841").Value
                Rs9.Fields("DF001842").Value = Rs10.Fields("DF001842").Value
                Rs9.Fields("DF001843").Value = Rs10.Fields("DF001843").Value
                Rs9.Fields("DF001844").Value = Rs10.Fields("DF001844").Value
                Rs9.Fields("DF001845").Value = Rs10.Fields("DF001845").Value
                Rs9.Fields("DF001846").Value = Rs10.Fields("DF001846").Value
                Rs9.Fields("DF001847").Value = Rs10.Fields("DF001847").Value
                Rs9.Fields("DF001848").Value = Rs10.Fields("DF001848").Value
                Rs9.Fields("DF001849").Value = Rs10.Fields("DF001849").Value
                Rs9.Fields("DF001850").Value = Rs10.Fields("DF001850").Value
                Rs9.Fields("DF001851").Value = Rs10.Fields("DF001851").Value
                Rs9.Fields("DF001852").Value = Rs10.Fields("DF001852").Value
                Rs9.Fields("DF001853").Value = Rs10.Fields("DF001853").Value
                Rs9.Fields("DF001854").Value = Rs10.Fields("DF001854").Value
                Rs9.Fields("DF001855").Value = Rs10.Fields("DF001855").Value
                Rs9.Fields("DF001856").Value = Rs10.Fields("DF001856").Value

                Rs9.Fields("DF001A57").Value = Rs10.Fields("DF001A57").Value
                Rs9.Fields("DF001B57").Value = Rs10.Fields("DF001B57").Value
                Rs9.Fields("DF001A58").Value = Rs10.Fields("DF001A58").Value
                Rs9.Fields("DF001B58").Value = Rs10.Fields("DF001B58").Value
                Rs9.Fields("DF001A59").Value = Rs10.Fields("DF001A59").Value
                Rs9.Fields("DF001B59").Value = Rs10.Fields("DF001B59").Value

                Rs9.Fields("DF001860").Value = Rs10.Fields("DF001860").Value
                Rs9.Fields("DF001861").Value = Rs10.Fields("DF001861").Value
                Rs9.Fields("DF001862").Value = Rs10.Fields("DF001862").Value
                Rs9.Fields("DF001863").Value = Rs10.Fields("DF001863").Value
                Rs9.Fields("DF001864").Value = Rs10.Fields("DF001864").Value
                Rs9.Fields("DF001865").Value = Rs10.Fields("DF001865").Value
                Rs9.Fields("DF001866").Value = Rs10.Fields("DF001866").Value
                Rs9.Fields("DF001867").Value = Rs10.Fields("DF001867").Value
                Rs9.Fields("DF001868").Value = Rs10.Fields("DF001868").Value
                Rs9.Fields("DF001869").Value = Rs10.Fields("DF001869").Value
                Rs9.Fields("DF001870").Value = Rs10.Fields("DF001870").Value
                Rs9.Fields("DF001871").Value = Rs10.Fields("DF001871").Value
                Rs9.Fields("DF001872").Value = Rs10.Fields("DF001872").Value
                Rs9.Fields("DF001873").Value = Rs10.Fields("DF001873").Value

                Rs9.Fields("DF001874").Value = Rs10.Fields("DF001874").Value

                Rs9.Fields("DF001A75").Value = Rs10.Fields("DF001A75").Value
                Rs9.Fields("DF001B75").Value = Rs10.Fields("DF001B75").Value


                Rs9.Fields("DF001876").Value = Rs10.Fields("DF001876").Value
                Rs9.Fields("DF001877").Value = Rs10.Fields("DF001877").Value
                Rs9.Fields("DF001878").Value = Rs10.Fields("DF001878").Value
                Rs9.Fields("DF001879").Value = Rs10.Fields("DF001879").Value
                Rs9.Fields("DF001880").Value = Rs10.Fields("DF001880").Value
                Rs9.Fields("DF001881").Value = Rs10.Fields("DF001881").Value
                Rs9.Fields("DF001882").Value = Rs10.Fields("DF001882").Value

                Rs9.Fields("DF001A83").Value = Rs10.Fields("DF001A83").Value
                Rs9.Fields("DF001B83").Value = Rs10.Fields("DF001B83").Value


                Rs9.Fields("DF001884").Value = Rs10.Fields("DF001884").Value
                Rs9.Fields("DF001885").Value = Rs10.Fields("DF001885").Value
                Rs9.Fields("DF001886").Value = Rs10.Fields("DF001886").Value
                Rs9.Fields("DF001887").Value = Rs10.Fields("DF001887").Value
                Rs9.Fields("DF001888").Value = Rs10.Fields("DF001888").Value
                Rs9.Fields("DF001889").Value = Rs10.Fields("DF001889").Value
                Rs9.Fields("DF001890").Value = Rs10.Fields("DF001890").Value
                Rs9.Fields("DF001891").Value = Rs10.Fields("DF001891").Value
                Rs9.Fields("DF001892").Value = Rs10.Fields("DF001892").Value
                Rs9.Fields("DF001893").Value = Rs10.Fields("DF001893").Value
                Rs9.Fields("DF001894").Value = Rs10.Fields("DF001894").Value
                Rs9.Fields("DF001895").Value = Rs10.Fields("DF001895").Value

                Rs9.Fields("DF001A96").Value = Rs10.Fields("DF001A96").Value
                Rs9.Fields("DF001B96").Value = Rs10.Fields("DF001B96").Value

                Rs9.Fields("DF001A97").Value = Rs10.Fields("DF001A97").Value
                Rs9.Fields("DF001B97").Value = Rs10.Fields("DF001B97").Value

                Rs9.Fields("DF001898").Value = Rs10.Fields("DF001898").Value
                Rs9.Fields("DF001899").Value = Rs10.Fields("DF001899").Value
                Rs9.Fields("DF001900").Value = Rs10.Fields("DF001900").Value
                Rs9.Fields("DF001901").Value = Rs10.Fields("DF001901").Value
                Rs9.Fields("DF001902").Value = Rs10.Fields("DF001902").Value
                Rs9.Fields("DF001903").Value = Rs10.Fields("DF001903").Value
                Rs9.Fields("DF001904").Value = Rs10.Fields("DF001904").Value
                Rs9.Fields("DF001905").Value = Rs10.Fields("DF001905").Value
                Rs9.Fields("DF001906").Value = Rs10.Fields("DF001906").Value
                Rs9.Fields("DF001907").Value = Rs10.Fields("DF001907").Value
                Rs9.Fields("DF001908").Value = Rs10.Fields("DF001908").Value
                Rs9.Fields("DF001909").Value = Rs10.Fields("DF001909").Value
                Rs9.Fields("DF001910").Value = Rs10.Fields("DF001910").Value
                Rs9.Fields("DF001911").Value = Rs10.Fields("DF001911").Value
                Rs9.Fields("DF001912").Value = Rs10.Fields("DF001912").Value
                Rs9.Fields("DF001913").Value = Rs10.Fields("DF001913").Value
                Rs9.Fields("DF001914").Value = Rs10.Fields("DF001914").Value
                Rs9.Fields("DF001915").Value = Rs10.Fields("DF001915").Value
                Rs9.Fields("DF001916").Value = Rs10.Fields("DF001916").Value
                Rs9.Fields("DF001917").Value = Rs10.Fields("DF001917").Value

                Rs9.Fields("DF001920").Value = Rs10.Fields("DF001920").Value

                ' DN001001 to DN001054, 54 columns in all, are copied through the G3 pair, one
                ' line each.
                Rs9.Fields("DN001001").Value = Rs10.Fields("DN001001").Value
                Rs9.Fields("DN001002").Value = Rs10.Fields("DN001002").Value
                Rs9.Fields("DN001003").Value = Rs10.Fields("DN001003").Value
                Rs9.Fields("DN001004").Value = Rs10.Fields("DN001004").Value
                Rs9.Fields("DN001005").Value = Rs10.Fields("DN001005").Value
                Rs9.Fields("DN001006").Value = Rs10.Fields("DN001006").Value
                Rs9.Fields("DN001007").Value = Rs10.Fields("DN001007").Value
                Rs9.Fields("DN001008").Value = Rs10.Fields("DN001008").Value
                Rs9.Fields("DN001009").Value = Rs10.Fields("DN001009").Value
                Rs9.Fields("DN001010").Value = Rs10.Fields("DN001010").Value
                Rs9.Fields("DN001011").Value = Rs10.Fields("DN001011").Value
                Rs9.Fields("DN001012").Value = Rs10.Fields("DN001012").Value
                Rs9.Fields("DN001013").Value = Rs10.Fields("DN001013").Value
                Rs9.Fields("DN001014").Value = Rs10.Fields("DN001014").Value
                Rs9.Fields("DN001015").Value = Rs10.Fields("DN001015").Value
                Rs9.Fields("DN001016").Value = Rs10.Fields("DN001016").Value
                Rs9.Fields("DN001017").Value = Rs10.Fields("DN001017").Value
                Rs9.Fields("DN001018").Value = Rs10.Fields("DN001018").Value
                Rs9.Fields("DN001019").Value = Rs10.Fields("DN001019").Value
                Rs9.Fields("DN001020").Value = Rs10.Fields("DN001020").Value
                Rs9.Fields("DN001021").Value = Rs10.Fields("DN001021").Value
                Rs9.Fields("DN001022").Value = Rs10.Fields("DN001022").Value
                Rs9.Fields("DN001023").Value = Rs10.Fields("DN001023").Value
                Rs9.Fields("DN001024").Value = Rs10.Fields("DN001024").Value
                Rs9.Fields("DN001025").Value = Rs10.Fields("DN001025").Value
                Rs9.Fields("DN001026").Value = Rs10.Fields("DN001026").Value
                Rs9.Fields("DN001027").Value = Rs10.Fields("DN001027").Value
                Rs9.Fields("DN001028").Value = Rs10.Fields("DN001028").Value
                Rs9.Fields("DN001029").Value = Rs10.Fields("DN001029").Value
                Rs9.Fields("DN001030").Value = Rs10.Fields("DN001030").Value
                Rs9.Fields("DN001031").Value = Rs10.Fields("DN001031").Value
                Rs9.Fields("DN001032").Value = Rs10.Fields("DN001032").Value
                Rs9.Fields("DN001033").Value = Rs10.Fields("DN001033").Value
                Rs9.Fields("DN001034").Value = Rs10.Fields("DN001034").Value
                Rs9.Fields("DN001035").Value = Rs10.Fields("DN001035").Value
                Rs9.Fields("DN001036").Value = Rs10.Fields("DN001036").Value
                Rs9.Fields("DN001037").Value = Rs10.Fields("DN001037").Value

                Rs9.Fields("DN001038").Value = Rs10.Fields("DN001038").Value
                Rs9.Fields("DN001039").Value = Rs10.Fields("DN001039").Value
                Rs9.Fields("DN001040").Value = Rs10.Fields("DN001040").Value
                Rs9.Fields("DN001041").Value = Rs10.Fields("DN001041").Value
                Rs9.Fields("DN001042").Value = Rs10.Fields("DN001042").Value
                Rs9.Fields("DN001043").Value = Rs10.Fields("DN001043").Value
                Rs9.Fields("DN001044").Value = Rs10.Fields("DN001044").Value
                Rs9.Fields("DN001045").Value = Rs10.Fields("DN001045").Value
                Rs9.Fields("DN001046").Value = Rs10.Fields("DN001046").Value
                Rs9.Fields("DN001047").Value = Rs10.Fields("DN001047").Value
                Rs9.Fields("DN001048").Value = Rs10.Fields("DN001048").Value
                Rs9.Fields("DN001049").Value = Rs10.Fields("DN001049").Value
                Rs9.Fields("DN001050").Value = Rs10.Fields("DN001050").Value
                Rs9.Fields("DN001051").Value = Rs10.Fields("DN001051").Value
                Rs9.Fields("DN001052").Value = Rs10.Fields("DN001052").Value
                Rs9.Fields("DN001053").Value = Rs10.Fields("DN001053").Value
                Rs9.Fields("DN001054").Value = Rs10.Fields("DN001054").Value

                ' This single Update writes the DC, DB60n010, DF and DN values of one G3 row
                ' together.
                Rs9.Update()

                Rs10.MoveNext()
            End While

            ' After this Close, G4 is the only child table left for this taxpayer.
            Rs10.Close()
            Rs9.Close()

            ' Apart from the key columns, CF and MODULO, this loop copies only DC001053 to
            ' DC001073.
            Rs11.Open("SELECT * FROM G4", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockOptimistic)
            Rs12.Open("SELECT * FROM G4 WHERE ID=" & IDcom & " AND PROGRESSIVO=" & Rs2.Fields("PROGRESSIVO").Value & "", Base, CursorTypeEnum.adOpenKeyset, LockTypeEnum.adLockReadOnly)
            While Not Rs12.EOF
                Rs11.AddNew()

                Rs11.Fields("ID").Value = IDcomAziendaPresente

                Rs11.Fields("PROGRESSIVO").Value = iProgressivo

                Rs11.Fields("CodiceAz").Value = Rs2.Fields("CodiceAz").Value

                Rs11.Fields("CF").Value = Rs12.Fields("CF").Value
                Rs11.Fields("MODULO").Value = Rs12.Fields("MODULO").Value
                ' DC001053 to DC001073 fall numerically between the two G3 ranges but are copied
                ' here through the G4 pair, Rs12 into Rs11.
                Rs11.Fields("DC001053").Value = Rs12.Fields("DC001053").Value
                Rs11.Fields("DC001054").Value = Rs12.Fields("DC001054").Value
                Rs11.Fields("DC001055").Value = Rs12.Fields("DC001055").Value
                Rs11.Fields("DC001056").Value = Rs12.Fields("DC001056").Value
                Rs11.Fields("DC001057").Value = Rs12.Fields("DC001057").Value
                Rs11.Fields("DC001058").Value = Rs12.Fields("DC001058").Value
                Rs11.Fields("DC001059").Value = Rs12.Fields("DC001059").Value
                Rs11.Fields("DC001060").Value = Rs12.Fields("DC001060").Value
                Rs11.Fields("DC001061").Value = Rs12.Fields("DC001061").Value
                Rs11.Fields("DC001062").Value = Rs12.Fields("DC001062").Value
                Rs11.Fields("DC001063").Value = Rs12.Fields("DC001063").Value
                Rs11.Fields("DC001064").Value = Rs12.Fields("DC001064").Value
                Rs11.Fields("DC001065").Value = Rs12.Fields("DC001065").Value
                Rs11.Fields("DC001066").Value = Rs12.Fields("DC001066").Value
                Rs11.Fields("DC001067").Value = Rs12.Fields("DC001067").Value
                Rs11.Fields("DC001068").Value = Rs12.Fields("DC001068").Value
                Rs11.Fields("DC001069").Value = Rs12.Fields("DC001069").Value
                Rs11.Fields("DC001070").Value = Rs12.Fields("DC001070").Value
                Rs11.Fields("DC001071").Value = Rs12.Fields("DC001071").Value
                Rs11.Fields("DC001072").Value = Rs12.Fields("DC001072").Value
                Rs11.Fields("DC001073").Value = Rs12.Fields("DC001073").Value

                ' Update writes the G4 row, which is the last child row written for the current
                ' taxpayer.
                Rs11.Update()

                Rs12.MoveNext()
            End While

            ' The G4 pair is closed before iProgressivo advances, so the next D row finds all
            ' twelve child cursors closed.
            Rs12.Close()
            Rs11.Close()

            ' The counter moves on only after all six child tables have been copied for this D
            ' row, so every child row written above carries its parent's PROGRESSIVO. Moving this
            ' increment before the child loops would attach the children to the next taxpayer's
            ' number.
            iProgressivo = iProgressivo + 1


            ' The loop moves to the next source taxpayer only after its children are copied,
            ' because every child query reads Rs2's current PROGRESSIVO.
            Rs2.MoveNext()
        End While


        ' Rs2 and Rs1 stay open across the whole loop. Rs2 supplies PROGRESSIVO and CodiceAz to
        ' every child copy, and Rs1 receives one row per source row.
        Rs2.Close()
        ' By now every row added through Rs1 has been passed to Update inside the loop.
        Rs1.Close()


        ' The source rows are removed only after every table has been read and copied; calling
        ' this before the loop would leave nothing to copy. When any step has failed, the source
        ' rows are kept.
        If Not bErrore Then
            ' This receives the source ID IDcom, the same ID that every read query in this method
            ' filtered on, and not the target ID.
            EliminaModelloImportato(IDcom)
        End If
        ' Keeps the normal path from falling through into the error handler.
        Exit Sub
' Any runtime error raised after the On Error line, including errors inside the nested loops,
' jumps here. Resume Next then sends control back into the loop it came from.
errori:
        ' The flag is set before GestioneERRORE is consulted and is never reset, so even an error
        ' that is resumed past makes the method skip EliminaModelloImportato at the end.
        bErrore = True
        ' GestioneERRORE decides how to go on. Any result other than "N" resumes; "N" reaches End,
        ' which stops the whole application at once without closing the recordsets. The label
        ' passed is the form caption followed by the method name.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " FondiDichiarazione", False) <> "N" Then
            ' Resume Next continues with the statement after the one that failed. Example: a
            ' failing field assignment leaves that column at its default, and the following Update
            ' still writes the row. A failed Open leaves its recordset closed, so the next use of
            ' it fails too and comes back here.
            Resume Next
        End If
        End
    End Sub

End Class

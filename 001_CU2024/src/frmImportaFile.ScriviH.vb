' Stores one H block record from the import in the H table, then flags the matching D record as
' carrying H modules. ScriviH looks up the H row keyed by ID, PROGRESSIVO and MODULO through the
' form's Base connection. If that row is absent, it inserts one with default values. It then
' overwrites only the columns whose codes appear in the tagged strings passed in Dato. After the H
' row is saved, the D row with the same ID and PROGRESSIVO gets QUADROH set and NMODULIH raised by
' one, and one error handler covers both steps.
Option Strict Off
Option Explicit On

Partial Public Class frmImportaFile
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Blocco H"

    ''' <summary>
    ''' Each Dato item is a fixed-layout string: characters 1 to 8 hold a column code such as
    ''' AU001010, and characters 9 to 24 hold its value, and both are trimmed before use. CodiceAz
    ''' and CFPercipiente are written only when the row is new, so on an existing row they keep what
    ''' is already stored.
    ''' </summary>
    Private Sub ScriviH(ID As Long, shProgressivo As Long, shModulo As Long, CodiceAz As String, CFPercipiente As String, ParamArray Dato() As String)
        ' Any failure in the opens, field assignments or updates jumps to errorHandler, which may
        ' resume at the following statement. So a single bad value can be skipped while the rest
        ' of the row is still written.
        On Error GoTo errorHandler

        Dim StrCampi As String
        Dim rsH As New ADODB.Recordset
        ' rsT is created only after rsH is closed, and it reads the parent D row rather than the H
        ' table.
        Dim rsT As ADODB.Recordset
        Dim I As Integer

        ' StrCampi is set again before each comparison in the loop, so this starting value is
        ' never used as a field name.
        StrCampi = ""

        ' The keyset cursor with optimistic locking lets the same recordset both add a new row and
        ' update an existing one. The three key values are Longs concatenated straight into the
        ' SQL text.
        rsH.Open("SELECT * FROM H WHERE ID=" & ID & " AND PROGRESSIVO=" & shProgressivo & " AND MODULO=" & shModulo & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)

        ' Nothing entries are replaced in the array by empty strings, so the Mid and Trim calls
        ' below always receive a string. An empty entry then yields an empty code and matches no
        ' column.
        For I = LBound(Dato) To UBound(Dato)
            If IsNothing(Dato(I)) Then
                Dato(I) = ""
            End If
        Next

        ' EOF right after opening means no H row exists yet for this combination of ID,
        ' PROGRESSIVO and MODULO.
        If rsH.EOF Then
            ' A new row receives a value in every column the import can write: empty strings for
            ' text, zero for amounts and False for flags. Columns the file does not mention are
            ' therefore stored with these defaults rather than left unset, and tagged items below
            ' overwrite only what the file supplies.
            rsH.AddNew()
            ' The key columns get the same values used in the SELECT, so a later call with the
            ' same ID, PROGRESSIVO and MODULO finds this row instead of adding another.
            rsH.Fields("ID").Value = ID
            rsH.Fields("PROGRESSIVO").Value = shProgressivo
            rsH.Fields("CodiceAz").Value = CodiceAz
            rsH.Fields("CF").Value = CFPercipiente
            rsH.Fields("MODULO").Value = shModulo
            rsH.Fields("AU001001").Value = ""       'Denominazione Sostituto
            rsH.Fields("AU001002").Value = ""       'Codice fiscale/Partita iva  sostituto
            rsH.Fields("AU001003").Value = False    'Firma
            rsH.Fields("AU001004").Value = 0        'Causale cessazione rapporto di lavoro
            rsH.Fields("AU001005").Value = 0        'Compensi per redditi esclusi da ritenuta
            rsH.Fields("AU001006").Value = 0        'Ritenute su indennita di esproprio
            rsH.Fields("AU001007").Value = 0        'Ritenute sospese
            rsH.Fields("AU001008").Value = 0        'Importi compresi nella ritenuta erariale del certificato dei precendenti sostituti
            rsH.Fields("AU001009").Value = 0        'Unificazione ritenuta IRPEF - addiz - COMUNALE
            rsH.Fields("AU001010").Value = 0        'Imponibile IRPEF
            rsH.Fields("AU001011").Value = 0        'Totale addizionale comunale
            rsH.Fields("AU001012").Value = 0        'Ritenuta IRPEF ritenuta
            rsH.Fields("AU001013").Value = 0        'Addizionale comunale ritenuta
            rsH.Fields("AU001014").Value = 0        'Trattamento integrativo al netto degli altri bonus ed esclusioni
            rsH.Fields("AU001015").Value = 0        'Ritenuta effettuata
            rsH.Fields("AU001016").Value = 0        'Credito di imposta per estinzione revocata o decaduta
            rsH.Fields("AU001017").Value = 0        'Credito di imposta da rimborsare
            rsH.Fields("AU001018").Value = 0        'Credito di imposta non rimborsato
            rsH.Fields("AU001019").Value = 0        'Detrazione carichi di famiglia
            rsH.Fields("AU001020").Value = 0        'Detrazione lavoro dipendente
            rsH.Fields("AU001021").Value = 0        'Detrazione lavoro dipendente LSU e LPU
            rsH.Fields("AU001022").Value = 0        'Credito di imposta riconosciuto al sostituto
            rsH.Fields("AU001029").Value = ""       'Codice ente
            rsH.Fields("AU001030").Value = ""       'Identificativo Ufficiio Provvedimento Agenzia delle Entrate
            rsH.Fields("AU001032").Value = ""       'Estremi provvedimento autorizz.
            rsH.Fields("AU001033").Value = ""       'Importio ritenuta addizionale com.le
            rsH.Fields("AU001034").Value = 0        'Trattamento integrativo
            rsH.Fields("AU001035").Value = 0        'Bonus sostegno potere d'acquisto
            rsH.Fields("AU001036").Value = False    'Causa esclusione trattamneto integrativo
            rsH.Fields("AU001037").Value = 0        'Credito per canoni di locazione
            rsH.Fields("AU001038").Value = 0        'Premi di risultato
            rsH.Fields("AU001039").Value = 0        'Trattamento integrativo straordinario
            rsH.Fields("AU001041").Value = 0        'Totale detrazioni coniuge a carico
            rsH.Fields("AU001042").Value = 0        'Totale detrazioni altri familiari a carico
            rsH.Fields("AU001052").Value = ""       'Denominazione comune o stato estero
            rsH.Fields("AU001053").Value = 0        'Numero giorni
            rsH.Fields("AU001054").Value = 0        'Reddito
            rsH.Fields("AU001055").Value = 0        'Ritenute
            rsH.Fields("AU001056").Value = 0        'Ritenute sospese
            rsH.Fields("AU001057").Value = 0        'Addizionale regionale
            rsH.Fields("AU001058").Value = 0        'Addizionale regionale prec. sost.
            rsH.Fields("AU001059").Value = 0        'Redd. assimilati a dip.
            rsH.Fields("AU001060").Value = 0        'Ritenute
            rsH.Fields("AU001061").Value = 0        'Addizionale regionale
            rsH.Fields("AU001062").Value = 0        'Addizionale regionale prec. sost.
            rsH.Fields("AU001071").Value = ""       'Causale
            rsH.Fields("AU001072").Value = ""       'riservato agli istituti di previdena
            rsH.Fields("AU001073").Value = ""       'riservato agli istituti di previdena
            rsH.Fields("AU001101").Value = ""       'Denominazione comune o stato estero
            rsH.Fields("AU001102").Value = 0        'Numero giorni
            rsH.Fields("AU001103").Value = 0        'Reddito
            rsH.Fields("AU001104").Value = 0        'Ritenute
            rsH.Fields("AU001105").Value = ""       'Causale
            rsH.Fields("AU001106").Value = 0        'Addizionale comune
            rsH.Fields("AU001107").Value = 0        'Ritenute
            rsH.Fields("AU001108").Value = 0        'Addizionale comunale prec. sost.
            rsH.Fields("AU001131").Value = 0        'DEBITO PER CEDOLARE SECCA DOVUTA
            rsH.Fields("AU001132").Value = 0        'CREDITO DI IMPOSTA AGEVOLAZIONI
            rsH.Fields("AU001133").Value = 0        'RATE A DEBITO E A CREDITO CEDOLARE SECCA
            rsH.Fields("AU001134").Value = 0        'RIMBORSO CEDOLARE SECCA NON EFFETTUATO
            rsH.Fields("AU001135").Value = 0        'RISCOSSA CEDOLARE SECCA
            rsH.Fields("AU001136").Value = 0        'IMPORTO RATE CEDOLARE SECCA
            rsH.Fields("AU001137").Value = 0        'CREDITI CEDOLARE SECCA
            rsH.Fields("AU001138").Value = 0        'CREDITI DI IMPOSTA CEDOLARE SECCA
        End If
        ' Only indices 1 through 75 are scanned, so Dato(0) is never examined and the caller must
        ' pass at least 76 items; a shorter array raises an index error that goes to errorHandler.
        ' Every item is compared against all the codes below, and items whose code matches none of
        ' them are ignored. When two items carry the same code, the one with the higher index wins
        ' because it is assigned last.
        For I = 1 To 75
            ' Example: the item "AU001001XYZ" gives the code "AU001001" from characters 1 to 8 and
            ' the value "XYZ" from character 9 onward. Any value longer than 16 characters is cut
            ' at the sixteenth.
            StrCampi = "AU001001"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                ' Text columns store the trimmed slice as it is, with no conversion. An item that
                ' has a code but no value therefore writes an empty string over the default or the
                ' stored value.
                rsH.Fields(StrCampi).Value = Trim(Mid(Dato(I), 9, 16))
            End If

            StrCampi = "AU001002"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = Trim(Mid(Dato(I), 9, 16))
            End If

            StrCampi = "AU001003"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                ' Flag columns pass through csLong and then CBool, and CBool turns zero into False
                ' and any other number into True. The stored flag therefore depends only on
                ' whether csLong's result is zero.
                rsH.Fields(StrCampi).Value = CBool(csLong(Trim(Mid(Dato(I), 9, 16))))
            End If

            StrCampi = "AU001004"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                ' Amount columns pass the trimmed slice through csDbl before storing it. For
                ' example, the item "AU001004   1250" yields the slice "   1250", which is trimmed
                ' to "1250", and that string is what csDbl receives.
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001005"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001006"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001007"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001008"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001009"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001010"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001011"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001012"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001013"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001014"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001015"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001016"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001017"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001018"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001019"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001020"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001021"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001022"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001029"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = Trim(Mid(Dato(I), 9, 16))
            End If

            StrCampi = "AU001030"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = Trim(Mid(Dato(I), 9, 16))
            End If

            StrCampi = "AU001032"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = Trim(Mid(Dato(I), 9, 16))
            End If

            StrCampi = "AU001033"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001034"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001035"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001036"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                ' AU001036 is the second flag column and uses the same csLong-then-CBool
                ' conversion as AU001003.
                rsH.Fields(StrCampi).Value = CBool(csLong(Trim(Mid(Dato(I), 9, 16))))
            End If

            StrCampi = "AU001037"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001038"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001039"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001041"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001042"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001052"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = Trim(Mid(Dato(I), 9, 16))
            End If

            StrCampi = "AU001053"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001054"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001055"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001056"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001057"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001058"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001059"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001060"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001061"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001062"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001071"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = Trim(Mid(Dato(I), 9, 16))
            End If

            StrCampi = "AU001072"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = Trim(Mid(Dato(I), 9, 16))
            End If

            StrCampi = "AU001073"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = Trim(Mid(Dato(I), 9, 16))
            End If

            StrCampi = "AU001101"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = Trim(Mid(Dato(I), 9, 16))
            End If

            StrCampi = "AU001102"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001103"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001104"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001105"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = Trim(Mid(Dato(I), 9, 16))
            End If

            StrCampi = "AU001106"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001107"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001108"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001131"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001132"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001133"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001134"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001135"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001136"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001137"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If

            StrCampi = "AU001138"
            If Trim(Mid(Dato(I), 1, 8)) = StrCampi Then
                rsH.Fields(StrCampi).Value = csDbl(Trim(Mid(Dato(I), 9, 16)))
            End If
        Next I

        ' A single Update saves either the newly added row or the changes to the existing one. If
        ' no item matched any code, an existing row is written back with its values unchanged.
        rsH.Update()
        ' rsH is closed before the D row is opened, so the two recordsets are never open at the
        ' same time.
        rsH.Close()

        rsT = New ADODB.Recordset
        ' The D lookup filters on ID and PROGRESSIVO only, without MODULO, so every H module of
        ' the same record updates the same D row.
        rsT.Open("SELECT * FROM D WHERE ID=" & ID & " AND PROGRESSIVO=" & shProgressivo & "", Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        ' When no D row exists, the H row written above is kept and nothing else changes.
        If Not rsT.EOF Then
            rsT.Fields("QUADROH").Value = True
            ' NMODULIH rises by one on every call, whether the H row was just inserted or already
            ' existed. For example, calls for modules 1, 2 and 3 take it from 0 to 3, and a
            ' further call for module 2 takes it to 4.
            rsT.Fields("NMODULIH").Value = rsT.Fields("NMODULIH").Value + 1
            rsT.Update()
        End If
        ' Close runs whether or not a D row was found, because rsT was opened in both cases.
        rsT.Close()

        ' Exit Sub keeps the normal path from falling through into errorHandler.
        Exit Sub
errorHandler:
        ' GestioneERRORE receives the error number, the description and a label made from the form
        ' caption plus " ScriviH". Any answer other than "N" resumes at the statement after the
        ' failing one. An answer of "N" falls through to End, which stops the whole application
        ' rather than just returning from this method.
        If GestioneERRORE(Err().Number, Err().Description, Me.Text & " ScriviH", False) <> "N" Then Resume Next
        End
    End Sub

#End Region

End Class

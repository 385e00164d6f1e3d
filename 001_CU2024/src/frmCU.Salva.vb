' Copies what the user has entered on the frmCU form into variables declared outside Salva. A Dato
' array receives the contribuente header and the transmission settings. Long runs of named
' variables (LB, AU, DB, DC, DF and DN prefixes) receive the Quadro L, H and G detail. The header
' part is copied on every run, but each Quadro block is copied only when its chkQuadro checkbox is
' ticked; the same three checkboxes first set the module counts in Dato and NModuloQ*, then gate
' the detail blocks. Text boxes are stored raw or passed through CDecVS, empty combos get fixed
' defaults, and masked dates that still show only the mask become empty strings. Any run-time
' error goes to one handler, which asks GestioneERRORE whether to carry on with the next
' statement.
Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Salva takes no arguments and returns nothing; its whole result is the set of variables it
    ''' overwrites, which keep their values after it returns. It neither validates nor clears
    ''' anything: a Quadro whose checkbox is off leaves its variables holding whatever they held
    ''' before the call. The variables alone therefore do not show whether a Quadro was saved in
    ''' this run; the flags written to Dato(22), Dato(23) and Dato(35) record that.
    ''' </summary>
    Private Sub Salva()

        ' From this point any run-time error, such as a CInt on a combo value that is not numeric,
        ' jumps to errsalva. If GestioneERRORE does not answer "N", Resume Next restarts at the
        ' statement after the failing one. A single bad field then leaves only its own variable
        ' unchanged while the rest of the copy continues.
        On Error GoTo errsalva

        '------------------------------------------------
        'SEZIONE ANAGRAFICA CONTRIBUENTE
        '------------------------------------------------

        Dato(0) = "1"
        ' Dato(0) is fixed to "1" just above. The CF, COGNOME and NOME boxes are copied exactly as
        ' typed, with no trimming or case change, so any stray spaces end up in Dato(1) to
        ' Dato(3).
        Dato(1) = txtCF.Text
        Dato(2) = txtCOGNOME.Text
        Dato(3) = txtNOME.Text
        ' A combo's EditValue is Nothing when no item is chosen, so each combo gets an explicit
        ' default instead of passing Nothing on. With the late-bound = used here, VB treats
        ' Nothing as the empty value of the other operand, so an EditValue of "" also takes the
        ' default branch.
        If cmbSESSO.EditValue = Nothing Then
            Dato(4) = ""
        Else
            Dato(4) = cmbSESSO.EditValue
        End If
        ' The birth-date box is masked, and when left blank its Text is the bare mask
        ' "__/__/____". That exact string is turned into "" so an untouched date is saved empty. A
        ' partly typed date such as "12/__/____" does not match and is stored as shown.
        Dato(5) = txtDATANASCITA.Text
        If Dato(5) = "__/__/____" Then
            Dato(5) = ""
        End If

        ' Birth comune and province are taken as raw text. Nothing here checks them against each
        ' other or against the date above.
        Dato(6) = txtCOMUNENASCITA.Text
        Dato(7) = txtPRNASCITA.Text


        ' Dato(8) and Dato(10) fall back to "" but Dato(9) falls back to "0", so code reading
        ' Dato(9) sees "0", not an empty string, when no cmbEVENTIECCEZ item is chosen.
        If cmbCATECORIEPARTICOLARI.EditValue = Nothing Then
            Dato(8) = ""
        Else
            Dato(8) = cmbCATECORIEPARTICOLARI.EditValue
        End If
        If cmbEVENTIECCEZ.EditValue = Nothing Then
            Dato(9) = "0"
        Else
            Dato(9) = cmbEVENTIECCEZ.EditValue
        End If
        If cmbCASIDIESCLUSIONE.EditValue = Nothing Then
            Dato(10) = ""
        Else
            Dato(10) = cmbCASIDIESCLUSIONE.EditValue
        End If
        ' Dato slots are not filled in index order: slot 37 is set here, and slots 33 to 36 and 38
        ' are set further down among the lower ones. The index, not the position of the statement,
        ' decides where a value lands, so a new entry must use a free slot rather than the next
        ' one in sequence.
        Dato(37) = txtSTATOESTERO.Text

        ' Each year's comune is kept as three separate raw texts: name, province and code, in
        ' slots 11 to 13 for 2023 and 14 to 16 for 2024. Nothing here checks that the name matches
        ' the code.
        Dato(11) = txtCOMUNE2023.Text
        Dato(12) = txtPR2023.Text
        Dato(13) = txtCODICECOMUNE2023.Text

        Dato(14) = txtCOMUNE2024.Text
        Dato(15) = txtPR2024.Text
        Dato(16) = txtCODICECOMUNE2024.Text

        ' The two fusion texts go in reverse year order compared with the groups above: slot 33
        ' holds the 2024 text and slot 34 the 2023 text.
        Dato(33) = txtFUSIONECOMUNI2024.Text  'testo fusione comuni 2024
        Dato(34) = txtFUSIONECOMUNI2023.Text  'testo fusione comuni 2023

        ' Slots 17 to 20 are raw text from the R and E boxes, stored as typed, including "" for an
        ' empty box.
        Dato(17) = txtRCF.Text
        Dato(18) = txtECF.Text
        Dato(19) = txtELOCALITA.Text
        Dato(20) = txtEINDIRIZZO.Text
        ' Dato(21) follows the same empty-combo rule as the other string combos and becomes ""
        ' when nothing is chosen.
        If cmbECODICESTATO.EditValue = Nothing Then
            Dato(21) = ""
        Else
            Dato(21) = cmbECODICESTATO.EditValue
        End If


        ' Checked is a Boolean. If Dato is declared as a String array, VB stores it as the text
        ' "True" or "False", and that is the form in which Dato(32), Dato(22), Dato(23), Dato(35)
        ' and Dato(38) reach whatever reads them.
        Dato(32) = chkENORESSHUMAKER.Checked

        'Trasmissione Quadri
        Dato(22) = chkQuadroG.Checked
        ' The three Quadro flags stored here are the same checkboxes that later decide whether the
        ' G, H and L detail blocks are copied, so the saved flags match the blocks that were
        ' actually refreshed in this run.
        Dato(23) = chkQuadroH.Checked
        Dato(35) = chkQuadroL.Checked
        ' Dato(24) takes DatoAnomaloDettagli as it stands when Salva runs. Salva never assigns
        ' that variable, so it must already hold the wanted value before the call.
        Dato(24) = DatoAnomaloDettagli

        'modificato il 13/03/2023
        Dato(25) = txtORDINEINTERNO.Text

        ' For a ticked Quadro the Dato slot receives the spin control's Maximum, while NModuloQG
        ' receives its current Value. For example, with udNModuliG at Value 2 and Maximum 3,
        ' Dato(26) becomes 3 and NModuloQG becomes 2. An unticked Quadro sets both to 0; this is
        ' the only reset of Quadro state in the method.
        If chkQuadroG.Checked = True Then
            Dato(26) = udNModuliG.Maximum
            NModuloQG = udNModuliG.Value
        Else
            Dato(26) = 0
            NModuloQG = 0
        End If

        ' Same rule for Quadro H: Dato(27) gets udNModuliH.Maximum and NModuloQH gets its Value
        ' when chkQuadroH is ticked, otherwise both get 0.
        If chkQuadroH.Checked = True Then
            Dato(27) = udNModuliH.Maximum
            NModuloQH = udNModuliH.Value
        Else
            Dato(27) = 0
            NModuloQH = 0
        End If

        ' Same rule for Quadro L, which uses slot 36 rather than the next free low slot. Dato(36)
        ' gets udNModuliL.Maximum and NModuloQL gets its Value, or both get 0.
        If chkQuadroL.Checked = True Then
            Dato(36) = udNModuliL.Maximum
            NModuloQL = udNModuliL.Value
        Else
            Dato(36) = 0
            NModuloQL = 0
        End If

        ' When TipoModello is the string "0", slots 28 to 30 are forced to fixed texts and the
        ' option buttons and protocol boxes are ignored, even if the user filled them. Any other
        ' TipoModello value, including "", reads them from the form.
        If TipoModello = "0" Then
            Dato(28) = "0"
            Dato(29) = "0"
            Dato(30) = "000000"
        Else

            ' Dato(28) starts at "0" and the two option buttons are tested in order. With neither
            ' checked it stays "0", optTipoInvio_1 gives "1", and optTipoInvio_2 gives "2". If
            ' both ever reported Checked, the later test would win and the result would be "2".
            Dato(28) = "0"
            If optTipoInvio_1.Checked = True Then
                Dato(28) = "1"
            End If
            If optTipoInvio_2.Checked = True Then
                Dato(28) = "2"
            End If


            ' Both protocol texts are copied as typed, with no padding or length check. In this
            ' branch an empty box gives "", unlike the fixed "000000" used when TipoModello is
            ' "0".
            Dato(29) = txtPROTOCOLLO_SOST_ANN.Text

            Dato(30) = txtPROTOCOLLO.Text
        End If

        ' Dato(38) is read outside the TipoModello branch and every Quadro test, so every run that
        ' gets this far refreshes it.
        Dato(38) = chkFLAGCONFERMA.Checked


        '------------------------------------------------
        'SEZIONE  QUADRO L
        '------------------------------------------------
        If chkQuadroL.Checked = True Then

            ' Quadro L is copied as five rows with the same layout, prefixed LB00100, LB00101,
            ' LB00102, LB00103 and LB00104 up to the last two digits. Field 01 is a CDecVS amount,
            ' 02 and 03 are checkboxes, 04 is an integer combo, 05 is a CDecVS amount, 06 to 18
            ' are raw texts, 19 and 20 are CDecVS amounts, and 21 is a checkbox. Because the rows
            ' match, a layout change to one row usually has to be repeated in all five.
            LB001001 = CDecVS(txtLB001001.Text)
            LB001002 = chkLB001002.Checked
            LB001003 = chkLB001003.Checked
            ' Integer combos default to 0 when empty; otherwise CInt converts EditValue. A value
            ' that is not numeric raises an error, which On Error sends to errsalva, and after
            ' Resume Next LB001004 keeps its previous value. CInt rounds a fractional value to the
            ' nearest even integer, so 2.5 becomes 2 and 3.5 becomes 4.
            If cmbLB001004.EditValue = Nothing Then
                LB001004 = 0
            Else
                LB001004 = CInt(cmbLB001004.EditValue)
            End If
            LB001005 = CDecVS(txtLB001005.Text)

            ' Fields 06 to 18 take Text unchanged, so numbers typed here stay strings and a blank
            ' box is stored as "".
            LB001006 = txtLB001006.Text
            LB001007 = txtLB001007.Text
            LB001008 = txtLB001008.Text
            LB001009 = txtLB001009.Text
            LB001010 = txtLB001010.Text
            LB001011 = txtLB001011.Text
            LB001012 = txtLB001012.Text
            LB001013 = txtLB001013.Text
            LB001014 = txtLB001014.Text
            LB001015 = txtLB001015.Text
            LB001016 = txtLB001016.Text
            LB001017 = txtLB001017.Text
            LB001018 = txtLB001018.Text

            ' The two closing amounts go through CDecVS like fields 01 and 05, so their stored
            ' form is whatever that conversion returns for the typed text.
            LB001019 = CDecVS(txtLB001019.Text)
            LB001020 = CDecVS(txtLB001020.Text)

            LB001021 = chkLB001021.Checked

            ' Second Quadro L row, field for field the same as the first, with every name shifted
            ' from LB0010xx to LB0011xx.
            LB001101 = CDecVS(txtLB001101.Text)
            LB001102 = chkLB001102.Checked
            LB001103 = chkLB001103.Checked

            If cmbLB001104.EditValue = Nothing Then
                LB001104 = 0
            Else
                LB001104 = CInt(cmbLB001104.EditValue)
            End If
            LB001105 = CDecVS(txtLB001105.Text)

            LB001106 = txtLB001106.Text
            LB001107 = txtLB001107.Text
            LB001108 = txtLB001108.Text
            LB001109 = txtLB001109.Text
            LB001110 = txtLB001110.Text
            LB001111 = txtLB001111.Text
            LB001112 = txtLB001112.Text
            LB001113 = txtLB001113.Text
            LB001114 = txtLB001114.Text
            LB001115 = txtLB001115.Text
            LB001116 = txtLB001116.Text
            LB001117 = txtLB001117.Text
            LB001118 = txtLB001118.Text

            LB001119 = CDecVS(txtLB001119.Text)
            LB001120 = CDecVS(txtLB001120.Text)

            LB001121 = chkLB001121.Checked
            ' Third row (LB0012xx), starting right after the second row's closing checkbox and
            ' keeping the same layout.
            LB001201 = CDecVS(txtLB001201.Text)
            LB001202 = chkLB001202.Checked
            LB001203 = chkLB001203.Checked
            If cmbLB001204.EditValue = Nothing Then
                LB001204 = 0
            Else
                LB001204 = CInt(cmbLB001204.EditValue)
            End If
            LB001205 = CDecVS(txtLB001205.Text)

            LB001206 = txtLB001206.Text
            LB001207 = txtLB001207.Text
            LB001208 = txtLB001208.Text
            LB001209 = txtLB001209.Text
            LB001210 = txtLB001210.Text
            LB001211 = txtLB001211.Text
            LB001212 = txtLB001212.Text
            LB001213 = txtLB001213.Text
            LB001214 = txtLB001214.Text
            LB001215 = txtLB001215.Text
            LB001216 = txtLB001216.Text
            LB001217 = txtLB001217.Text
            LB001218 = txtLB001218.Text

            LB001219 = CDecVS(txtLB001219.Text)
            LB001220 = CDecVS(txtLB001220.Text)

            LB001221 = chkLB001221.Checked

            ' Fourth row (LB0013xx), same layout and the same defaults for its integer combo.
            LB001301 = CDecVS(txtLB001301.Text)
            LB001302 = chkLB001302.Checked
            LB001303 = chkLB001303.Checked
            If cmbLB001304.EditValue = Nothing Then
                LB001304 = 0
            Else
                LB001304 = CInt(cmbLB001304.EditValue)
            End If
            LB001305 = CDecVS(txtLB001305.Text)

            LB001306 = txtLB001306.Text
            LB001307 = txtLB001307.Text
            LB001308 = txtLB001308.Text
            LB001309 = txtLB001309.Text
            LB001310 = txtLB001310.Text
            LB001311 = txtLB001311.Text
            LB001312 = txtLB001312.Text
            LB001313 = txtLB001313.Text
            LB001314 = txtLB001314.Text
            LB001315 = txtLB001315.Text
            LB001316 = txtLB001316.Text
            LB001317 = txtLB001317.Text
            LB001318 = txtLB001318.Text

            LB001319 = CDecVS(txtLB001319.Text)
            LB001320 = CDecVS(txtLB001320.Text)

            LB001321 = chkLB001321.Checked

            ' Fifth and last row (LB0014xx), same layout.
            LB001401 = CDecVS(txtLB001401.Text)
            LB001402 = chkLB001402.Checked
            LB001403 = chkLB001403.Checked
            If cmbLB001404.EditValue = Nothing Then
                LB001404 = 0
            Else
                LB001404 = CInt(cmbLB001404.EditValue)
            End If
            LB001405 = CDecVS(txtLB001405.Text)

            LB001406 = txtLB001406.Text
            LB001407 = txtLB001407.Text
            LB001408 = txtLB001408.Text
            LB001409 = txtLB001409.Text
            LB001410 = txtLB001410.Text
            LB001411 = txtLB001411.Text
            LB001412 = txtLB001412.Text
            LB001413 = txtLB001413.Text
            LB001414 = txtLB001414.Text
            LB001415 = txtLB001415.Text
            LB001416 = txtLB001416.Text
            LB001417 = txtLB001417.Text
            LB001418 = txtLB001418.Text

            LB001419 = CDecVS(txtLB001419.Text)
            LB001420 = CDecVS(txtLB001420.Text)

            ' Last field of the L block. With chkQuadroL off, none of these 105 variables (5 rows
            ' of 21) is assigned in this run.
            LB001421 = chkLB001421.Checked
        End If


        '------------------------------------------------
        'SEZIONE  QUADRO H
        '------------------------------------------------
        If chkQuadroH.Checked = True Then

            ' Quadro H starts with a string combo whose empty default is "", not 0, because
            ' AU001001 receives EditValue itself rather than a CInt conversion.
            If cmbAU001001.EditValue = Nothing Then
                AU001001 = ""
            Else
                AU001001 = cmbAU001001.EditValue
            End If

            AU001002 = txtAU001002.Text 'data inizio possesso
            AU001003 = chkAU001003.Checked 'utilizzatore


            ' The two values next to the trailing comments pass through CDecVS like the other
            ' amounts. No range check is made here, so a percentage above 100 or more than 12
            ' months is stored as entered.
            AU001004 = CDecVS(txtAU001004.Text) 'mesi possesso
            AU001005 = CDecVS(txtAU001005.Text) 'percentuale possesso

            ' AU001006 defaults to the text "0" rather than "", so a reader sees "0" when nothing
            ' is chosen.
            If cmbAU001006.EditValue = Nothing Then
                AU001006 = "0"
            Else
                AU001006 = cmbAU001006.EditValue
            End If
            ' AU001007 to AU001022 form one continuous run of CDecVS amounts. The numbering then
            ' jumps to 029, so there are no fields 023 to 028 to fill.
            AU001007 = CDecVS(txtAU001007.Text)
            AU001008 = CDecVS(txtAU001008.Text)
            AU001009 = CDecVS(txtAU001009.Text)
            AU001010 = CDecVS(txtAU001010.Text)
            AU001011 = CDecVS(txtAU001011.Text)
            AU001012 = CDecVS(txtAU001012.Text)
            AU001013 = CDecVS(txtAU001013.Text)
            AU001014 = CDecVS(txtAU001014.Text)
            AU001015 = CDecVS(txtAU001015.Text)
            AU001016 = CDecVS(txtAU001016.Text)
            AU001017 = CDecVS(txtAU001017.Text)
            AU001018 = CDecVS(txtAU001018.Text)
            AU001019 = CDecVS(txtAU001019.Text)
            AU001020 = CDecVS(txtAU001020.Text)
            AU001021 = CDecVS(txtAU001021.Text)
            AU001022 = CDecVS(txtAU001022.Text)
            ' AU001029, AU001030 and AU001032 are stored as raw text. There is no 031 between
            ' them.
            AU001029 = txtAU001029.Text
            AU001030 = txtAU001030.Text
            AU001032 = txtAU001032.Text

            ' String combo with "" as its empty default, the same rule as AU001001.
            If cmbAU001033.EditValue = Nothing Then
                AU001033 = ""
            Else
                AU001033 = cmbAU001033.EditValue
            End If
            AU001034 = CDecVS(txtAU001034.Text)
            AU001035 = CDecVS(txtAU001035.Text)
            ' The single Boolean among the amounts; it is stored from Checked directly.
            AU001036 = chkAU001036.Checked
            AU001037 = CDecVS(txtAU001037.Text)
            AU001038 = CDecVS(txtAU001038.Text)
            AU001039 = CDecVS(txtAU001039.Text)

            AU001041 = CDecVS(txtAU001041.Text)
            AU001042 = CDecVS(txtAU001042.Text)

            ' AU001052 is raw text and is followed by the CDecVS amounts 053 to 062.
            AU001052 = txtAU001052.Text
            AU001053 = CDecVS(txtAU001053.Text)
            AU001054 = CDecVS(txtAU001054.Text)
            AU001055 = CDecVS(txtAU001055.Text)
            AU001056 = CDecVS(txtAU001056.Text)
            AU001057 = CDecVS(txtAU001057.Text)
            AU001058 = CDecVS(txtAU001058.Text)
            AU001059 = CDecVS(txtAU001059.Text)
            AU001060 = CDecVS(txtAU001060.Text)
            AU001061 = CDecVS(txtAU001061.Text)
            AU001062 = CDecVS(txtAU001062.Text)

            ' AU001071 to 073 and AU001101 are raw texts, while 102 to 104 and 106 to 108 around
            ' AU001105 are amounts. The block therefore alternates between text and CDecVS, and
            ' each field has to keep its own kind.
            AU001071 = txtAU001071.Text
            AU001072 = txtAU001072.Text
            AU001073 = txtAU001073.Text
            AU001101 = txtAU001101.Text

            AU001102 = CDecVS(txtAU001102.Text)
            AU001103 = CDecVS(txtAU001103.Text)
            AU001104 = CDecVS(txtAU001104.Text)

            AU001105 = txtAU001105.Text

            AU001106 = CDecVS(txtAU001106.Text)
            AU001107 = CDecVS(txtAU001107.Text)
            AU001108 = CDecVS(txtAU001108.Text)

            ' AU001131 to 138 close the H block. With chkQuadroH off, only NModuloQH and Dato(27),
            ' set earlier, reflect that.
            AU001131 = CDecVS(txtAU001131.Text)
            AU001132 = CDecVS(txtAU001132.Text)
            AU001133 = CDecVS(txtAU001133.Text)
            AU001134 = CDecVS(txtAU001134.Text)
            AU001135 = CDecVS(txtAU001135.Text)
            AU001136 = CDecVS(txtAU001136.Text)
            AU001137 = CDecVS(txtAU001137.Text)
            AU001138 = CDecVS(txtAU001138.Text)

        End If

        '------------------------------------------------
        'SEZIONE  QUADRO G
        '------------------------------------------------
        If chkQuadroG.Checked = True Then


            'SEZIONE  REDDITI DOMINICALI E AGRARI 
            DB001001 = CDecVS(txtDB001001.Text)
            ' Quadro G is the largest block. It opens with the CDecVS amounts DB001001 to 007, and
            ' every later group follows the same rules: raw text, CDecVS amounts, Booleans from
            ' Checked, and combos with 0 or "" defaults.
            DB001002 = CDecVS(txtDB001002.Text)
            DB001003 = CDecVS(txtDB001003.Text)
            DB001004 = CDecVS(txtDB001004.Text)
            DB001005 = CDecVS(txtDB001005.Text)
            DB001006 = CDecVS(txtDB001006.Text)
            DB001007 = CDecVS(txtDB001007.Text)
            ' Both dates are read first and then cleared separately, so an empty masked start date
            ' and a filled end date give DB001008 = "" and DB001009 as typed.
            DB001008 = txtDB001008.Text
            DB001009 = txtDB001009.Text
            If DB001008 = "__/__/____" Then
                DB001008 = ""
            End If
            If DB001009 = "__/__/____" Then
                DB001009 = ""
            End If
            ' DB001010 stays a Boolean, while the B07 flags further down are turned into "C" or ""
            ' text.
            DB001010 = chkDB001010.Checked

            ' Integer combo, defaulting to 0 and converted with CInt like the Quadro L combos.
            If cmbDB001011.EditValue = Nothing Then
                DB001011 = 0
            Else
                DB001011 = CInt(cmbDB001011.EditValue)
            End If
            ' DB001012 and the run DB001021 to 036 are plain CDecVS amounts with no cross-checks
            ' between them.
            DB001012 = CDecVS(txtDB001012.Text)

            DB001021 = CDecVS(txtDB001021.Text)
            DB001022 = CDecVS(txtDB001022.Text)
            DB001023 = CDecVS(txtDB001023.Text)
            DB001024 = CDecVS(txtDB001024.Text)
            DB001025 = CDecVS(txtDB001025.Text)
            DB001026 = CDecVS(txtDB001026.Text)
            DB001027 = CDecVS(txtDB001027.Text)
            DB001028 = CDecVS(txtDB001028.Text)
            DB001029 = CDecVS(txtDB001029.Text)
            DB001030 = CDecVS(txtDB001030.Text)
            DB001031 = CDecVS(txtDB001031.Text)
            DB001032 = CDecVS(txtDB001032.Text)
            DB001033 = CDecVS(txtDB001033.Text)
            DB001034 = CDecVS(txtDB001034.Text)
            DB001035 = CDecVS(txtDB001035.Text)
            DB001036 = CDecVS(txtDB001036.Text)

            ' DB001051 is a string combo, so its empty default is "" and the chosen EditValue is
            ' stored without conversion.
            If cmbDB001051.EditValue = Nothing Then
                DB001051 = ""
            Else
                DB001051 = cmbDB001051.EditValue
            End If
            DB001052 = chkDB001052.Checked

            DB001054 = CDecVS(txtDB001054.Text)
            DB001055 = CDecVS(txtDB001055.Text)

            ' Groups 061 to 064, 071 to 075, 081 to 085, 091 to 094, 101 to 102, 111 to 112, 121
            ' to 128 and 131 to 133 are matched further down by groups numbered 200 higher (261 to
            ' 333) with the same kinds of field, so a change to one group usually has a
            ' counterpart.
            DB001061 = CDecVS(txtDB001061.Text)
            DB001062 = CDecVS(txtDB001062.Text)
            DB001063 = CDecVS(txtDB001063.Text)
            DB001064 = CDecVS(txtDB001064.Text)

            DB001071 = CDecVS(txtDB001071.Text)
            DB001072 = CDecVS(txtDB001072.Text)
            DB001073 = CDecVS(txtDB001073.Text)
            DB001074 = CDecVS(txtDB001074.Text)
            DB001075 = CDecVS(txtDB001075.Text)
            DB001081 = CDecVS(txtDB001081.Text)
            DB001082 = CDecVS(txtDB001082.Text)
            DB001083 = CDecVS(txtDB001083.Text)
            DB001084 = CDecVS(txtDB001084.Text)
            DB001085 = txtDB001085.Text
            DB001091 = CDecVS(txtDB001091.Text)
            DB001092 = CDecVS(txtDB001092.Text)
            DB001093 = CDecVS(txtDB001093.Text)
            DB001094 = CDecVS(txtDB001094.Text)
            DB001101 = CDecVS(txtDB001101.Text)
            DB001102 = CDecVS(txtDB001102.Text)

            DB001111 = CDecVS(txtDB001111.Text)
            DB001112 = CDecVS(txtDB001112.Text)

            ' In this group 123 and 128 are checkboxes and 125 is raw text among CDecVS amounts.
            ' Fields 323, 328 and 325 in the group 200 higher follow the same pattern.
            DB001121 = CDecVS(txtDB001121.Text)
            DB001122 = CDecVS(txtDB001122.Text)
            DB001123 = chkDB001123.Checked
            DB001124 = CDecVS(txtDB001124.Text)
            DB001125 = txtDB001125.Text
            DB001126 = CDecVS(txtDB001126.Text)
            DB001127 = CDecVS(txtDB001127.Text)
            DB001128 = chkDB001128.Checked

            DB001131 = CDecVS(txtDB001131.Text)
            DB001132 = CDecVS(txtDB001132.Text)
            DB001133 = CDecVS(txtDB001133.Text)
            DB001141 = CDecVS(txtDB001141.Text)
            DB001142 = CDecVS(txtDB001142.Text)
            DB001143 = CDecVS(txtDB001143.Text)
            DB001151 = CDecVS(txtDB001151.Text)
            DB001152 = CDecVS(txtDB001152.Text)
            DB001153 = CDecVS(txtDB001153.Text)

            DB001161 = CDecVS(txtDB001161.Text)
            DB001162 = CDecVS(txtDB001162.Text)
            DB001163 = CDecVS(txtDB001163.Text)
            DB001164 = CDecVS(txtDB001164.Text)
            DB001165 = CDecVS(txtDB001165.Text)
            DB001166 = CDecVS(txtDB001166.Text)

            ' Start of the second set of groups, DB001261 onward, which mirrors DB001061 onward
            ' field by field.
            DB001261 = CDecVS(txtDB001261.Text)
            DB001262 = CDecVS(txtDB001262.Text)
            DB001263 = CDecVS(txtDB001263.Text)
            DB001264 = CDecVS(txtDB001264.Text)

            DB001271 = CDecVS(txtDB001271.Text)
            DB001272 = CDecVS(txtDB001272.Text)
            DB001273 = CDecVS(txtDB001273.Text)
            DB001274 = CDecVS(txtDB001274.Text)
            DB001275 = CDecVS(txtDB001275.Text)

            DB001281 = CDecVS(txtDB001281.Text)
            DB001282 = CDecVS(txtDB001282.Text)
            DB001283 = CDecVS(txtDB001283.Text)
            DB001284 = CDecVS(txtDB001284.Text)
            DB001285 = txtDB001285.Text
            DB001291 = CDecVS(txtDB001291.Text)
            DB001292 = CDecVS(txtDB001292.Text)
            DB001293 = CDecVS(txtDB001293.Text)
            DB001294 = CDecVS(txtDB001294.Text)
            DB001301 = CDecVS(txtDB001301.Text)
            DB001302 = CDecVS(txtDB001302.Text)

            DB001311 = CDecVS(txtDB001311.Text)
            DB001312 = CDecVS(txtDB001312.Text)

            DB001321 = CDecVS(txtDB001321.Text)
            DB001322 = CDecVS(txtDB001322.Text)
            DB001323 = chkDB001323.Checked
            DB001324 = CDecVS(txtDB001324.Text)
            DB001325 = txtDB001325.Text
            DB001326 = CDecVS(txtDB001326.Text)
            DB001327 = CDecVS(txtDB001327.Text)
            DB001328 = chkDB001328.Checked

            DB001331 = CDecVS(txtDB001331.Text)
            DB001332 = CDecVS(txtDB001332.Text)
            DB001333 = CDecVS(txtDB001333.Text)

            ' Six combo-and-amount pairs follow: 341 with 342, 343 with 344, and so on up to 351
            ' with 352. Each combo becomes an integer, or 0 when empty.
            If cmbDB001341.EditValue = Nothing Then
                DB001341 = 0
            Else
                DB001341 = CInt(cmbDB001341.EditValue)
            End If
            DB001342 = CDecVS(txtDB001342.Text)

            If cmbDB001343.EditValue = Nothing Then
                DB001343 = 0
            Else
                DB001343 = CInt(cmbDB001343.EditValue)
            End If
            DB001344 = CDecVS(txtDB001344.Text)

            If cmbDB001345.EditValue = Nothing Then
                DB001345 = 0
            Else
                DB001345 = CInt(cmbDB001345.EditValue)
            End If
            DB001346 = CDecVS(txtDB001346.Text)

            If cmbDB001347.EditValue = Nothing Then
                DB001347 = 0
            Else
                DB001347 = CInt(cmbDB001347.EditValue)
            End If
            DB001348 = CDecVS(txtDB001348.Text)

            If cmbDB001349.EditValue = Nothing Then
                DB001349 = 0
            Else
                DB001349 = CInt(cmbDB001349.EditValue)
            End If
            DB001350 = CDecVS(txtDB001350.Text)

            If cmbDB001351.EditValue = Nothing Then
                DB001351 = 0
            Else
                DB001351 = CInt(cmbDB001351.EditValue)
            End If
            DB001352 = CDecVS(txtDB001352.Text)

            DB001361 = CDecVS(txtDB001361.Text)
            DB001362 = CDecVS(txtDB001362.Text)

            DB001367 = CDecVS(txtDB001367.Text)
            DB001369 = CDecVS(txtDB001369.Text)

            DB001370 = CDecVS(txtDB001370.Text)
            DB001371 = CDecVS(txtDB001371.Text)
            DB001372 = CDecVS(txtDB001372.Text)
            DB001373 = CDecVS(txtDB001373.Text)
            DB001374 = CDecVS(txtDB001374.Text)
            DB001375 = CDecVS(txtDB001375.Text)
            DB001376 = CDecVS(txtDB001376.Text)

            ' DB001377 is protected twice: an empty combo gives "0", and the test below also maps
            ' a chosen but empty value to "0". Either way readers never see "" in this field.
            If cmbDB001377.EditValue = Nothing Then
                DB001377 = "0"
            Else
                DB001377 = cmbDB001377.EditValue
            End If
            If DB001377 = "" Then
                DB001377 = "0"
            End If
            DB001378 = txtDB001378.Text

            DB001379 = CDecVS(txtDB001379.Text)
            DB001380 = CDecVS(txtDB001380.Text)
            DB001381 = CDecVS(txtDB001381.Text)
            DB001382 = CDecVS(txtDB001382.Text)
            DB001383 = CDecVS(txtDB001383.Text)
            DB001384 = CDecVS(txtDB001384.Text)
            DB001385 = CDecVS(txtDB001385.Text)

            ' Combo 390 followed by amounts 391 to 394; a bad CInt here leaves only DB001390
            ' unchanged and the amounts are still read.
            If cmbDB001390.EditValue = Nothing Then
                DB001390 = 0
            Else
                DB001390 = CInt(cmbDB001390.EditValue)
            End If
            DB001391 = CDecVS(txtDB001391.Text)
            DB001392 = CDecVS(txtDB001392.Text)
            DB001393 = CDecVS(txtDB001393.Text)
            DB001394 = CDecVS(txtDB001394.Text)

            If cmbDB001397.EditValue = Nothing Then
                DB001397 = 0
            Else
                DB001397 = CInt(cmbDB001397.EditValue)
            End If

            DB001398 = CDecVS(txtDB001398.Text)
            DB001399 = CDecVS(txtDB001399.Text)
            DB001400 = CDecVS(txtDB001400.Text)

            ' DB001395 is read after 398 to 400. Each of these assignments is independent of the
            ' others, so the order does not change any result.
            DB001395 = CDecVS(txtDB001395.Text)
            DB001403 = txtDB001403.Text

            If cmbDB001411.EditValue = Nothing Then
                DB001411 = 0
            Else
                DB001411 = CInt(cmbDB001411.EditValue)
            End If
            DB001412 = CDecVS(txtDB001412.Text)
            DB001413 = CDecVS(txtDB001413.Text)
            ' DB001415 gets the same blank-mask clearing as the other dates; only an exact
            ' "__/__/____" is cleared.
            DB001415 = txtDB001415.Text
            If DB001415 = "__/__/____" Then
                DB001415 = ""
            End If

            DB001416 = CDecVS(txtDB001416.Text)
            DB001417 = CDecVS(txtDB001417.Text)
            DB001418 = CDecVS(txtDB001418.Text)
            DB001419 = CDecVS(txtDB001419.Text)
            DB001420 = CDecVS(txtDB001420.Text)
            DB001421 = CDecVS(txtDB001421.Text)
            DB001422 = CDecVS(txtDB001422.Text)
            DB001423 = CDecVS(txtDB001423.Text)
            DB001424 = txtDB001424.Text
            DB001425 = txtDB001425.Text
            DB001426 = txtDB001426.Text
            DB001427 = txtDB001427.Text
            DB001431 = CDecVS(txtDB001431.Text)

            ' Three more combo-and-amount pairs: 432 with 433, 434 with 435, 436 with 437.
            If cmbDB001432.EditValue = Nothing Then
                DB001432 = 0
            Else
                DB001432 = CInt(cmbDB001432.EditValue)
            End If
            DB001433 = CDecVS(txtDB001433.Text)

            If cmbDB001434.EditValue = Nothing Then
                DB001434 = 0
            Else
                DB001434 = CInt(cmbDB001434.EditValue)
            End If
            DB001435 = CDecVS(txtDB001435.Text)

            If cmbDB001436.EditValue = Nothing Then
                DB001436 = 0
            Else
                DB001436 = CInt(cmbDB001436.EditValue)
            End If
            DB001437 = CDecVS(txtDB001437.Text)

            DB001438 = CDecVS(txtDB001438.Text)
            DB001439 = CDecVS(txtDB001439.Text)
            DB001440 = CDecVS(txtDB001440.Text)
            DB001441 = CDecVS(txtDB001441.Text)
            DB001442 = CDecVS(txtDB001442.Text)
            DB001443 = txtDB001443.Text
            DB001444 = chkDB001444.Checked

            DB001455 = CDecVS(txtDB001455.Text)

            DB001456 = CDecVS(txtDB001456.Text)
            DB001457 = CDecVS(txtDB001457.Text)

            DB001458 = CDecVS(txtDB001458.Text)
            DB001459 = CDecVS(txtDB001459.Text)


            ' DB001461 stores whatever the text box currently shows. Salva does not add anything
            ' up itself, so the total is only as current as the box was when the save started.
            DB001461 = CDecVS(txtDB001461.Text) 'sommatoria 
            DB001462 = CDecVS(txtDB001458.Text)
            DB001463 = CDecVS(txtDB001463.Text)
            ' DB001462 takes its final value here from cmbDB001462, replacing the assignment two
            ' lines up. An empty combo gives 0.
            If cmbDB001462.EditValue = Nothing Then
                DB001462 = 0
            Else
                DB001462 = CInt(cmbDB001462.EditValue)
            End If
            If cmbDB001464.EditValue = Nothing Then
                DB001464 = 0
            Else
                DB001464 = CInt(cmbDB001464.EditValue)
            End If
            DB001465 = CDecVS(txtDB001465.Text)
            DB001466 = txtDB001466.Text
            DB001467 = CDecVS(txtDB001467.Text)
            DB001468 = CDecVS(txtDB001468.Text)
            DB001469 = CDecVS(txtDB001469.Text)
            DB001470 = CDecVS(txtDB001470.Text)
            DB001471 = CDecVS(txtDB001471.Text)
            DB001472 = chkDB001472.Checked

            ' DB001473 and DB001486 below are string combos defaulting to "", while DB001484
            ' between them is an integer combo defaulting to 0.
            If cmbDB001473.EditValue = Nothing Then
                DB001473 = ""
            Else
                DB001473 = cmbDB001473.EditValue
            End If
            DB001474 = CDecVS(txtDB001474.Text)
            DB001475 = CDecVS(txtDB001475.Text)
            DB001476 = CDecVS(txtDB001476.Text)
            DB001477 = CDecVS(txtDB001477.Text)
            DB001478 = CDecVS(txtDB001478.Text)
            DB001479 = CDecVS(txtDB001479.Text)
            DB001481 = CDecVS(txtDB001481.Text)
            DB001482 = CDecVS(txtDB001482.Text)
            DB001483 = CDecVS(txtDB001483.Text)

            If cmbDB001484.EditValue = Nothing Then
                DB001484 = 0
            Else
                DB001484 = CInt(cmbDB001484.EditValue)
            End If
            DB001485 = CDecVS(txtDB001485.Text)

            If cmbDB001486.EditValue = Nothing Then
                DB001486 = ""
            Else
                DB001486 = cmbDB001486.EditValue
            End If
            DB001487 = CDecVS(txtDB001487.Text)
            DB001488 = CDecVS(txtDB001488.Text)

            ' The A89 and B89 boxes share the number 89 but are stored as two separate amounts.
            DB001A89 = CDecVS(txtDB001A89.Text)
            DB001B89 = CDecVS(txtDB001B89.Text)

            DB001490 = CDecVS(txtDB001490.Text)
            DB001491 = CDecVS(txtDB001491.Text)
            DB001492 = CDecVS(txtDB001492.Text)
            ' Both dates get the blank-mask check, so an untouched DB001493 or DB001494 is stored
            ' as "".
            DB001493 = txtDB001493.Text
            If DB001493 = "__/__/____" Then
                DB001493 = ""
            End If

            DB001494 = txtDB001494.Text
            If DB001494 = "__/__/____" Then
                DB001494 = ""
            End If

            DB001495 = txtDB001495.Text
            DB001496 = CDecVS(txtDB001496.Text)
            DB001497 = CDecVS(txtDB001497.Text)
            DB001498 = CDecVS(txtDB001498.Text)
            DB001499 = CDecVS(txtDB001499.Text)
            DB001500 = CDecVS(txtDB001500.Text)
            DB001501 = CDecVS(txtDB001501.Text)

            ' DB001511 to 516 are amounts, and DB001519 below is raw text before the next run of
            ' amounts.
            DB001511 = CDecVS(txtDB001511.Text)
            DB001512 = CDecVS(txtDB001512.Text)
            DB001513 = CDecVS(txtDB001513.Text)
            DB001514 = CDecVS(txtDB001514.Text)
            DB001515 = CDecVS(txtDB001515.Text)
            DB001516 = CDecVS(txtDB001516.Text)

            DB001519 = txtDB001519.Text
            DB001520 = CDecVS(txtDB001520.Text)
            DB001521 = CDecVS(txtDB001521.Text)
            DB001522 = CDecVS(txtDB001522.Text)
            DB001523 = CDecVS(txtDB001523.Text)
            DB001524 = CDecVS(txtDB001524.Text)

            DB001525 = txtDB001525.Text
            DB001526 = txtDB001526.Text

            DB001531 = CDecVS(txtDB001531.Text)
            DB001532 = CDecVS(txtDB001532.Text)
            DB001533 = CDecVS(txtDB001533.Text)
            DB001534 = CDecVS(txtDB001534.Text)
            DB001535 = CDecVS(txtDB001535.Text)
            DB001536 = txtDB001536.Text

            ' Integer combos 537, 551, 553, 571, 591 and 614 all use the 0 default, each followed
            ' by plain CDecVS amounts.
            If cmbDB001537.EditValue = Nothing Then
                DB001537 = 0
            Else
                DB001537 = CInt(cmbDB001537.EditValue)
            End If

            DB001538 = CDecVS(txtDB001538.Text)
            DB001539 = CDecVS(txtDB001539.Text)
            DB001540 = CDecVS(txtDB001540.Text)
            DB001541 = CDecVS(txtDB001541.Text)
            DB001542 = CDecVS(txtDB001542.Text)
            DB001543 = CDecVS(txtDB001543.Text)
            DB001544 = CDecVS(txtDB001544.Text)
            DB001545 = CDecVS(txtDB001545.Text)
            DB001546 = CDecVS(txtDB001546.Text)
            DB001547 = CDecVS(txtDB001547.Text)
            DB001548 = CDecVS(txtDB001548.Text)
            DB001549 = CDecVS(txtDB001549.Text)
            DB001550 = CDecVS(txtDB001550.Text)

            If cmbDB001551.EditValue = Nothing Then
                DB001551 = 0
            Else
                DB001551 = CInt(cmbDB001551.EditValue)
            End If

            DB001552 = CDecVS(txtDB001552.Text)

            If cmbDB001553.EditValue = Nothing Then
                DB001553 = 0
            Else
                DB001553 = CInt(cmbDB001553.EditValue)
            End If

            DB001554 = CDecVS(txtDB001554.Text)
            DB001561 = CDecVS(txtDB001561.Text)
            DB001562 = CDecVS(txtDB001562.Text)
            DB001563 = CDecVS(txtDB001563.Text)
            DB001564 = CDecVS(txtDB001564.Text)
            DB001565 = CDecVS(txtDB001565.Text)
            DB001566 = CDecVS(txtDB001566.Text)

            If cmbDB001571.EditValue = Nothing Then
                DB001571 = 0
            Else
                DB001571 = CInt(cmbDB001571.EditValue)
            End If

            DB001572 = CDecVS(txtDB001572.Text)
            DB001573 = CDecVS(txtDB001573.Text)
            DB001574 = CDecVS(txtDB001574.Text)
            DB001575 = CDecVS(txtDB001575.Text)
            DB001576 = CDecVS(txtDB001576.Text)
            DB001577 = CDecVS(txtDB001577.Text)
            DB001578 = CDecVS(txtDB001578.Text)
            DB001579 = CDecVS(txtDB001579.Text)
            DB001580 = CDecVS(txtDB001580.Text)
            DB001581 = CDecVS(txtDB001581.Text)
            DB001582 = CDecVS(txtDB001582.Text)
            DB001583 = CDecVS(txtDB001583.Text)


            If cmbDB001591.EditValue = Nothing Then
                DB001591 = 0
            Else
                DB001591 = CInt(cmbDB001591.EditValue)
            End If

            DB001592 = CDecVS(txtDB001592.Text)
            DB001593 = CDecVS(txtDB001593.Text)
            DB001594 = CDecVS(txtDB001594.Text)
            DB001595 = CDecVS(txtDB001595.Text)
            DB001596 = CDecVS(txtDB001596.Text)
            DB001597 = CDecVS(txtDB001597.Text)
            DB001598 = CDecVS(txtDB001598.Text)
            DB001599 = CDecVS(txtDB001599.Text)
            DB001600 = CDecVS(txtDB001600.Text)
            DB001601 = CDecVS(txtDB001601.Text)
            DB001602 = CDecVS(txtDB001602.Text)
            DB001603 = CDecVS(txtDB001603.Text)

            ' DB001613 is raw text placed between two amounts and combo 614.
            DB001611 = CDecVS(txtDB001611.Text)
            DB001612 = CDecVS(txtDB001612.Text)
            DB001613 = txtDB001613.Text

            If cmbDB001614.EditValue = Nothing Then
                DB001614 = 0
            Else
                DB001614 = CInt(cmbDB001614.EditValue)
            End If

            DB001615 = CDecVS(txtDB001615.Text)
            DB001616 = CDecVS(txtDB001616.Text)
            DB001617 = CDecVS(txtDB001617.Text)
            DB001618 = CDecVS(txtDB001618.Text)
            DB001619 = CDecVS(txtDB001619.Text)
            DB001620 = CDecVS(txtDB001620.Text)

            DB001631 = CDecVS(txtDB001631.Text)
            DB001632 = CDecVS(txtDB001632.Text)

            ' DB001651 to 663 are amounts except DB001658, which is taken as raw text.
            DB001651 = CDecVS(txtDB001651.Text)
            DB001652 = CDecVS(txtDB001652.Text)
            DB001653 = CDecVS(txtDB001653.Text)
            DB001654 = CDecVS(txtDB001654.Text)
            DB001655 = CDecVS(txtDB001655.Text)
            DB001656 = CDecVS(txtDB001656.Text)
            DB001657 = CDecVS(txtDB001657.Text)
            DB001658 = txtDB001658.Text
            DB001659 = CDecVS(txtDB001659.Text)
            DB001660 = CDecVS(txtDB001660.Text)
            DB001661 = CDecVS(txtDB001661.Text)
            DB001662 = CDecVS(txtDB001662.Text)
            DB001663 = CDecVS(txtDB001663.Text)

            ' DB001681 is text; 682 and 683 are Booleans taken straight from Checked.
            DB001681 = txtDB001681.Text
            DB001682 = chkDB001682.Checked
            DB001683 = chkDB001683.Checked

            'immobili all'estero con «criterio del valore in euro»
            'imposte e importi a credito
            DB601001 = chkDB601001.Checked
            ' Rows DB601 to DB609 follow here. DB601 holds only a checkbox, text 004 and spin
            ' value 005, while each of DB602 to DB609 has a string combo 001, text 004, spin Value
            ' 005, amount A07, text flag B07, checkbox 008 and spin Value 010.
            DB601004 = txtDB601004.Text
            DB601005 = udDB601005.Value
            'imposte e importi a debito
            If cmbDB602001.EditValue = Nothing Then
                DB602001 = ""
            Else
                DB602001 = cmbDB602001.EditValue
            End If
            DB602004 = txtDB602004.Text
            DB602005 = udDB602005.Value

            DB602A07 = CDecVS(txtDB602A07.Text)
            ' The B07 checkbox is stored as the letter "C" when ticked and as "" otherwise, not as
            ' a Boolean; a ticked chkDB602B07 gives DB602B07 = "C", so readers must compare text.
            If chkDB602B07.Checked = True Then
                DB602B07 = "C"
            Else
                DB602B07 = ""
            End If
            DB602008 = chkDB602008.Checked
            DB602010 = udDB602010.Value


            ' Row DB603, with the same layout and defaults as DB602.
            If cmbDB603001.EditValue = Nothing Then
                DB603001 = ""
            Else
                DB603001 = cmbDB603001.EditValue
            End If

            DB603004 = txtDB603004.Text
            DB603005 = udDB603005.Value
            DB603A07 = CDecVS(txtDB603A07.Text)

            If chkDB603B07.Checked = True Then
                DB603B07 = "C"
            Else
                DB603B07 = ""
            End If


            DB603008 = chkDB603008.Checked
            DB603010 = udDB603010.Value

            If cmbDB604001.EditValue = Nothing Then
                DB604001 = ""
            Else
                DB604001 = cmbDB604001.EditValue
            End If
            DB604004 = txtDB604004.Text
            DB604005 = udDB604005.Value
            DB604A07 = CDecVS(txtDB604A07.Text)
            If chkDB604B07.Checked = True Then
                DB604B07 = "C"
            Else
                DB604B07 = ""
            End If
            DB604008 = chkDB604008.Checked
            DB604010 = udDB604010.Value

            If cmbDB605001.EditValue = Nothing Then
                DB605001 = ""
            Else
                DB605001 = cmbDB605001.EditValue
            End If
            DB605004 = txtDB605004.Text
            DB605005 = udDB605005.Value
            DB605A07 = CDecVS(txtDB605A07.Text)
            If chkDB605B07.Checked = True Then
                DB605B07 = "C"
            Else
                DB605B07 = ""
            End If
            DB605008 = chkDB605008.Checked
            DB605010 = udDB605010.Value

            If cmbDB606001.EditValue = Nothing Then
                DB606001 = ""
            Else
                DB606001 = cmbDB606001.EditValue
            End If
            DB606004 = txtDB606004.Text
            DB606005 = udDB606005.Value
            DB606A07 = CDecVS(txtDB606A07.Text)
            If chkDB606B07.Checked = True Then
                DB606B07 = "C"
            Else
                DB606B07 = ""
            End If
            DB606008 = chkDB606008.Checked
            DB606010 = udDB606010.Value

            If cmbDB607001.EditValue = Nothing Then
                DB607001 = ""
            Else
                DB607001 = cmbDB607001.EditValue
            End If
            DB607004 = txtDB607004.Text
            DB607005 = udDB607005.Value
            DB607A07 = CDecVS(txtDB607A07.Text)
            If chkDB607B07.Checked = True Then
                DB607B07 = "C"
            Else
                DB607B07 = ""
            End If
            DB607008 = chkDB607008.Checked
            DB607010 = udDB607010.Value

            If cmbDB608001.EditValue = Nothing Then
                DB608001 = ""
            Else
                DB608001 = cmbDB608001.EditValue
            End If
            DB608004 = txtDB608004.Text
            DB608005 = udDB608005.Value
            DB608A07 = CDecVS(txtDB608A07.Text)
            If chkDB608B07.Checked = True Then
                DB608B07 = "C"
            Else
                DB608B07 = ""
            End If
            DB608008 = chkDB608008.Checked
            DB608010 = udDB608010.Value

            If cmbDB609001.EditValue = Nothing Then
                DB609001 = ""
            Else
                DB609001 = cmbDB609001.EditValue
            End If
            DB609004 = txtDB609004.Text
            DB609005 = udDB609005.Value
            DB609A07 = CDecVS(txtDB609A07.Text)
            If chkDB609B07.Checked = True Then
                DB609B07 = "C"
            Else
                DB609B07 = ""
            End If
            DB609008 = chkDB609008.Checked
            DB609010 = udDB609010.Value


            'Immobili all'estero detassati da trasmettere con la dichiarazione
            'Periodo d'imposta precedente. (Criterio del valore in euro ancora utilizzato
            'Immobili all'estero soggetti ancora all'imposta sui redditi del 
            '2008 e presenti nelle precedenti dichiarazioni.
            DB001701 = txtDB001701.Text
            ' Fields 701 to 706 take two integer combos with 0 defaults, an amount 704 and raw
            ' texts; the group from 707 to 713 repeats this shape.
            If cmbDB001702.EditValue = Nothing Then
                DB001702 = 0
            Else
                DB001702 = CInt(cmbDB001702.EditValue)
            End If
            If cmbDB001703.EditValue = Nothing Then
                DB001703 = 0
            Else
                DB001703 = CInt(cmbDB001703.EditValue)
            End If
            DB001704 = CDecVS(txtDB001704.Text)
            DB001705 = txtDB001705.Text
            DB001706 = chkDB001706.Checked


            'Immobili all'estero detassati da trasmettere con la dichiarazione
            'Periodo d'imposta in corso (Criterio del valore in euro ancora utilizzato)  
            DB001707 = txtDB001707.Text
            DB001708 = txtDB001708.Text

            ' Combos 709 and 710 match 702 and 703 seven numbers apart, with the same 0 default.
            If cmbDB001709.EditValue = Nothing Then
                DB001709 = 0
            Else
                DB001709 = CInt(cmbDB001709.EditValue)
            End If
            If cmbDB001710.EditValue = Nothing Then
                DB001710 = 0
            Else
                DB001710 = CInt(cmbDB001710.EditValue)
            End If
            DB001711 = CDecVS(txtDB001711.Text)
            DB001712 = txtDB001712.Text
            DB001713 = chkDB001713.Checked

            'imposte e importi a debito (criterio del valore in euro ancora utilizzato)
            If cmbDB001741.EditValue = Nothing Then
                DB001741 = 0
            Else
                DB001741 = CInt(cmbDB001741.EditValue)
            End If
            DB001742 = CDecVS(txtDB001742.Text)

            ' Three combo-and-amount pairs (741 to 746), in the same pattern as the 341 to 352
            ' pairs.
            If cmbDB001743.EditValue = Nothing Then
                DB001743 = 0
            Else
                DB001743 = CInt(cmbDB001743.EditValue)
            End If
            DB001744 = CDecVS(txtDB001744.Text)

            If cmbDB001745.EditValue = Nothing Then
                DB001745 = 0
            Else
                DB001745 = CInt(cmbDB001745.EditValue)
            End If

            DB001746 = CDecVS(txtDB001746.Text)
            ' DB001761 to 786 close the G amounts before the DC section; they are all CDecVS
            ' conversions.
            DB001761 = CDecVS(txtDB001761.Text)

            DB001762 = CDecVS(txtDB001762.Text)
            DB001763 = CDecVS(txtDB001763.Text)
            DB001764 = CDecVS(txtDB001764.Text)
            DB001765 = CDecVS(txtDB001765.Text)
            DB001766 = CDecVS(txtDB001766.Text)

            DB001771 = CDecVS(txtDB001771.Text)
            DB001772 = CDecVS(txtDB001772.Text)
            DB001773 = CDecVS(txtDB001773.Text)
            DB001774 = CDecVS(txtDB001774.Text)
            DB001775 = CDecVS(txtDB001775.Text)
            DB001781 = CDecVS(txtDB001781.Text)
            DB001782 = CDecVS(txtDB001782.Text)
            DB001783 = CDecVS(txtDB001783.Text)
            DB001784 = CDecVS(txtDB001784.Text)
            DB001785 = CDecVS(txtDB001785.Text)
            DB001786 = CDecVS(txtDB001786.Text)

            'SEZIONE Contratti di locazione e Ascq
            DC001001 = txtDC001001.Text
            ' The DC section continues inside the chkQuadroG test, so it too is skipped when
            ' Quadro G is off.
            DC001002 = chkDC001002.Checked
            DC001003 = chkDC001003.Checked

            DC001004 = CDecVS(txtDC001004.Text)
            DC001005 = CDecVS(txtDC001005.Text)
            DC001006 = CDecVS(txtDC001006.Text)
            DC001007 = chkDC001007.Checked

            ' Twelve checkboxes are collected into TmpDC001008; the array has slots 0 to 12, but
            ' slot 0 is never used. The loop below joins slots 1 to 12 after a four-space prefix,
            ' giving a 16-character string. With only chkDC001008_1 and chkDC001008_12 ticked,
            ' DC001008 becomes "    100000000001".
            Dim TmpDC001008(12) As String
            If chkDC001008_1.Checked = True Then
                TmpDC001008(1) = "1"
            Else
                TmpDC001008(1) = "0"
            End If

            If chkDC001008_2.Checked = True Then
                TmpDC001008(2) = "1"
            Else
                TmpDC001008(2) = "0"
            End If
            If chkDC001008_3.Checked = True Then
                TmpDC001008(3) = "1"
            Else
                TmpDC001008(3) = "0"
            End If
            If chkDC001008_4.Checked = True Then
                TmpDC001008(4) = "1"
            Else
                TmpDC001008(4) = "0"
            End If
            If chkDC001008_5.Checked = True Then
                TmpDC001008(5) = "1"
            Else
                TmpDC001008(5) = "0"
            End If
            If chkDC001008_6.Checked = True Then
                TmpDC001008(6) = "1"
            Else
                TmpDC001008(6) = "0"
            End If
            If chkDC001008_7.Checked = True Then
                TmpDC001008(7) = "1"
            Else
                TmpDC001008(7) = "0"
            End If
            If chkDC001008_8.Checked = True Then
                TmpDC001008(8) = "1"
            Else
                TmpDC001008(8) = "0"
            End If
            If chkDC001008_9.Checked = True Then
                TmpDC001008(9) = "1"
            Else
                TmpDC001008(9) = "0"
            End If
            If chkDC001008_10.Checked = True Then
                TmpDC001008(10) = "1"
            Else
                TmpDC001008(10) = "0"
            End If
            If chkDC001008_11.Checked = True Then
                TmpDC001008(11) = "1"
            Else
                TmpDC001008(11) = "0"
            End If
            If chkDC001008_12.Checked = True Then
                TmpDC001008(12) = "1"
            Else
                TmpDC001008(12) = "0"
            End If
            ' Starting from four spaces instead of "" fixes the first four characters. Box 1 is
            ' therefore at position 5 and box 12 at position 16, and any code reading a single box
            ' must offset by four.
            DC001008 = "    "
            ' k is declared in the For header, so each of these loops has its own counter and they
            ' do not interfere with each other.
            For k As Integer = 1 To 12
                DC001008 = DC001008 & TmpDC001008(k)
            Next

            DC001009 = txtDC001009.Text
            DC001010 = txtDC001010.Text
            DC001011 = txtDC001011.Text
            DC001012 = CDecVS(txtDC001012.Text)

            DC001A13 = CDecVS(txtDC001A13.Text)
            DC001B13 = CDecVS(txtDC001B13.Text)

            DC001014 = CDecVS(txtDC001014.Text)
            DC001015 = CDecVS(txtDC001015.Text)
            DC001016 = CDecVS(txtDC001016.Text)

            DC001017 = txtDC001017.Text
            DC001018 = CDecVS(txtDC001018.Text)
            DC001019 = CDecVS(txtDC001019.Text)
            DC001020 = CDecVS(txtDC001020.Text)
            DC001021 = CDecVS(txtDC001021.Text)
            DC001022 = CDecVS(txtDC001022.Text)
            DC001023 = CDecVS(txtDC001023.Text)
            DC001024 = CDecVS(txtDC001024.Text)
            DC001025 = CDecVS(txtDC001025.Text)
            DC001026 = CDecVS(txtDC001026.Text)
            DC001027 = CDecVS(txtDC001027.Text)
            DC001028 = CDecVS(txtDC001028.Text)
            DC001029 = CDecVS(txtDC001029.Text)
            DC001030 = CDecVS(txtDC001030.Text)
            DC001031 = CDecVS(txtDC001031.Text)
            DC001032 = CDecVS(txtDC001032.Text)

            DC001033 = CDecVS(txtDC001033.Text)
            DC001034 = CDecVS(txtDC001034.Text)

            DC001035 = CDecVS(txtDC001035.Text)
            DC001036 = CDecVS(txtDC001036.Text)
            DC001037 = chkDC001037.Checked

            ' DC001038 is built the same way from chkDC001038_1 to _12: four spaces plus twelve
            ' "1" or "0" characters.
            Dim TmpDC001038(12) As String
            If chkDC001038_1.Checked = True Then
                TmpDC001038(1) = "1"
            Else
                TmpDC001038(1) = "0"
            End If

            If chkDC001038_2.Checked = True Then
                TmpDC001038(2) = "1"
            Else
                TmpDC001038(2) = "0"
            End If
            If chkDC001038_3.Checked = True Then
                TmpDC001038(3) = "1"
            Else
                TmpDC001038(3) = "0"
            End If
            If chkDC001038_4.Checked = True Then
                TmpDC001038(4) = "1"
            Else
                TmpDC001038(4) = "0"
            End If
            If chkDC001038_5.Checked = True Then
                TmpDC001038(5) = "1"
            Else
                TmpDC001038(5) = "0"
            End If
            If chkDC001038_6.Checked = True Then
                TmpDC001038(6) = "1"
            Else
                TmpDC001038(6) = "0"
            End If
            If chkDC001038_7.Checked = True Then
                TmpDC001038(7) = "1"
            Else
                TmpDC001038(7) = "0"
            End If
            If chkDC001038_8.Checked = True Then
                TmpDC001038(8) = "1"
            Else
                TmpDC001038(8) = "0"
            End If
            If chkDC001038_9.Checked = True Then
                TmpDC001038(9) = "1"
            Else
                TmpDC001038(9) = "0"
            End If
            If chkDC001038_10.Checked = True Then
                TmpDC001038(10) = "1"
            Else
                TmpDC001038(10) = "0"
            End If
            If chkDC001038_11.Checked = True Then
                TmpDC001038(11) = "1"
            Else
                TmpDC001038(11) = "0"
            End If
            If chkDC001038_12.Checked = True Then
                TmpDC001038(12) = "1"
            Else
                TmpDC001038(12) = "0"
            End If
            DC001038 = "    "
            For k As Integer = 1 To 12
                DC001038 = DC001038 & TmpDC001038(k)
            Next


            DC001039 = txtDC001039.Text

            ' The same 16-character build for DC001040; with no box ticked the result is four
            ' spaces followed by twelve zeros.
            Dim TmpDC001040(12) As String
            If chkDC001040_1.Checked = True Then
                TmpDC001040(1) = "1"
            Else
                TmpDC001040(1) = "0"
            End If

            If chkDC001040_2.Checked = True Then
                TmpDC001040(2) = "1"
            Else
                TmpDC001040(2) = "0"
            End If
            If chkDC001040_3.Checked = True Then
                TmpDC001040(3) = "1"
            Else
                TmpDC001040(3) = "0"
            End If
            If chkDC001040_4.Checked = True Then
                TmpDC001040(4) = "1"
            Else
                TmpDC001040(4) = "0"
            End If
            If chkDC001040_5.Checked = True Then
                TmpDC001040(5) = "1"
            Else
                TmpDC001040(5) = "0"
            End If
            If chkDC001040_6.Checked = True Then
                TmpDC001040(6) = "1"
            Else
                TmpDC001040(6) = "0"
            End If
            If chkDC001040_7.Checked = True Then
                TmpDC001040(7) = "1"
            Else
                TmpDC001040(7) = "0"
            End If
            If chkDC001040_8.Checked = True Then
                TmpDC001040(8) = "1"
            Else
                TmpDC001040(8) = "0"
            End If
            If chkDC001040_9.Checked = True Then
                TmpDC001040(9) = "1"
            Else
                TmpDC001040(9) = "0"
            End If
            If chkDC001040_10.Checked = True Then
                TmpDC001040(10) = "1"
            Else
                TmpDC001040(10) = "0"
            End If
            If chkDC001040_11.Checked = True Then
                TmpDC001040(11) = "1"
            Else
                TmpDC001040(11) = "0"
            End If
            If chkDC001040_12.Checked = True Then
                TmpDC001040(12) = "1"
            Else
                TmpDC001040(12) = "0"
            End If
            DC001040 = "    "
            For k As Integer = 1 To 12
                DC001040 = DC001040 & TmpDC001040(k)
            Next


            DC001041 = txtDC001041.Text
            DC001042 = CDecVS(txtDC001042.Text)

            DC001043 = txtDC001043.Text
            ' The same scheme for DC001044. Each Tmp array is declared inside the If block, so it
            ' exists only while Quadro G is being copied.
            Dim TmpDC001044(12) As String
            If chkDC001044_1.Checked = True Then
                TmpDC001044(1) = "1"
            Else
                TmpDC001044(1) = "0"
            End If

            If chkDC001044_2.Checked = True Then
                TmpDC001044(2) = "1"
            Else
                TmpDC001044(2) = "0"
            End If
            If chkDC001044_3.Checked = True Then
                TmpDC001044(3) = "1"
            Else
                TmpDC001044(3) = "0"
            End If
            If chkDC001044_4.Checked = True Then
                TmpDC001044(4) = "1"
            Else
                TmpDC001044(4) = "0"
            End If
            If chkDC001044_5.Checked = True Then
                TmpDC001044(5) = "1"
            Else
                TmpDC001044(5) = "0"
            End If
            If chkDC001044_6.Checked = True Then
                TmpDC001044(6) = "1"
            Else
                TmpDC001044(6) = "0"
            End If
            If chkDC001044_7.Checked = True Then
                TmpDC001044(7) = "1"
            Else
                TmpDC001044(7) = "0"
            End If
            If chkDC001044_8.Checked = True Then
                TmpDC001044(8) = "1"
            Else
                TmpDC001044(8) = "0"
            End If
            If chkDC001044_9.Checked = True Then
                TmpDC001044(9) = "1"
            Else
                TmpDC001044(9) = "0"
            End If
            If chkDC001044_10.Checked = True Then
                TmpDC001044(10) = "1"
            Else
                TmpDC001044(10) = "0"
            End If
            If chkDC001044_11.Checked = True Then
                TmpDC001044(11) = "1"
            Else
                TmpDC001044(11) = "0"
            End If
            If chkDC001044_12.Checked = True Then
                TmpDC001044(12) = "1"
            Else
                TmpDC001044(12) = "0"
            End If
            DC001044 = "    "
            For k As Integer = 1 To 12
                DC001044 = DC001044 & TmpDC001044(k)
            Next

            DC001045 = CDecVS(txtDC001045.Text)
            DC001046 = CDecVS(txtDC001046.Text)
            DC001047 = CDecVS(txtDC001047.Text)
            DC001048 = CDecVS(txtDC001048.Text)
            DC001049 = chkDC001049.Checked

            ' DC001050 is built the same way; it is the fifth of the seven 16-character flag
            ' strings in this section.
            Dim TmpDC001050(12) As String
            If chkDC001050_1.Checked = True Then
                TmpDC001050(1) = "1"
            Else
                TmpDC001050(1) = "0"
            End If

            If chkDC001050_2.Checked = True Then
                TmpDC001050(2) = "1"
            Else
                TmpDC001050(2) = "0"
            End If
            If chkDC001050_3.Checked = True Then
                TmpDC001050(3) = "1"
            Else
                TmpDC001050(3) = "0"
            End If
            If chkDC001050_4.Checked = True Then
                TmpDC001050(4) = "1"
            Else
                TmpDC001050(4) = "0"
            End If
            If chkDC001050_5.Checked = True Then
                TmpDC001050(5) = "1"
            Else
                TmpDC001050(5) = "0"
            End If
            If chkDC001050_6.Checked = True Then
                TmpDC001050(6) = "1"
            Else
                TmpDC001050(6) = "0"
            End If
            If chkDC001050_7.Checked = True Then
                TmpDC001050(7) = "1"
            Else
                TmpDC001050(7) = "0"
            End If
            If chkDC001050_8.Checked = True Then
                TmpDC001050(8) = "1"
            Else
                TmpDC001050(8) = "0"
            End If
            If chkDC001050_9.Checked = True Then
                TmpDC001050(9) = "1"
            Else
                TmpDC001050(9) = "0"
            End If
            If chkDC001050_10.Checked = True Then
                TmpDC001050(10) = "1"
            Else
                TmpDC001050(10) = "0"
            End If
            If chkDC001050_11.Checked = True Then
                TmpDC001050(11) = "1"
            Else
                TmpDC001050(11) = "0"
            End If
            If chkDC001050_12.Checked = True Then
                TmpDC001050(12) = "1"
            Else
                TmpDC001050(12) = "0"
            End If
            DC001050 = "    "
            For k As Integer = 1 To 12
                DC001050 = DC001050 & TmpDC001050(k)
            Next

            If cmbDC001051.EditValue = Nothing Then
                DC001051 = ""
            Else
                DC001051 = cmbDC001051.EditValue
            End If

            DC001052 = txtDC001052.Text

            DC001053 = CDecVS(txtDC001053.Text)
            DC001054 = CDecVS(txtDC001054.Text)
            DC001055 = CDecVS(txtDC001055.Text)
            DC001056 = CDecVS(txtDC001056.Text)
            DC001057 = CDecVS(txtDC001057.Text)
            DC001058 = CDecVS(txtDC001058.Text)
            DC001059 = chkDC001059.Checked

            ' DC001060, the sixth flag string, uses the same four-space prefix.
            Dim TmpDC001060(12) As String
            If chkDC001060_1.Checked = True Then
                TmpDC001060(1) = "1"
            Else
                TmpDC001060(1) = "0"
            End If

            If chkDC001060_2.Checked = True Then
                TmpDC001060(2) = "1"
            Else
                TmpDC001060(2) = "0"
            End If
            If chkDC001060_3.Checked = True Then
                TmpDC001060(3) = "1"
            Else
                TmpDC001060(3) = "0"
            End If
            If chkDC001060_4.Checked = True Then
                TmpDC001060(4) = "1"
            Else
                TmpDC001060(4) = "0"
            End If
            If chkDC001060_5.Checked = True Then
                TmpDC001060(5) = "1"
            Else
                TmpDC001060(5) = "0"
            End If
            If chkDC001060_6.Checked = True Then
                TmpDC001060(6) = "1"
            Else
                TmpDC001060(6) = "0"
            End If
            If chkDC001060_7.Checked = True Then
                TmpDC001060(7) = "1"
            Else
                TmpDC001060(7) = "0"
            End If
            If chkDC001060_8.Checked = True Then
                TmpDC001060(8) = "1"
            Else
                TmpDC001060(8) = "0"
            End If
            If chkDC001060_9.Checked = True Then
                TmpDC001060(9) = "1"
            Else
                TmpDC001060(9) = "0"
            End If
            If chkDC001060_10.Checked = True Then
                TmpDC001060(10) = "1"
            Else
                TmpDC001060(10) = "0"
            End If
            If chkDC001060_11.Checked = True Then
                TmpDC001060(11) = "1"
            Else
                TmpDC001060(11) = "0"
            End If
            If chkDC001060_12.Checked = True Then
                TmpDC001060(12) = "1"
            Else
                TmpDC001060(12) = "0"
            End If
            DC001060 = "    "
            For k As Integer = 1 To 12
                DC001060 = DC001060 & TmpDC001060(k)
            Next

            If cmbDC001061.EditValue = Nothing Then
                DC001061 = ""
            Else
                DC001061 = cmbDC001061.EditValue
            End If
            If cmbDC001062.EditValue = Nothing Then
                DC001062 = ""
            Else
                DC001062 = cmbDC001062.EditValue
            End If

            DC001063 = CDecVS(txtDC001063.Text)
            DC001064 = CDecVS(txtDC001064.Text)
            DC001065 = CDecVS(txtDC001065.Text)
            DC001066 = CDecVS(txtDC001066.Text)
            DC001067 = CDecVS(txtDC001067.Text)
            DC001068 = CDecVS(txtDC001068.Text)
            DC001069 = chkDC001069.Checked


            ' DC001070, the seventh and last flag string, is built with the same loop.
            Dim TmpDC001070(12) As String
            If chkDC001070_1.Checked = True Then
                TmpDC001070(1) = "1"
            Else
                TmpDC001070(1) = "0"
            End If

            If chkDC001070_2.Checked = True Then
                TmpDC001070(2) = "1"
            Else
                TmpDC001070(2) = "0"
            End If
            If chkDC001070_3.Checked = True Then
                TmpDC001070(3) = "1"
            Else
                TmpDC001070(3) = "0"
            End If
            If chkDC001070_4.Checked = True Then
                TmpDC001070(4) = "1"
            Else
                TmpDC001070(4) = "0"
            End If
            If chkDC001070_5.Checked = True Then
                TmpDC001070(5) = "1"
            Else
                TmpDC001070(5) = "0"
            End If
            If chkDC001070_6.Checked = True Then
                TmpDC001070(6) = "1"
            Else
                TmpDC001070(6) = "0"
            End If
            If chkDC001070_7.Checked = True Then
                TmpDC001070(7) = "1"
            Else
                TmpDC001070(7) = "0"
            End If
            If chkDC001070_8.Checked = True Then
                TmpDC001070(8) = "1"
            Else
                TmpDC001070(8) = "0"
            End If
            If chkDC001070_9.Checked = True Then
                TmpDC001070(9) = "1"
            Else
                TmpDC001070(9) = "0"
            End If
            If chkDC001070_10.Checked = True Then
                TmpDC001070(10) = "1"
            Else
                TmpDC001070(10) = "0"
            End If
            If chkDC001070_11.Checked = True Then
                TmpDC001070(11) = "1"
            Else
                TmpDC001070(11) = "0"
            End If
            If chkDC001070_12.Checked = True Then
                TmpDC001070(12) = "1"
            Else
                TmpDC001070(12) = "0"
            End If
            DC001070 = "    "
            For k As Integer = 1 To 12
                DC001070 = DC001070 & TmpDC001070(k)
            Next

            ' DC001071 is a Boolean, and DC001072 next to it is a string combo defaulting to "".
            DC001071 = chkDC001071.Checked

            If cmbDC001072.EditValue = Nothing Then
                DC001072 = ""
            Else
                DC001072 = cmbDC001072.EditValue
            End If

            ' DC001073 to 079 are mostly raw texts, with DC001076 the only amount among them.
            DC001073 = txtDC001073.Text
            DC001074 = txtDC001074.Text
            DC001075 = txtDC001075.Text
            DC001076 = CDecVS(txtDC001076.Text)
            DC001077 = txtDC001077.Text
            DC001078 = txtDC001078.Text
            DC001079 = txtDC001079.Text
            If cmbDC001080.EditValue = Nothing Then
                DC001080 = ""
            Else
                DC001080 = cmbDC001080.EditValue
            End If

            DC001081 = CDecVS(txtDC001081.Text)
            DC001082 = CDecVS(txtDC001082.Text)
            DC001083 = CDecVS(txtDC001083.Text)
            DC001084 = CDecVS(txtDC001084.Text)
            DC001085 = chkDC001085.Checked
            DC001086 = CDecVS(txtDC001086.Text)
            ' DC001091 is a string combo; the texts 093 to 095 and the checkbox 096 end the DC
            ' section.
            If cmbDC001091.EditValue = Nothing Then
                DC001091 = ""
            Else
                DC001091 = cmbDC001091.EditValue
            End If

            DC001092 = CDecVS(txtDC001092.Text)
            DC001093 = txtDC001093.Text
            DC001094 = txtDC001094.Text

            DC001095 = txtDC001095.Text
            DC001096 = chkDC001096.Checked


            '779/1 Crediti - imposte e importi a credito

            DF001801 = CDecVS(txtDF001801.Text)
            ' DF001801 to 813 open the DF section as CDecVS amounts; like DC, the DF section is
            ' copied only when Quadro G is ticked.
            DF001802 = CDecVS(txtDF001802.Text)
            DF001803 = CDecVS(txtDF001803.Text)
            DF001804 = CDecVS(txtDF001804.Text)
            DF001805 = CDecVS(txtDF001805.Text)
            DF001806 = CDecVS(txtDF001806.Text)
            DF001807 = CDecVS(txtDF001807.Text)
            DF001808 = CDecVS(txtDF001808.Text)
            DF001809 = CDecVS(txtDF001809.Text)
            DF001810 = CDecVS(txtDF001810.Text)
            DF001811 = CDecVS(txtDF001811.Text)
            DF001812 = CDecVS(txtDF001812.Text)
            DF001813 = CDecVS(txtDF001813.Text)
            ' Both DF dates are cleared to "" only when the box still shows the bare "__/__/____"
            ' mask.
            DF001814 = txtDF001814.Text

            If DF001814 = "__/__/____" Then
                DF001814 = ""
            End If

            DF001815 = txtDF001815.Text
            If DF001815 = "__/__/____" Then
                DF001815 = ""
            End If

            DF001816 = CDecVS(txtDF001816.Text)
            DF001817 = CDecVS(txtDF001817.Text)
            DF001818 = chkDF001818.Checked
            DF001819 = txtDF001819.Text

            ' Each A/B pair (20 to 22, and later 35 to 37, 57 to 59, 75 and 83) is stored as two
            ' independent amounts.
            DF001A20 = CDecVS(txtDF001A20.Text)
            DF001B20 = CDecVS(txtDF001B20.Text)
            DF001A21 = CDecVS(txtDF001A21.Text)
            DF001B21 = CDecVS(txtDF001B21.Text)
            DF001A22 = CDecVS(txtDF001A22.Text)
            DF001B22 = CDecVS(txtDF001B22.Text)

            DF001823 = CDecVS(txtDF001823.Text)
            DF001824 = CDecVS(txtDF001824.Text)
            DF001825 = txtDF001825.Text
            DF001826 = CDecVS(txtDF001826.Text)
            DF001827 = CDecVS(txtDF001827.Text)
            DF001828 = CDecVS(txtDF001828.Text)
            DF001829 = txtDF001829.Text
            DF001830 = CDecVS(txtDF001830.Text)
            DF001831 = txtDF001831.Text
            DF001832 = CDecVS(txtDF001832.Text)
            DF001833 = txtDF001833.Text
            DF001834 = txtDF001834.Text

            DF001A35 = CDecVS(txtDF001A35.Text)
            DF001B35 = CDecVS(txtDF001B35.Text)
            DF001A36 = CDecVS(txtDF001A36.Text)
            DF001B36 = CDecVS(txtDF001B36.Text)
            DF001A37 = CDecVS(txtDF001A37.Text)
            DF001B37 = CDecVS(txtDF001B37.Text)

            DF001838 = CDecVS(txtDF001838.Text)
            DF001839 = CDecVS(txtDF001839.Text)
            DF001840 = CDecVS(txtDF001840.Text)
            DF001841 = txtDF001841.Text
            DF001842 = CDecVS(txtDF001842.Text)
            DF001843 = CDecVS(txtDF001843.Text)
            DF001844 = CDecVS(txtDF001844.Text)
            DF001845 = txtDF001845.Text
            DF001846 = CDecVS(txtDF001846.Text)


            DF001847 = CDecVS(txtDF001847.Text)

            DF001848 = CDecVS(txtDF001848.Text)
            DF001849 = CDecVS(txtDF001849.Text)

            DF001850 = txtDF001850.Text
            DF001851 = CDecVS(txtDF001851.Text)
            DF001852 = txtDF001852.Text
            DF001853 = txtDF001853.Text
            DF001854 = chkDF001854.Checked
            DF001855 = chkDF001855.Checked
            DF001856 = txtDF001856.Text

            DF001A57 = CDecVS(txtDF001A57.Text)
            DF001B57 = CDecVS(txtDF001B57.Text)
            DF001A58 = CDecVS(txtDF001A58.Text)
            DF001B58 = CDecVS(txtDF001B58.Text)
            DF001A59 = CDecVS(txtDF001A59.Text)
            DF001B59 = CDecVS(txtDF001B59.Text)

            DF001860 = CDecVS(txtDF001860.Text)
            DF001861 = CDecVS(txtDF001861.Text)
            DF001862 = CDecVS(txtDF001862.Text)

            DF001863 = txtDF001863.Text
            DF001864 = CDecVS(txtDF001864.Text)
            DF001865 = CDecVS(txtDF001865.Text)

            DF001866 = CDecVS(txtDF001866.Text)

            DF001867 = txtDF001867.Text

            DF001868 = CDecVS(txtDF001868.Text)


            DF001869 = CDecVS(txtDF001869.Text)

            DF001870 = txtDF001870.Text
            DF001871 = CDecVS(txtDF001871.Text)
            DF001872 = txtDF001872.Text
            DF001873 = txtDF001873.Text
            DF001874 = CDecVS(txtDF001874.Text)

            DF001A75 = CDecVS(txtDF001A75.Text)
            DF001B75 = CDecVS(txtDF001B75.Text)
            DF001876 = CDecVS(txtDF001876.Text)
            DF001877 = txtDF001877.Text
            DF001878 = CDecVS(txtDF001878.Text)
            DF001879 = txtDF001879.Text
            DF001880 = txtDF001880.Text

            DF001881 = CDecVS(txtDF001881.Text)
            DF001882 = CDecVS(txtDF001882.Text)
            DF001A83 = CDecVS(txtDF001A83.Text)
            DF001B83 = CDecVS(txtDF001B83.Text)
            DF001884 = CDecVS(txtDF001884.Text)
            DF001885 = txtDF001885.Text
            DF001886 = CDecVS(txtDF001886.Text)
            DF001887 = txtDF001887.Text
            DF001888 = CDecVS(txtDF001888.Text)
            DF001889 = chkDF001889.Checked

            DF001890 = CDecVS(txtDF001890.Text)
            DF001891 = CDecVS(txtDF001891.Text)
            DF001892 = CDecVS(txtDF001892.Text)
            DF001893 = CDecVS(txtDF001893.Text)
            DF001894 = CDecVS(txtDF001894.Text)

            DF001895 = chkDF001895.Checked


            ' Here the pair is split by type: DF001A96 is a CDecVS amount and DF001B96 keeps its
            ' box's raw text; 97 is split the same way.
            DF001A96 = CDecVS(txtDF001A96.Text) 'imposte sostitutiva
            DF001B96 = txtDF001B96.Text

            ' Like 96, the A97 amount goes through CDecVS and B97 is taken as text.
            DF001A97 = CDecVS(txtDF001A97.Text) 'credito residuo disponibile
            DF001B97 = txtDF001B97.Text

            DF001898 = CDecVS(txtDF001898.Text)
            DF001899 = CDecVS(txtDF001899.Text)
            DF001900 = CDecVS(txtDF001900.Text)
            DF001901 = CDecVS(txtDF001901.Text)
            DF001902 = CDecVS(txtDF001902.Text)
            DF001903 = CDecVS(txtDF001903.Text)
            DF001904 = CDecVS(txtDF001904.Text)

            DF001905 = CDecVS(txtDF001905.Text)
            DF001906 = CDecVS(txtDF001906.Text)
            DF001907 = CDecVS(txtDF001907.Text)
            DF001908 = CDecVS(txtDF001908.Text)
            DF001909 = CDecVS(txtDF001909.Text)
            DF001910 = CDecVS(txtDF001910.Text)
            DF001911 = CDecVS(txtDF001911.Text)
            DF001912 = txtDF001912.Text
            DF001913 = CDecVS(txtDF001913.Text)
            DF001914 = CDecVS(txtDF001914.Text)
            DF001915 = txtDF001915.Text
            DF001916 = txtDF001916.Text
            DF001917 = CDecVS(txtDF001917.Text)

            DF001920 = CDecVS(txtDF001920.Text)

            '779 / 4 Quadro F - Immobili all'estero «criterio del valore in euro»

            DN001001 = txtDN001001.Text
            ' DN001001 to DN001054 are all taken as raw text with no conversion, so
            ' numeric-looking entries stay strings exactly as typed.
            DN001002 = txtDN001002.Text
            DN001003 = txtDN001003.Text
            DN001004 = txtDN001004.Text
            DN001005 = txtDN001005.Text

            DN001006 = txtDN001006.Text
            DN001007 = txtDN001007.Text
            DN001008 = txtDN001008.Text
            DN001009 = txtDN001009.Text
            DN001010 = txtDN001010.Text
            DN001011 = txtDN001011.Text
            DN001012 = txtDN001012.Text
            DN001013 = txtDN001013.Text
            DN001014 = txtDN001014.Text
            DN001015 = txtDN001015.Text

            DN001016 = txtDN001016.Text
            DN001017 = txtDN001017.Text
            DN001018 = txtDN001018.Text
            DN001019 = txtDN001019.Text
            DN001020 = txtDN001020.Text
            DN001021 = txtDN001021.Text

            DN001022 = txtDN001022.Text
            DN001023 = txtDN001023.Text
            DN001024 = txtDN001024.Text
            DN001025 = txtDN001025.Text
            DN001026 = txtDN001026.Text

            DN001027 = txtDN001027.Text
            DN001028 = txtDN001028.Text
            DN001029 = txtDN001029.Text
            DN001030 = txtDN001030.Text
            DN001031 = txtDN001031.Text

            DN001032 = txtDN001032.Text
            DN001033 = txtDN001033.Text
            DN001034 = txtDN001034.Text
            DN001035 = txtDN001035.Text
            DN001036 = txtDN001036.Text

            DN001037 = txtDN001037.Text
            DN001038 = txtDN001038.Text
            DN001039 = txtDN001039.Text
            DN001040 = txtDN001040.Text
            DN001041 = txtDN001041.Text

            DN001042 = txtDN001042.Text
            DN001043 = txtDN001043.Text
            DN001044 = txtDN001044.Text
            DN001045 = txtDN001045.Text
            DN001046 = txtDN001046.Text

            DN001047 = txtDN001047.Text
            DN001048 = txtDN001048.Text
            DN001049 = txtDN001049.Text
            DN001050 = txtDN001050.Text

            DN001051 = txtDN001051.Text
            DN001052 = txtDN001052.Text
            DN001053 = txtDN001053.Text
            DN001054 = txtDN001054.Text
            ' ANNOTAZIONI is assigned inside the chkQuadroG test, so the notes are saved only when
            ' Quadro G is ticked.
            ANNOTAZIONI = txtANNOTAZIONI.Text


        End If

        ' Exit Sub keeps a successful run from falling into the error handler below.
        Exit Sub
errsalva:
        ' The pointer is reset to the default cursor before GestioneERRORE runs, so it does not
        ' stay in another shape while the error is handled.
        Cursor.Current = Cursors.Default
        ' Any answer other than "N" resumes at the statement after the failing one. An "N" falls
        ' through to End Sub, so variables assigned before the error keep their new values and
        ' those after it keep their old ones.
        If GestioneERRORE(Err.Number, Err.Description, "Salva", False) <> "N" Then
            Resume Next
        End If

    End Sub

End Class

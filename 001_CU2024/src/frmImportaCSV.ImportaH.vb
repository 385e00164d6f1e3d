' Imports semicolon-separated CSV rows into frmModello. Each CSV row becomes one call to
' AggiungiRiga, once the user has picked a file and its column count has matched 90, or 93 when
' chkTipo is set. cmdImporta_Click sends control to the import picked by the option buttons.
' ImportaH reads fixed column positions into the Dato array, the AU001 values and the NModulo
' counters, and all of these must be set before AggiungiRiga runs for that row. Each row is
' checked against consistency rules, and a failed check marks the row in Dato(24) instead of
' stopping the import.
Partial Class frmImportaCSV
    Inherits DevExpress.XtraEditors.XtraForm

    ' Inside a form the bare name Left is the Control.Left property. ImportaH, ImportaL and
    ' ImportaG call Left(...) and Left$(...) as the string function, so the name is pointed back
    ' to Strings.Left for this class.
    Private Shadows Function Left(ByVal Testo As String, ByVal Lunghezza As Integer) As String
        Return Strings.Left(Testo, Lunghezza)
    End Function

    ''' <summary>
    ''' Builds the PDF path from the folder that holds CartellaDtb plus Modelli\Pagine, then hands
    ''' it to ApriLink. GetDirectoryName returns no trailing separator, so the literal supplies the
    ''' leading backslash.
    ''' </summary>
    Private Sub cmdSpecifiche_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSpecifiche.Click
        Dim CartellaModelli As String

        CartellaModelli = System.IO.Path.GetDirectoryName(CartellaDtb) + "\Modelli\Pagine\"
        ApriLink(CartellaModelli + "Specifiche_CU_2024.pdf")
    End Sub

    ''' <summary>
    ''' Each checked option starts its import in turn, in the order H, G, G notes, L. If no option
    ''' is checked, nothing happens.
    ''' </summary>
    Private Sub cmdImporta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdImporta.Click
        If optQuadroH.Checked Then Call ImportaH()
        If optQuadroG.Checked Then Call ImportaG()
        If optQuadroGNote.Checked Then Call ImportaGNote()
        If optQuadroL.Checked Then Call ImportaL()
    End Sub

    ''' <summary>
    ''' Reads the chosen CSV by fixed position. Columns 0 to 24 go to Dato, 25 to 88 go to the AU001
    ''' values in sequence, and 89 goes to Dato(25). With chkTipo set, 90 to 92 go to Dato(28) to
    ''' Dato(30). Text cells are passed through TogliSpazi, cut to field length by Left$ and
    ''' sometimes upper-cased, while numeric cells go through CNumero.
    ''' </summary>
    Private Sub ImportaH()
        On Error GoTo Errori
        Dim CartellaInstallazione As String
        Dim csv As New Chilkat.Csv
        Dim success As Boolean

        Dim NomeFile As String
        Dim rows As Long
        Dim iRow As Long
        Dim cols As Long
        Dim i As Integer
        Dim iTemp As Long
        Dim TotaleIR As String
        ' 90 covers columns 0 to 89. The chkTipo layout adds three trailing columns, which gives
        ' 93.
        Dim NumeroColonneCorrette As Integer = 90

        CartellaInstallazione = (My.Application.Info.DirectoryPath + "\")

        ' When checked, the first line is taken as headers, so NumRows and row index 0 start at
        ' the first data line.
        csv.HasColumnNames = chkIntestazioneSuPrimaRigaCSV.Checked
        csv.Delimiter = ";"

        OpenFileDialogCSV.Title = "Seleziona file CSV Quadro Lavoratori Automi"
        OpenFileDialogCSV.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)

        ' Cancelling leaves before the form or the progress bar has been touched.
        If OpenFileDialogCSV.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
        NomeFile = OpenFileDialogCSV.FileName

        success = csv.LoadFile(NomeFile)
        If success <> True Then
            MsgBox(csv.LastErrorText, vbCritical, Me.Text)
            Exit Sub
        End If

        ' The form is disabled from here on, so input is ignored while DoEvents runs inside the
        ' loop. Any early exit after this point has to re-enable it, as the column check below
        ' does.
        Me.Enabled = False
        Me.UseWaitCursor = True

        rows = csv.NumRows
        iRow = 0

        cols = csv.NumColumns

        If chkTipo.Checked Then
            NumeroColonneCorrette = 93
        End If

        ' A wrong count rejects the whole file before any row is added.
        If cols <> NumeroColonneCorrette Then
            MsgBox("Nel file sono presenti " & cols & " colonne invece che le " & NumeroColonneCorrette & " richieste. File non conforme.", vbInformation, "Controllo")
            Me.UseWaitCursor = False
            Me.Enabled = True
            Exit Sub
        End If

        ProgressBarControl1.Visible = True
        ProgressBarControl1.Properties.Maximum = rows
        ProgressBarControl1.Properties.Minimum = 0
        ProgressBarControl1.EditValue = 0

        iTemp = 0
        TotaleIR = "0"

        ' For an empty file rows is zero, so the body never runs and only the closing message
        ' appears.
        For iRow = 0 To rows - 1

            ' Runs first for every row, before any Dato or AU001 value is assigned.
            SvuotaDati(False, True, False, True)

            Dato(0) = "1"
            Dato(1) = UCase(Left$(TogliSpazi(csv.GetCell(iRow, 0)), 16))
            Dato(2) = UCase(Left$(TogliSpazi(csv.GetCell(iRow, 1)), 24))
            Dato(3) = UCase(Left$(TogliSpazi(csv.GetCell(iRow, 2)), 20))
            Dato(4) = UCase(Left$(TogliSpazi(csv.GetCell(iRow, 3)), 1))
            Dato(5) = Left$(TogliSpazi(csv.GetCell(iRow, 4)), 10)
            Dato(6) = UCase(Left$(TogliSpazi(csv.GetCell(iRow, 5)), 35))
            Dato(7) = UCase(Left$(TogliSpazi(csv.GetCell(iRow, 6)), 2))
            Dato(8) = Left$(TogliSpazi(csv.GetCell(iRow, 7)), 3)
            Dato(9) = Left$(TogliSpazi(csv.GetCell(iRow, 8)), 2)
            Dato(10) = Left$(TogliSpazi(csv.GetCell(iRow, 9)), 1)

            ' Dato indices don't follow column order here: column 10 goes to Dato(37), column 14
            ' to Dato(34) and column 18 to Dato(33).
            Dato(37) = Left$(TogliSpazi(csv.GetCell(iRow, 10)), 3)

            Dato(11) = UCase(Left$(TogliSpazi(csv.GetCell(iRow, 11)), 35))
            Dato(12) = UCase(Left$(TogliSpazi(csv.GetCell(iRow, 12)), 2))
            Dato(13) = Left$(TogliSpazi(csv.GetCell(iRow, 13)), 4)

            Dato(34) = Left$(TogliSpazi(csv.GetCell(iRow, 14)), 4)

            Dato(14) = UCase(Left$(TogliSpazi(csv.GetCell(iRow, 15)), 35))
            Dato(15) = UCase(Left$(TogliSpazi(csv.GetCell(iRow, 16)), 2))
            Dato(16) = Left$(TogliSpazi(csv.GetCell(iRow, 17)), 4)

            Dato(33) = Left$(TogliSpazi(csv.GetCell(iRow, 18)), 4)

            Dato(17) = Left$(TogliSpazi(csv.GetCell(iRow, 19)), 16)
            Dato(18) = Left$(TogliSpazi(csv.GetCell(iRow, 20)), 16)
            Dato(19) = Left$(TogliSpazi(csv.GetCell(iRow, 21)), 40)
            Dato(20) = Left$(TogliSpazi(csv.GetCell(iRow, 22)), 40)

            Dato(32) = DaXABoolean(Left$(TogliSpazi(csv.GetCell(iRow, 23)), 1))

            Dato(21) = Left$(TogliSpazi(csv.GetCell(iRow, 24)), 16)
            Dato(22) = False
            Dato(23) = True
            Dato(35) = False

            ' Column 89 is the last column of the 90-column layout. It comes after the 64 AU001
            ' columns, 25 to 88.
            Dato(25) = Left$(TogliSpazi(csv.GetCell(iRow, 89)), 16)
            Dato(26) = 0
            Dato(27) = 1
            Dato(36) = 0
            ' These are the values kept when chkTipo is off. With chkTipo on, the block below
            ' overwrites them from columns 90 to 92.
            Dato(28) = "0"
            Dato(29) = "0"
            Dato(30) = "000000"

            If chkTipo.Checked Then
                Dato(28) = Left$(TogliSpazi(csv.GetCell(iRow, 90)), 1)
                Dato(29) = Left$(TogliSpazi(csv.GetCell(iRow, 91)), 17)
                Dato(30) = Left$(TogliSpazi(csv.GetCell(iRow, 92)), 6)
            End If

            Dato(38) = False

            NModuloQG = 0
            ' If Dato(28) is 2, NModuloQH is 0 and the validation block further down is skipped.
            ' Any other value, including the default "0", gives NModuloQH 1.
            If Dato(28) = "2" Then
                NModuloQH = 0
            Else
                NModuloQH = 1
            End If
            NModuloQL = 0

            ' i walks the AU001 columns starting at 25, and each read is followed by an increment.
            ' Adding or removing a read therefore shifts every later column. After the last read,
            ' i stands at 89.
            i = 25

            AU001001 = Left$(TogliSpazi(csv.GetCell(iRow, i)), 2)
            i += 1
            AU001002 = Left$(TogliSpazi(csv.GetCell(iRow, i)), 4)
            i += 1
            AU001003 = DaXABoolean(Left$(TogliSpazi(csv.GetCell(iRow, i)), 1))
            i += 1
            AU001004 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001005 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001006 = CStr(CNumero(csv.GetCell(iRow, i)))
            i += 1
            AU001007 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001008 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001009 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001010 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001011 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001012 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001013 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001014 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001015 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001016 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001017 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001018 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001019 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001020 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001021 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001022 = CNumero(csv.GetCell(iRow, i))
            i += 1

            AU001029 = Left$(TogliSpazi(csv.GetCell(iRow, i)), 16)
            i += 1
            AU001030 = Left$(TogliSpazi(csv.GetCell(iRow, i)), 16)
            i += 1
            AU001032 = Left$(TogliSpazi(csv.GetCell(iRow, i)), 16)
            i += 1
            AU001033 = Left$(TogliSpazi(csv.GetCell(iRow, i)), 1)
            i += 1

            AU001034 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001035 = CNumero(csv.GetCell(iRow, i))
            i += 1

            AU001036 = DaXABoolean(Left$(TogliSpazi(csv.GetCell(iRow, i)), 1))
            i += 1
            AU001037 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001038 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001039 = CNumero(csv.GetCell(iRow, i))

            ' Moves past AU001039's column 56, so AU001041 reads column 57.
            i += 1

            AU001041 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001042 = CNumero(csv.GetCell(iRow, i))
            i += 1

            AU001052 = Left$(TogliSpazi(csv.GetCell(iRow, i)), 16)
            i += 1
            AU001053 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001054 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001055 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001056 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001057 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001058 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001059 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001060 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001061 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001062 = CNumero(csv.GetCell(iRow, i))
            i += 1

            AU001071 = Left$(TogliSpazi(csv.GetCell(iRow, i)), 16)
            i += 1
            AU001072 = Left$(TogliSpazi(csv.GetCell(iRow, i)), 16)
            i += 1
            AU001073 = Left$(TogliSpazi(csv.GetCell(iRow, i)), 16)
            i += 1

            AU001101 = Left$(TogliSpazi(csv.GetCell(iRow, i)), 16)
            i += 1
            AU001102 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001103 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001104 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001105 = Left$(TogliSpazi(csv.GetCell(iRow, i)), 16)
            i += 1
            AU001106 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001107 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001108 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001131 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001132 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001133 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001134 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001135 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001136 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001137 = CNumero(csv.GetCell(iRow, i))
            i += 1
            AU001138 = CNumero(csv.GetCell(iRow, i))
            i += 1

            ' Anomalia collects every failed check. A failure doesn't skip the row; it only marks
            ' it through Dato(24).
            Dim Anomalia As Boolean = False

            If Trim(Dato(1)) = "" Then Anomalia = True
            If CheckCodFiscale(Dato(1)) <> True Then Anomalia = True
            If Trim(Dato(2)) = "" Then Anomalia = True

            ' When Dato(1) is numeric, the checks on Dato(3) to Dato(7) are skipped.
            If Not IsNumeric(Dato(1)) Then

                If Trim(Dato(3)) = "" Then Anomalia = True
                If Trim(Dato(4)) = "" Then Anomalia = True
                If Trim(Dato(5)) = "" Then Anomalia = True
                ' The date must parse and also be exactly 10 characters long. For example,
                ' 1/2/1980 parses but has 8 characters and is flagged. Left$ already cut it to at
                ' most 10.
                If Not IsDate(Dato(5)) Then
                    Anomalia = True
                Else
                    If Not Len(Dato(5)) = 10 Then Anomalia = True
                End If

                If Trim(Dato(6)) = "" Then Anomalia = True
                If Trim(Dato(7)) = "" Then Anomalia = True
            End If

            If Dato(28) <> "2" Then

                ' An empty Dato(11) also blanks Dato(12) and Dato(13), and it counts as an anomaly
                ' only when AU001001 is N. Dato(14) is handled the same way below.
                If Trim(Dato(11)) = "" Then
                    Dato(12) = ""
                    Dato(13) = ""
                    If AU001001 = "N" Then Anomalia = True
                End If

                If Trim(Dato(14)) = "" Then
                    Dato(15) = ""
                    Dato(16) = ""
                    If AU001001 = "N" Then Anomalia = True
                End If

                If AU001001 = "" Then Anomalia = True

                ' AU001001 of G, H or I, or a true AU001003, each require a non-blank AU001002.
                If Trim(AU001002) = "" Then
                    If AU001001 = "G" Then Anomalia = True
                End If

                If Trim(AU001002) = "" Then
                    If AU001001 = "H" Then Anomalia = True
                End If

                If Trim(AU001002) = "" Then
                    If AU001001 = "I" Then Anomalia = True
                End If

                If Trim(AU001002) = "" Then
                    If AU001003 Then
                        Anomalia = True
                    End If
                End If

                ' AU001004 may be zero only when AU001001 is X or Y, or when AU001003 is true.
                If AU001001 <> "X" Then
                    If AU001001 <> "Y" Then
                        If AU001003 = False Then

                            If AU001004 = 0 Then
                                Anomalia = True
                            End If
                        End If
                    End If

                End If

                Dim TOTALEA1054 As Decimal
                ' Example: AU001004 = 1000, AU001005 = 200 and AU001007 = 100 give 700, so
                ' AU001008 must be exactly 700.
                TOTALEA1054 = CDec(AU001004) - CDec(AU001005) - CDec(AU001007)

                If CDec(AU001008) <> TOTALEA1054 Then
                    Anomalia = True
                End If

                ' Checked apart from the equality above. With AU001004 = 1000, AU001005 = 600 and
                ' AU001007 = 500, TOTALEA1054 is -100, and the row is flagged even if AU001008 is
                ' -100.
                If CDec(AU001005) + CDec(AU001007) > CDec(AU001004) Then
                    Anomalia = True
                End If

                ' AU001006 was built with CStr(CNumero(...)), so a zero cell arrives here as "0".
                If AU001007 <> 0 Then
                    If AU001006 = "0" Then
                        Anomalia = True
                    End If
                End If

                ' Example: with AU001008 = 700, AU001009 + AU001010 may total at most 700.
                If CDec(AU001009) + CDec(AU001010) > CDec(AU001008) Then
                    Anomalia = True
                End If

                ' A nonzero AU001012 is accepted only when AU001001 is N.
                If AU001001 <> "N" Then
                    If AU001012 <> 0 Then Anomalia = True
                End If

                ' Example: AU001012 = 100 and AU001013 = 50 allow AU001014 up to 150, and 151 is
                ' flagged. The next two lines apply the same cap to other field groups.
                If AU001014 > AU001012 + AU001013 Then Anomalia = True
                If AU001017 > AU001015 + AU001016 Then Anomalia = True
                If AU001019 > AU001018 Then Anomalia = True

            End If

            Dato(24) = Anomalia

            ' Runs once per CSV row, whether or not Anomalia is set, after every Dato, AU001 and
            ' NModulo value for the row is in place.
            My.Forms.frmModello.AggiungiRiga(False, NModuloQH, NModuloQG, NModuloQL, True, 0)
            ProgressBarControl1.EditValue += 1

            ' Lets the progress bar repaint between rows. The form stays disabled, so user input
            ' has no effect meanwhile.
            System.Windows.Forms.Application.DoEvents()

        Next

        ProgressBarControl1.EditValue = 0
        Me.Enabled = True
        Me.UseWaitCursor = False

        ' Runs once, after all rows have been added.
        My.Forms.frmModello.AccendiLBLAnomalie()

        MsgBox("Import terminato.", vbInformation, Me.Text)
        Exit Sub

Errori:
        ' GestioneERRORE decides what happens next. Any answer other than N resumes at the
        ' statement after the one that failed. N falls through to End, which ends the application.
        If GestioneERRORE(Err.Number, Err.Description, Me.Text + " ImportaH", False) <> "N" Then Resume Next
        End

    End Sub

End Class

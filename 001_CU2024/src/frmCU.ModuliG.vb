' Saves and maintains the G-section modules of a certification record, stored as rows in four
' tables (G1 to G4) keyed by PROGRESSIVO and MODULO. SalvaG rewrites the rows of the module
' currently shown in udNModuliG, and first creates the master row in table D when the record has
' no progressive yet. Adding a module validates and saves the whole form, then saves the G module
' and extends the spin control's range. Deleting a module drops its rows and renumbers the
' remaining modules so MODULO runs 1..n. udNModuliG.Maximum serves as the module count: it is
' raised on add and lowered on delete.
Imports System.ComponentModel
Imports DevExpress.Printing
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraScheduler
Imports ADODB
Imports Chilkat
Imports ControlliTelematici
Imports RegistrazioneCU2024
Imports DllStampaModelloDev
Imports ZallaFenGestioneErrore
Imports SKeyLicenzaCU2024

Partial Public Class frmCU
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Deletes the current module's rows in G1 to G4 before creating them again below, so saving a
    ''' module rewrites its rows instead of adding new ones.
    ''' </summary>
    Private Sub SalvaG()
        On Error GoTo Errore

        frmModello.EliminaRecordG1(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG2(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG3(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG4(ProgressivoCU, udNModuliG.Value)

        ' A zero progressive means the record has not been stored yet. A free progressive is taken
        ' and a D row is built from the Dato array, so the G rows created below share its
        ' progressive. Dato indices do not follow column order (STATOESTERO reads index 37), so
        ' check the index when adding a field.
        If ProgressivoCU = 0 Then
            ProgressivoCU = frmModello.ProgressivoLibero()
            Dim R As DataRow = frmModello.dsD.Tables("D").NewRow
            ' The row joins the table before editing starts, and its fields are committed together
            ' at EndEdit.
            frmModello.dsD.Tables("D").Rows.Add(R)
            R.BeginEdit()
            R("PROGRESSIVO") = ProgressivoCU

            'DATI PERSONALI
            R("CF") = Dato(1)
            R("COGNOME") = Dato(2)

            R("NOME") = Dato(3)
            R("SESSO") = Dato(4)

            R("DATANASCITA") = Dato(5)
            R("COMUNENASCITA") = Dato(6)

            R("PRNASCITA") = Dato(7)
            R("CATECORIEPARTICOLARI") = Dato(8)

            R("EVENTIECCEZ") = Dato(9)
            R("CASIDIESCLUSIONE") = Dato(10)

            'RESIDENZA ANAGRAFICA
            R("STATOESTERO") = Dato(37)
            R("COMUNE2023") = Dato(11)

            R("PR2023") = Dato(12)
            R("CODICECOMUNE2023") = Dato(13)

            R("COMUNE2024") = Dato(14)

            R("PR2024") = Dato(15)
            R("CODICECOMUNE2024") = Dato(16)

            'RESIDENZA ESTERO
            R("RCF") = Dato(17)

            R("ECF") = Dato(18)
            R("ELOCALITA") = Dato(19)

            R("EINDIRIZZO") = Dato(20)
            R("ECODICESTATO") = Dato(21)

            R("ENORESSHUMAKER") = Dato(32)

            R("QUADROG") = Dato(22)
            R("QUADROH") = Dato(23)
            R("QUADROL") = Dato(35)

            R("DatoAnomalo") = Dato(24)
            R("ORDINEINTERNO") = Dato(25)
            R("NMODULIG") = Dato(26)
            R("NMODULIH") = Dato(27)
            R("NMODULIL") = Dato(36)
            R("TIPOINVIO") = Dato(28)
            R("PROTOCOLLO_SOST_ANN") = Dato(29)
            R("PROTOCOLLO") = Dato(30)
            R("FUSIONECOMUNI2024") = Dato(33)
            R("FUSIONECOMUNI2023") = Dato(34)

            R("FLAGCONFERMA") = Dato(38)
            R.EndEdit()

            ' Marks the form as modified because a new D row now exists.
            Modifica = True

        End If

        frmModello.CreaRecordG1(ProgressivoCU, udNModuliG.Value)
        frmModello.CreaRecordG2(ProgressivoCU, udNModuliG.Value)
        frmModello.CreaRecordG3(ProgressivoCU, udNModuliG.Value)
        frmModello.CreaRecordG4(ProgressivoCU, udNModuliG.Value)

        Exit Sub
' On any error the default cursor is restored and the error goes to GestioneERRORE. Unless it
' answers "N", execution resumes at the next statement, so the remaining deletions or creations
' still run.
Errore:
        Cursor.Current = Cursors.Default
        If GestioneERRORE(Err.Number, Err.Description, "SalvaG", False) <> "N" Then
            Resume Next
        End If
    End Sub

    Private Sub cmdNuovoModuloG_Click(sender As System.Object, e As System.EventArgs) Handles cmdNuovoModuloG.Click
        ' Maximum equals the number of modules, so 100 is the cap and no module can be added once
        ' it is reached.
        If udNModuliG.Maximum = 100 Then
            MsgBox("Raggiunto numero massimo di moduli gestibili.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Controllo")
            Exit Sub
        End If
        ' If validation fails, nothing is written. Otherwise the form is saved first and then the
        ' current G module, so a new record gets its progressive before the module count grows.
        If ControllaDati() = False Then Exit Sub
        Salva()
        SalvaG()
        Modifica = True
        ' Raising Maximum adds one module slot, and setting Text moves the control onto it. For
        ' example, with 3 modules the view moves to module 4.
        udNModuliG.Maximum += 1
        udNModuliG.Text = udNModuliG.Maximum
    End Sub

    Private Sub cmdEliminaModuloG_Click(sender As System.Object, e As System.EventArgs) Handles cmdEliminaModuloG.Click

        On Error GoTo Errore

        frmModello.EliminaRecordG1(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG2(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG3(ProgressivoCU, udNModuliG.Value)
        frmModello.EliminaRecordG4(ProgressivoCU, udNModuliG.Value)

        Dim Bind1 As New BindingSource
        Bind1.DataSource = frmModello.dsG1
        Bind1.DataMember = "G1"

        ' Only this record's rows are taken, sorted by MODULO, and renumbered 1..n to close the
        ' gap. For example, with modules 1, 2 and 3, deleting 2 leaves 1 and 3, which become 1 and
        ' 2. The same pass runs on G2, G3 and G4 so all four tables keep matching numbers.
        Bind1.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        Bind1.Sort = "MODULO"
        For i = 0 To Bind1.Count - 1
            Dim r As DataRowView = Bind1(i)
            r.BeginEdit()
            r("MODULO") = i + 1
            r.EndEdit()
        Next
        Dim Bind2 As New BindingSource
        Bind2.DataSource = frmModello.dsG2
        Bind2.DataMember = "G2"

        Bind2.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        Bind2.Sort = "MODULO"
        For i = 0 To Bind2.Count - 1
            Dim r As DataRowView = Bind2(i)
            r.BeginEdit()
            r("MODULO") = i + 1
            r.EndEdit()
        Next
        Dim Bind3 As New BindingSource
        Bind3.DataSource = frmModello.dsG3
        Bind3.DataMember = "G3"

        Bind3.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        Bind3.Sort = "MODULO"
        For i = 0 To Bind3.Count - 1
            Dim r As DataRowView = Bind3(i)
            r.BeginEdit()
            r("MODULO") = i + 1
            r.EndEdit()
        Next
        Dim Bind4 As New BindingSource
        Bind4.DataSource = frmModello.dsG4
        Bind4.DataMember = "G4"

        Bind4.Filter = "PROGRESSIVO =" & ProgressivoCU & ""
        Bind4.Sort = "MODULO"
        For i = 0 To Bind4.Count - 1
            Dim r As DataRowView = Bind4(i)
            r.BeginEdit()
            r("MODULO") = i + 1
            r.EndEdit()
        Next

        ' The count drops by one and the view moves to the last module. With a single module the
        ' count stays at 1, so the control never goes below one module.
        If udNModuliG.Maximum > 1 Then
            udNModuliG.Maximum = udNModuliG.Maximum - 1
            udNModuliG.Value = udNModuliG.Maximum
        Else
            udNModuliG.Maximum = 1
            udNModuliG.Text = 1
        End If
        ' The handler is called directly so its work runs even when the control's value did not
        ' change, as in the single-module branch.
        udNModuliG_ValueChanged(Nothing, Nothing)

        Exit Sub
' Unless GestioneERRORE answers "N", execution resumes after the failing statement. Otherwise End
' terminates the application.
Errore:
        If GestioneERRORE(Err.Number, Err.Description, Me.Text & " - cmdEliminaModuloG_Click", False) <> "N" Then
            Resume Next
        End If
        End
    End Sub

End Class

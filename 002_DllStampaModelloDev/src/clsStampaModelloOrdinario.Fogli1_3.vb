' Fills the first three sheets of a form by drawing text onto PDF templates and gathers the
' results into one shared output document. Each CreaFoglio method loads a numbered template from
' PathModelli and writes its values at fixed positions on the template's last page. It then hands
' the processor to SalvaFile, which saves a temporary copy under StrTmp and appends it to
' PDFPrincipale, so pages land there in the order the CreaFoglio calls are made.
' StampaDefinitivamente saves PDFPrincipale under a file name that does not clash, closes it and
' closes the shared frmProg progress form, so it belongs after the last CreaFoglio call.
' SvuotaCampi and SvuotaCampiTest either clear a range of a value array or fill it with index
' numbers.
Imports DevExpress.Pdf
Imports DevExpress.XtraPrinting
Imports System.IO
Imports ADODB
Imports DevExpress.Utils
Imports DevExpress.Pdf.Native
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Writes the accumulated PDFPrincipale to disk and ends the run. NomeFile is a bare name with
    ''' no folder and no extension, and CartellaDestinazioneSingoliFile is the folder it goes in.
    ''' StampaSingola set to True skips the closing message box.
    ''' </summary>
    Public Sub StampaDefinitivamente(Optional ByVal NomeFile As String = "", Optional ByVal CartellaDestinazioneSingoliFile As String = "", Optional ByVal StampaSingola As Boolean = False)
        On Error GoTo Errore
        Dim Desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Dim num As Integer = 1
        Dim CompleteName As String
        Dim FileN As String
        Dim Nome As String = ""
        CompleteName = NomeFile

        ' A name without a folder is not enough: unless both values are given, the desktop default
        ' name is used and NomeFile is dropped. With both given, folder Out and name A become
        ' Out\A.pdf.
        If Len(NomeFile) = 0 Then
            NomeFile = Desktop & "\Modello_CU_2024.pdf"
        Else
            If CartellaDestinazioneSingoliFile = "" Then
                NomeFile = Desktop & "\Modello_CU_2024.pdf"
            Else
                NomeFile = CartellaDestinazioneSingoliFile & "\" & NomeFile & ".pdf"
            End If
        End If

        CompleteName = NomeFile
        ' Each new candidate is built from the first path, not from the previous candidate, so the
        ' suffixes never pile up. If Modello_CU_2024.pdf exists, the loop tries Modello_CU_2024-
        ' Copia(1).pdf, then Copia(2), and so on until a name is free.
        While File.Exists(NomeFile)

            Nome = Path.GetFileName(CompleteName)
            Nome = Replace(Nome, ".pdf", "")
            FileN = System.IO.Path.GetDirectoryName(CompleteName) & "\"
            NomeFile = FileN & Nome & "- Copia(" & num & ").pdf"

            num += 1
        End While
        ' Saving comes before closing because CloseDocument drops the merged pages from memory.
        PDFPrincipale.SaveDocument(NomeFile)
        PDFPrincipale.CloseDocument()

        ' The progress form is disposed here, so any later use needs a new instance.
        frmProg.Close()
        frmProg.Dispose()

        ' For single-file runs the message is skipped, and so is the cursor reset. The caller then
        ' owns the cursor state.
        If StampaSingola = False Then
            MsgBox("Il file PDF è stato salvato nella cartella " & NomeFile & ".", MsgBoxStyle.Information, "Creazione file ultimata")
            Cursor.Current = Cursors.Default
        End If

        Exit Sub
Errore:
        ' A result other than "N" from GestioneERRORE resumes at the statement after the failing
        ' one. A failed save therefore still goes on to close the document and the form. On "N"
        ' the sub ends after the cursor is reset.
        If GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - StampaDefinitivamente", False) <> "N" Then
            Resume Next
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Saves the filled template to a temporary file and appends that file's pages to
    ''' PDFPrincipale. This is the only step that links a sheet to the final output.
    ''' </summary>
    Private Sub SalvaFile(ByVal Processor As DevExpress.Pdf.PdfDocumentProcessor)
        Dim NomeFile As String = ""
        Try
            ' Assigning Now to a String uses the current culture's date-time format. The
            ' replacements below then strip its separators to make a name.
            NomeFile = Now
            ' Removing slashes, colons, dots and spaces keeps only the digits and any other text
            ' of the timestamp. A time part of 10:22:05 becomes 102205, giving names such as
            ' …102205PDF00.pdf.
            NomeFile = Replace(NomeFile, "/", "")
            NomeFile = Replace(NomeFile, "\", "")
            NomeFile = Replace(NomeFile, ":", "")
            NomeFile = Replace(NomeFile, ".", "")
            NomeFile = Replace(NomeFile, ".", "")
            NomeFile = Replace(NomeFile, " ", "")
            NomeFile = Trim(NomeFile) & "PDF" & "00.pdf"

            ' Two sheets saved within the same second get the same name. The existing file is then
            ' deleted and overwritten before it is appended again.
            NomeFile = StrTmp & "\" & NomeFile
            If File.Exists(NomeFile) Then
                Try
                    ' If the delete fails, a message is shown but the save below is still
                    ' attempted.
                    Kill(NomeFile)
                Catch ex As Exception
                    Cursor.Current = Cursors.Default
                    MsgBox(ex.Message, MsgBoxStyle.Information, "SalvaFile")
                End Try

            End If
            Processor.SaveDocument(NomeFile)
            ' Blocks until the saved file is visible on disk, so AppendDocument never reads a
            ' missing file. The loop has no timeout.
            While Not File.Exists(NomeFile)

            End While
            frmProg.Refresh()
            ' The processor's document is closed once its copy is on disk. The caller then only
            ' has to dispose the processor.
            Processor.CloseDocument()
            ' AppendDocument adds every page of the temporary file at the end of PDFPrincipale,
            ' which fixes page order by call order.
            PDFPrincipale.AppendDocument(NomeFile)
        Catch Ex As Exception
            ' Any failure is reported and swallowed. The caller carries on, and the sheet is
            ' simply absent from the merged output.
            Cursor.Current = Cursors.Default
            MsgBox(Ex.Message, MsgBoxStyle.Information, "SalvaFile")
        End Try
    End Sub

    ''' <summary>
    ''' Sets DatoS(Da) through DatoS(L) to empty strings, both bounds included. When Da is greater
    ''' than L, nothing changes.
    ''' </summary>
    Private Sub SvuotaCampi(ByVal DatoS() As String, ByVal Da As Int16, ByVal L As Int16)
        Dim i As Int16
        Try
            For i = Da To L
                ' An index past the array ends the loop through the empty Catch. Elements already
                ' cleared stay cleared, and no error reaches the caller.
                DatoS(i) = ""
            Next
        Catch Ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Fills DatoS(Da) through DatoS(L) with their own index as text, for example DatoS(5) = "5". A
    ''' printed sheet then shows which index lands in which box. Bad indexes are swallowed as in
    ''' SvuotaCampi.
    ''' </summary>
    Private Sub SvuotaCampiTest(ByVal DatoS() As String, ByVal Da As Int16, ByVal L As Int16)
        Dim i As Int16
        Try
            For i = Da To L
                DatoS(i) = i.ToString
            Next
        Catch Ex As Exception

        End Try


    End Sub
    ''' <summary>
    ''' Builds sheet 1 from Dato, which is read from index 1 up to 22. CFAZSPEZZATO needs indexes 1
    ''' to 16 and RCFSPEZZATO needs indexes 1 to 11. Each of those two arrays holds one character
    ''' per box.
    ''' </summary>
    Public Sub CreaFoglio1(ByVal Dato() As String, ByVal CFAZSPEZZATO() As String, ByVal RCFSPEZZATO() As String)

        Dim Processor As PdfDocumentProcessor = New PdfDocumentProcessor()
        Dim Xf As Integer
        Dim i As Int16
        Dim Grafica As PdfGraphics = Nothing
        Dim Carattere As Font = Nothing
        Try

        ' An empty Dato(4) means no sheet 1 at all: nothing is drawn or appended. Exiting inside
        ' Try still runs the Finally block, which disposes the processor.
        If Len(Dato(4)) = 0 Then
            Exit Sub
        End If

        ' Templates are looked up by sheet number in PathModelli: 1.pdf here, 2.pdf and 3.pdf in
        ' the methods below.
        Processor.LoadDocument(PathModelli & "\1.pdf")
        Grafica = Processor.CreateGraphics()
        Dim allPages As IList(Of PdfPage) = Processor.Document.Pages
        ' Drawing targets the template's last page, whatever the variable's name suggests.
        Dim firstPage As PdfPage = allPages(allPages.Count - 1)

        Dim textBrush As SolidBrush = Brushes.Black
        ' Lucida Console is monospaced, so the one-character boxes and the digit fields line up at
        ' fixed widths.
        Carattere = New Font("Lucida Console", 8, FontStyle.Regular)
        Dim Punto As PointF = New PointF
        Dim PointFP As PointF = New PointF


        i = 1


        ' The 16 characters are spaced 14 units apart. The first sits at x 337 and the last at 337
        ' + 15 × 14 = 547.
        Xf = 337
        For i = 1 To 16
            Punto = New PointF(Xf, 111)
            ' ConvertCoordinates receives 96 for both resolutions and maps the point onto
            ' firstPage. Every later field repeats this step, so moving a field means editing only
            ' its PointF.
            PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
            Grafica.DrawString(CFAZSPEZZATO(i), Carattere, textBrush, PointFP)
            Xf = Xf + 14
        Next i

        Punto = New PointF(180, 143)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(1), Carattere, textBrush, PointFP)

        Punto = New PointF(355, 143)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(2), Carattere, textBrush, PointFP)

        Punto = New PointF(485, 143)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(3), Carattere, textBrush, PointFP)

        Punto = New PointF(121, 180)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(4), Carattere, textBrush, PointFP)



        Punto = New PointF(121, 216)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(5), Carattere, textBrush, PointFP)

        Punto = New PointF(360, 216)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(6), Carattere, textBrush, PointFP)

        Punto = New PointF(121, 254)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(7), Carattere, textBrush, PointFP)


        Punto = New PointF(249, 254)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(8), Carattere, textBrush, PointFP)

        Punto = New PointF(121, 290)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(9), Carattere, textBrush, PointFP)

        Punto = New PointF(339, 290)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(10), Carattere, textBrush, PointFP)

        ' The 11 characters on row 290 run from x 409 to 409 + 10 × 14 = 549.
        Xf = 409
        For i = 1 To 11

            Punto = New PointF(Xf, 290)
            PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)

            Grafica.DrawString(RCFSPEZZATO(i), Carattere, textBrush, PointFP)


            Xf = Xf + 14
        Next i
        Punto = New PointF(58, 323)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        ' Dato(22) and Dato(15) pass through DaBooleanAX before drawing, unlike the plain text
        ' fields.
        Grafica.DrawString(DaBooleanAX(Dato(22)), Carattere, textBrush, PointFP)


        Punto = New PointF(121, 324)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(12), Carattere, textBrush, PointFP)

        Punto = New PointF(358, 324)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(13), Carattere, textBrush, PointFP)

        Punto = New PointF(135, 361)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(14), Carattere, textBrush, PointFP)

        Punto = New PointF(260, 361)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(DaBooleanAX(Dato(15)), Carattere, textBrush, PointFP)

        Punto = New PointF(377, 361)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        ' FIRMA and FIRMAINT are class-level values, not array items, so every sheet that uses
        ' them prints the same text.
        Grafica.DrawString(FIRMA, Carattere, textBrush, PointFP)

        Punto = New PointF(222, 394)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(17), Carattere, textBrush, PointFP)

        Punto = New PointF(550, 419)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(18), Carattere, textBrush, PointFP)

        Punto = New PointF(178, 445)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(19), Carattere, textBrush, PointFP)

        Punto = New PointF(200, 445)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(20), Carattere, textBrush, PointFP)

        Punto = New PointF(230, 445)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(21), Carattere, textBrush, PointFP)

        Punto = New PointF(377, 445)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(FIRMAINT, Carattere, textBrush, PointFP)


        ' Nothing drawn reaches the page until AddToPageForeground runs, so this must come before
        ' SalvaFile saves the document.
        Grafica.AddToPageForeground(firstPage)

        SalvaFile(Processor)
        Finally
            ' Font and graphics are created inside Try and may still be Nothing after the early
            ' exit, hence the checks. An exception from a short array is not caught and reaches
            ' the caller after cleanup.
            If Carattere IsNot Nothing Then Carattere.Dispose()
            If Grafica IsNot Nothing Then Grafica.Dispose()
            Processor.Dispose()
        End Try


    End Sub

    ''' <summary>
    ''' Builds sheet 2 from Dato(1) to Dato(9) and the 16-character CFAZSPEZZATO. Unlike sheet 1, it
    ''' has no empty-field check, so a page is always produced.
    ''' </summary>
    Public Sub CreaFoglio2(ByVal Dato() As String, ByVal CFAZSPEZZATO() As String)

        Dim Processor As PdfDocumentProcessor = New PdfDocumentProcessor()
        Dim Xf As Integer
        Dim i As Integer

        Processor.LoadDocument(PathModelli & "\2.pdf")

        Dim Grafica As PdfGraphics = Processor.CreateGraphics()
        Dim allPages As IList(Of PdfPage) = Processor.Document.Pages
        Dim firstPage As PdfPage = allPages(allPages.Count - 1)

        Dim textBrush As SolidBrush = Brushes.Black
        Dim Carattere = New Font("Lucida Console", 8, FontStyle.Regular)
        Dim Punto As PointF = New PointF
        Dim PointFP As PointF = New PointF


        ' Sheet 2 places the 16 characters at y 158, from x 120 to 120 + 15 × 14 = 330.
        Xf = 120

        For i = 1 To 16
            Punto = New PointF(Xf, 158)
            PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
            Grafica.DrawString(CFAZSPEZZATO(i), Carattere, textBrush, PointFP)
            Xf = Xf + 14
        Next i


        Punto = New PointF(120, 193)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(1), Carattere, textBrush, PointFP)

        Punto = New PointF(280, 193)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(2), Carattere, textBrush, PointFP)

        Punto = New PointF(255, 266)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(3), Carattere, textBrush, PointFP)

        Punto = New PointF(480, 266)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(4), Carattere, textBrush, PointFP)

        Punto = New PointF(294, 325)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(5), Carattere, textBrush, PointFP)

        Punto = New PointF(488, 325)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(6), Carattere, textBrush, PointFP)

        Punto = New PointF(120, 360)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(7), Carattere, textBrush, PointFP)

        Punto = New PointF(281, 360)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(8), Carattere, textBrush, PointFP)

        Punto = New PointF(363, 432)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(9), Carattere, textBrush, PointFP)

        Punto = New PointF(375, 428)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(FIRMA, Carattere, textBrush, PointFP)

        Grafica.AddToPageForeground(firstPage)

        ' SalvaFile has already closed the document and appended its copy. What remains is
        ' releasing the font, graphics and processor.
        SalvaFile(Processor)
        Carattere.Dispose()
        Grafica.Dispose()
        Processor.Dispose()


    End Sub

    ''' <summary>
    ''' Builds sheet 3 from Dato(1) to Dato(42), so Dato needs at least 43 elements. It also prints
    ''' the class-level AnnoModelloStampa at the top of the page.
    ''' </summary>
    Public Sub CreaFoglio3(ByVal Dato() As String)

        Dim Processor As PdfDocumentProcessor = New PdfDocumentProcessor()


        Processor.LoadDocument(PathModelli & "\3.pdf")

        Dim Grafica As PdfGraphics = Processor.CreateGraphics()
        Dim allPages As IList(Of PdfPage) = Processor.Document.Pages
        Dim firstPage As PdfPage = allPages(allPages.Count - 1)

        Dim textBrush As SolidBrush = Brushes.Black
        Dim Carattere = New Font("Lucida Console", 8, FontStyle.Regular)
        Dim Punto As PointF = New PointF
        Dim PointFP As PointF = New PointF

        ' The year comes from AnnoModelloStampa rather than from the Dato array.
        Punto = New PointF(477, 73)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(AnnoModelloStampa, Carattere, textBrush, PointFP)

        Punto = New PointF(125, 155)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(1), Carattere, textBrush, PointFP)

        Punto = New PointF(269, 155)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(2), Carattere, textBrush, PointFP)

        Punto = New PointF(442, 155)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(3), Carattere, textBrush, PointFP)

        Punto = New PointF(125, 191)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(4), Carattere, textBrush, PointFP)

        Punto = New PointF(320, 191)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(5), Carattere, textBrush, PointFP)

        Punto = New PointF(355, 191)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(6), Carattere, textBrush, PointFP)

        Punto = New PointF(399, 191)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(7), Carattere, textBrush, PointFP)

        Punto = New PointF(125, 227)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(8), Carattere, textBrush, PointFP)

        Punto = New PointF(269, 227)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(9), Carattere, textBrush, PointFP)

        Punto = New PointF(470, 226)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(10), Carattere, textBrush, PointFP)

        Punto = New PointF(521, 226)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(11), Carattere, textBrush, PointFP)

        Punto = New PointF(125, 262)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(12), Carattere, textBrush, PointFP)

        Punto = New PointF(125, 299)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(13), Carattere, textBrush, PointFP)

        Punto = New PointF(269, 299)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(14), Carattere, textBrush, PointFP)

        Punto = New PointF(442, 299)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(15), Carattere, textBrush, PointFP)


        ' Row 335 packs eleven values into one line, from x 125 to 521. Several boxes are only 20
        ' to 25 units apart, so long strings there run into their neighbours.
        Punto = New PointF(125, 335)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(16), Carattere, textBrush, PointFP)

        Punto = New PointF(147, 335)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(17), Carattere, textBrush, PointFP)

        Punto = New PointF(172, 335)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(18), Carattere, textBrush, PointFP)

        Punto = New PointF(192, 335)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(19), Carattere, textBrush, PointFP)

        Punto = New PointF(239, 335)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(20), Carattere, textBrush, PointFP)

        Punto = New PointF(363, 335)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(21), Carattere, textBrush, PointFP)

        Punto = New PointF(406, 335)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        ' Dato(22), Dato(23), Dato(24) and Dato(38) pass through DaBooleanAX. The other fields are
        ' drawn as given.
        Grafica.DrawString(DaBooleanAX(Dato(22)), Carattere, textBrush, PointFP)

        Punto = New PointF(442, 335)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(DaBooleanAX(Dato(23)), Carattere, textBrush, PointFP)

        Punto = New PointF(485, 335)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(DaBooleanAX(Dato(24)), Carattere, textBrush, PointFP)

        Punto = New PointF(521, 334)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(25), Carattere, textBrush, PointFP)


        Punto = New PointF(125, 371)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(26), Carattere, textBrush, PointFP)

        Punto = New PointF(435, 371)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(27), Carattere, textBrush, PointFP)

        Punto = New PointF(470, 370)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(28), Carattere, textBrush, PointFP)

        Punto = New PointF(521, 370)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(29), Carattere, textBrush, PointFP)


        Punto = New PointF(125, 407)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(30), Carattere, textBrush, PointFP)

        Punto = New PointF(435, 407)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(31), Carattere, textBrush, PointFP)

        Punto = New PointF(470, 406)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(32), Carattere, textBrush, PointFP)

        Punto = New PointF(521, 406)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(33), Carattere, textBrush, PointFP)


        Punto = New PointF(125, 443)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(34), Carattere, textBrush, PointFP)


        Punto = New PointF(125, 479)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(35), Carattere, textBrush, PointFP)

        Punto = New PointF(262, 479)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(36), Carattere, textBrush, PointFP)

        Punto = New PointF(125, 515)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(37), Carattere, textBrush, PointFP)

        Punto = New PointF(465, 515)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(DaBooleanAX(Dato(38)), Carattere, textBrush, PointFP)

        Punto = New PointF(521, 515)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(39), Carattere, textBrush, PointFP)

        Punto = New PointF(132, 557)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(40), Carattere, textBrush, PointFP)

        Punto = New PointF(154, 557)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(41), Carattere, textBrush, PointFP)

        Punto = New PointF(177, 557)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(Dato(42), Carattere, textBrush, PointFP)

        ' The same FIRMA text ends sheet 3, at the bottom of the page.
        Punto = New PointF(228, 555)
        PointFP = ConvertCoordinates(Punto, firstPage, 96, 96)
        Grafica.DrawString(FIRMA, Carattere, textBrush, PointFP)

        Grafica.AddToPageForeground(firstPage)

        ' As on the other sheets, the page reaches PDFPrincipale only through SalvaFile, after the
        ' foreground is added.
        SalvaFile(Processor)
        Carattere.Dispose()
        Grafica.Dispose()
        Processor.Dispose()


    End Sub



End Class

' Fills PDF templates with text and gathers them into one combined document held in PDFPrincipale.
' CreaFoglio1 loads the template 1.pdf from PathModelli and draws the values of its string array
' at fixed positions on the last page. It then hands the processor to SalvaFile, which writes it
' to a timestamped file in StrTmp and appends that file to PDFPrincipale. StampaDefinitivamente
' runs after the pages are gathered: it picks a free output name, saves and closes PDFPrincipale,
' and closes the progress form frmProg. SvuotaCampi and SvuotaCampiTest reset a range of the
' array, either with empty strings or with each element's own index.
Imports System.Runtime.InteropServices
Imports DevExpress.Docs
Imports DevExpress.Pdf
Imports DevExpress.PdfViewer
Imports DevExpress.XtraPdfViewer
Imports DevExpress.XtraEditors
Imports DevExpress.Drawing
Imports System.IO

Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' Output name: with no NomeFile, or with NomeFile but no destination folder, the file goes to
    ''' the desktop as Modello_CU_2024.pdf. Only when both are given does it become
    ''' CartellaDestinazioneSingoliFile\NomeFile.pdf. StampaSingola suppresses the closing message
    ''' box and the cursor reset.
    ''' </summary>
    Public Sub StampaDefinitivamente(Optional NomeFile As String = "", Optional CartellaDestinazioneSingoliFile As String = "", Optional StampaSingola As Boolean = False)
        'Stampa il plico definitivo
        On Error GoTo Errl
        Dim User As String
        Dim PercorsoRemoto As String
        Dim NumCnt As Integer = 1
        Dim Path As String = System.Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        Dim NomeFileAlternativo As String = ""
        Dim Path2 As String
        Dim MioNomeFile As String
        Dim StrN As String = NomeFile
        If Len(NomeFile) = 0 Then
            NomeFile = Path & "\Modello_CU_2024.pdf"
        Else
            If CartellaDestinazioneSingoliFile = "" Then
                NomeFile = Path & "\Modello_CU_2024.pdf"
            Else
                NomeFile = CartellaDestinazioneSingoliFile & "\" & NomeFile & ".pdf"
            End If
        End If
        ' StrN keeps the first-choice name, so each numbered candidate is built from it and
        ' suffixes never pile up on each other.
        StrN = NomeFile
        While File.Exists(NomeFile)
            NomeFileAlternativo = System.IO.Path.GetFileName(StrN)
            ' Replace removes every ".pdf" in the name with a case-sensitive match, so an
            ' upper-case extension would stay in place and the suffix would follow it.
            NomeFileAlternativo = Replace(NomeFileAlternativo, ".pdf", "")
            Path2 = System.IO.Path.GetDirectoryName(StrN) & "\"
            ' Example: if Desktop\Modello_CU_2024.pdf exists, the loop tries Modello_CU_2024-
            ' Copia(1).pdf, then Copia(2) and so on, stopping at the first name not on disk.
            NomeFile = Path2 & NomeFileAlternativo & "- Copia(" & NumCnt & ").pdf"
            NumCnt = NumCnt + 1
        End While
        ' PDFPrincipale is saved before it is closed. The progress form is closed and disposed
        ' here too, so the same frmProg instance cannot be shown again afterwards.
        PDFPrincipale.SaveDocument(NomeFile)
        PDFPrincipale.CloseDocument()
        frmProg.Close()
        frmProg.Dispose()
        If Not StampaSingola Then
            MsgBox("Il file PDF è stato salvato nella cartella " & NomeFile & ".", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Creazione file ultimata")
            Cursor.Current = Cursors.Default
        End If
        Exit Sub
Errl:
        ' GestioneERRORE receives the error number, the description and this method's label. Any
        ' answer other than "N" resumes at the next statement, so a failed save, for instance,
        ' still goes on to close the document and the form.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - StampaDefinitivamente", False) <> "N" Then Resume Next
        ' On the "N" path the cursor is reset and the method ends without the success message.
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Writes a filled processor to a temporary file and appends that file to PDFPrincipale, so
    ''' every page enters the combined document through disk.
    ''' </summary>
    Private Sub SalvaFile(Processor As DevExpress.Pdf.PdfDocumentProcessor)
        Dim NomeFileTmp As String = ""
        Try
            ' The name is the current date and time converted to text, with slashes, backslashes,
            ' colons, dots and spaces removed, followed by PDF00.pdf, in folder StrTmp. The exact
            ' digits depend on the culture's date format.
            NomeFileTmp = Now
            NomeFileTmp = Replace(NomeFileTmp, "/", "")
            NomeFileTmp = Replace(NomeFileTmp, "\", "")
            NomeFileTmp = Replace(NomeFileTmp, ":", "")
            NomeFileTmp = Replace(NomeFileTmp, ".", "")
            NomeFileTmp = Replace(NomeFileTmp, ".", "")
            NomeFileTmp = Replace(NomeFileTmp, " ", "")
            NomeFileTmp = Trim(NomeFileTmp) & "PDF00" & ".pdf"
            NomeFileTmp = StrTmp & "\" & NomeFileTmp
            ' Two calls whose time text matches produce the same name. The existing file is
            ' deleted first, and a failed delete only shows a message before saving is still
            ' attempted.
            If File.Exists(NomeFileTmp) Then
                Try
                    Kill(NomeFileTmp)
                Catch ex As Exception
                    Cursor.Current = Cursors.Default
                    MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "SalvaFile")
                End Try
            End If
            Processor.SaveDocument(NomeFileTmp)
            ' Busy-waits without any delay until the file appears on disk; if it never appears,
            ' this loop does not end.
            While Not File.Exists(NomeFileTmp)
            End While
            frmProg.Refresh()
            ' The processor's document is closed before the file is appended, and the caller still
            ' disposes the processor. Any exception in this method shows a message and skips the
            ' append, so that page is missing from the combined document.
            Processor.CloseDocument()
            PDFPrincipale.AppendDocument(NomeFileTmp)
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "SalvaFile")
        End Try
    End Sub
    ''' <summary>
    ''' Sets DatoS(Da) through DatoS(L) to empty strings, and if L is less than Da nothing changes.
    ''' An index outside the array throws and the exception is ignored, but the elements cleared
    ''' before it stay cleared.
    ''' </summary>
    Private Sub SvuotaCampi(DatoS() As String, Da As Short, L As Short)
        'Svuoto i campi
        Dim iTmp As Short
        Try
            For iTmp = Da To L
                DatoS(iTmp) = ""
            Next
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Same range rule as SvuotaCampi, but each element gets its own index as text, for example
    ''' DatoS(7) = "7". When such an array is printed, each field shows which index lands in which
    ''' position.
    ''' </summary>
    Private Sub SvuotaCampiTest(DatoS() As String, Da As Short, L As Short)
        'Svuoto i campi
        Dim iTmp As Short
        Try
            For iTmp = Da To L
                DatoS(iTmp) = iTmp.ToString
            Next
        Catch ex As Exception

        End Try

    End Sub


    ''' <summary>
    ''' Dato is read from index 1 to 40, so the array needs at least 41 elements; index 0 is not
    ''' used. Dato(22) and Dato(36) may be rewritten here, and because the array is shared with the
    ''' caller, those changes stay visible to it. There is no error handling, so a missing template
    ''' or a short array raises to the caller.
    ''' </summary>
    Public Sub CreaFoglio1(Dato() As String)
        'Compila il Frontespizio
        Dim DocPdf1 As DevExpress.Pdf.PdfDocumentProcessor = New DevExpress.Pdf.PdfDocumentProcessor()
        Dim PosizioneFirma As PointF
        Dim FontData As Font
        Dim StringBrush As System.Drawing.SolidBrush
        Dim PosData As PointF

        DocPdf1.LoadDocument(PathModelli & "\1.pdf")
        ' All drawing goes through this graphics object and only lands on the page when
        ' AddToPageForeground is called at the end.
        Dim gr = DocPdf1.CreateGraphics()
        Dim pages As IList(Of PdfPage) = DocPdf1.Document.Pages
        ' Only the last page of the template receives text. A template with no pages makes this
        ' index -1 and throws.
        Dim pg = pages(pages.Count - 1)
        StringBrush = System.Drawing.Brushes.Black
        ' One black 8-point Lucida Console font is used for every field. It is disposed at the
        ' end, but the shared black brush is not.
        FontData = New System.Drawing.Font("Lucida Console", 8, System.Drawing.FontStyle.Regular)
        PosizioneFirma = New PointF
        PosData = New PointF
        '1 data firma 'firma_giorno	firma_mese	firma_anno	
        PosData = New PointF(477, 73)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(AnnoModelloStampa, FontData, StringBrush, PosizioneFirma)

        'CF1
        PosData = New PointF(127, 146)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(1), FontData, StringBrush, PosizioneFirma)
        'CF21
        PosData = New PointF(270, 146)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(2), FontData, StringBrush, PosizioneFirma)
        'CF22
        PosData = New PointF(443, 146)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(3), FontData, StringBrush, PosizioneFirma)
        'CF23
        PosData = New PointF(127, 168)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(4), FontData, StringBrush, PosizioneFirma)
        'CF3
        PosData = New PointF(321, 168)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(5), FontData, StringBrush, PosizioneFirma)
        'CF4
        PosData = New PointF(351, 168)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(6), FontData, StringBrush, PosizioneFirma)
        'CF5
        PosData = New PointF(401, 168)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(7), FontData, StringBrush, PosizioneFirma)

        'DAtiAnag.Cognome
        PosData = New PointF(127, 195)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(8), FontData, StringBrush, PosizioneFirma)
        'DAtiAnag.Nome
        PosData = New PointF(270, 195)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(9), FontData, StringBrush, PosizioneFirma)
        'DAtiAnag.CodiceFiscaleSoggetto COD_FISC 
        PosData = New PointF(478, 195)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(10), FontData, StringBrush, PosizioneFirma)
        'Sesso 0, maschile 1 femmina
        PosData = New PointF(526, 195)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(11), FontData, StringBrush, PosizioneFirma)
        'Luogo di nascita
        PosData = New PointF(127, 218)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(12), FontData, StringBrush, PosizioneFirma)
        'Provincia 
        PosData = New PointF(270, 218)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(13), FontData, StringBrush, PosizioneFirma)
        'Data di nascita
        PosData = New PointF(443, 218)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(14), FontData, StringBrush, PosizioneFirma)

        'Domicilio fiscale indirizzo COMUNE
        PosData = New PointF(127, 255)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(15), FontData, StringBrush, PosizioneFirma)
        'CAP
        PosData = New PointF(152, 255)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(16), FontData, StringBrush, PosizioneFirma)
        'Provincia 
        PosData = New PointF(172, 255)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(17), FontData, StringBrush, PosizioneFirma)
        'Stato Estero 
        PosData = New PointF(192, 255)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(18), FontData, StringBrush, PosizioneFirma)

        'Indirizzo 
        PosData = New PointF(235, 255)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(19), FontData, StringBrush, PosizioneFirma)
        'da a
        PosData = New PointF(365, 255)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(20), FontData, StringBrush, PosizioneFirma)
        'Frazione 
        PosData = New PointF(445, 255)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(21), FontData, StringBrush, PosizioneFirma)
        'CAP offerto nella versione 2020
        If Dato(22) = "0" Then Dato(22) = ""
        ' Dato(22) has just been blanked when it held "0", so a zero value prints nothing.
        PosData = New PointF(488, 255)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(22), FontData, StringBrush, PosizioneFirma)
        'Numero civico
        PosData = New PointF(532, 255)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(23), FontData, StringBrush, PosizioneFirma)


        'CF83_0
        PosData = New PointF(127, 291)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(24), FontData, StringBrush, PosizioneFirma)
        'CF83_1
        PosData = New PointF(444, 291)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(25), FontData, StringBrush, PosizioneFirma)
        'CF83_2
        PosData = New PointF(472, 291)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(26), FontData, StringBrush, PosizioneFirma)
        'CF83_3
        PosData = New PointF(519, 291)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(27), FontData, StringBrush, PosizioneFirma)

        'CF83_0
        PosData = New PointF(127, 325)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(28), FontData, StringBrush, PosizioneFirma)
        'CF83_1
        PosData = New PointF(444, 325)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(29), FontData, StringBrush, PosizioneFirma)
        'CF83_2
        PosData = New PointF(472, 325)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(30), FontData, StringBrush, PosizioneFirma)
        'CF83_3
        PosData = New PointF(519, 325)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(31), FontData, StringBrush, PosizioneFirma)

        'CF83_4 OPZIONE INVALIDO CIVILE
        PosData = New PointF(127, 362)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(32), FontData, StringBrush, PosizioneFirma)

        '(CF767_2)
        PosData = New PointF(127, 400)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(33), FontData, StringBrush, PosizioneFirma)
        '(CF767_29)
        PosData = New PointF(268, 400)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(34), FontData, StringBrush, PosizioneFirma)

        'TmprDec.Caf
        PosData = New PointF(127, 434)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(35), FontData, StringBrush, PosizioneFirma)
        'Data CArico
        If Len(Dato(36)) = 0 Then Dato(36) = "0"
        ' An empty Dato(36) was set to "0" just above, so DaBooleanAX always receives a non-empty
        ' string.
        PosData = New PointF(482, 434)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(DaBooleanAX(Dato(36)), FontData, StringBrush, PosizioneFirma)
        'Numero Iscrizione albo
        PosData = New PointF(530, 434)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(37), FontData, StringBrush, PosizioneFirma)

        'Cod_Fisc_PIVA
        PosData = New PointF(132, 471)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(38), FontData, StringBrush, PosizioneFirma)
        'CodFisc
        PosData = New PointF(157, 471)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(39), FontData, StringBrush, PosizioneFirma)
        'impegno
        PosData = New PointF(175, 471)
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(Dato(40), FontData, StringBrush, PosizioneFirma)

        'CF1396WEB
        PosData = New PointF(228, 471)
        ' The last position prints the class value FIRMA rather than an array element.
        PosizioneFirma = ConvertCoordinates(PosData, pg, 96, 96)
        gr.DrawString(FIRMA, FontData, StringBrush, PosizioneFirma)


        ' The graphics must be added to the page before being disposed. SalvaFile must run before
        ' the processor is disposed, since it saves the processor and closes its document.
        gr.AddToPageForeground(pg)
        gr.Dispose()
        FontData.Dispose()
        SalvaFile(DocPdf1)
        DocPdf1.Dispose()
    End Sub


End Class

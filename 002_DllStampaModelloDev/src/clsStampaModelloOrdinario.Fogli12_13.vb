' Fills two PDF templates, 12.pdf and 13.pdf from the folder in PathModelli, by drawing text
' values from a string array onto the last page of each and passing the result to SalvaFile. Both
' methods run the same sequence: load the template, create a PdfGraphics, write the tax code and
' the one- or two-character module number in the header, write the data fields at fixed positions,
' attach the drawing to the page foreground, save, and dispose in a Finally block. CreaFoglio12
' reads Dato(874) to Dato(920) and first reformats many of those elements in place, so the caller
' sees the changed array afterwards. CreaFoglio13 reads Dato(1) to Dato(53) and changes none of
' them. Every position goes through ConvertCoordinates with the page and 96, 96 before it is
' drawn.
Imports ADODB
Imports System
Imports System.Drawing

Partial Public Class clsStampaModelloOrdinario


    ''' <summary>
    ''' Dato must reach index 920, so it needs at least 921 elements. A shorter array throws
    ''' IndexOutOfRangeException before anything is saved, and the Finally block still releases the
    ''' processor and the font.
    ''' </summary>
    Public Sub CreaFoglio12(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        '*********************************************
        'Controllo Modulo Crea Frogli Correlati
        '*********************************************
        Dim I As Short
        ' These hold the single characters of MODULO that go into the two header boxes.
        Dim moduloPt1 As String = ""
        Dim moduloPt2 As String = ""
        ' NumDiv holds the y position of the row being written and is reassigned before each block
        ' of fields.
        Dim NumDiv As Integer = 0
        Dim doc As DevExpress.Pdf.PdfDocumentProcessor
        Dim gr As DevExpress.Pdf.PdfGraphics
        Dim pdfPages As IList(Of DevExpress.Pdf.PdfPage)
        Dim lastPage As DevExpress.Pdf.PdfPage
        Dim aBrush As System.Drawing.SolidBrush
        Dim aFont As Font
        ' PdfPointStart is a position in the template layout and pdfPointConverted is what
        ' ConvertCoordinates returns for lastPage. Only the converted point is passed to
        ' DrawString, and both variables are reused for every field.
        Dim PdfPointStart As New PointF
        Dim pdfPointConverted As New PointF

        ' The processor is created outside the Try so that Finally can always dispose it. gr and
        ' aFont stay Nothing if loading fails, which is why Finally tests them.
        doc = New DevExpress.Pdf.PdfDocumentProcessor
        'Procedo a caricare il documento con una delle DLL di DevExpress
        Try
        ' Any failure to load the template jumps straight to Finally, with nothing drawn or saved.
        doc.LoadDocument(PathModelli & "\12.pdf")

        'Creo gli allogiamenti necessari per poterci scrivere sopra
        gr = doc.CreateGraphics()
        pdfPages = doc.Document.Pages
        ' Only the last page of the template is written on. A template with no pages would make
        ' the index -1 and throw.
        lastPage = pdfPages(pdfPages.Count - 1)
        ' Brushes.Black is a shared system brush, so Finally leaves it alone and disposes only the
        ' font created on the next line.
        aBrush = System.Drawing.Brushes.Black
        ' The font is a fixed-width face at 8 points, created on each call and disposed in
        ' Finally.
        aFont = New Font("Lucida Console", 8, FontStyle.Regular)

        PdfPointStart = New System.Drawing.PointF(128, 27)
        ' Every field follows this pattern: build the layout point, convert it against lastPage
        ' with 96, 96, then draw at the converted point.
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        ' CF is drawn exactly as passed, with no length or format check.
        gr.DrawString(CF, aFont, aBrush, pdfPointConverted) ' C.F.

        ' With two characters, for example "12", "1" goes at x 544 and "2" at x 560. With one
        ' character, for example "7", it goes at x 560 so it fills the right-hand box. An empty
        ' value, or one longer than two characters, draws nothing in the header.
        If Len(MODULO) = 2 Then
            moduloPt1 = Mid(MODULO, 1, 1)
            moduloPt2 = Mid(MODULO, 2, 1)
            PdfPointStart = New System.Drawing.PointF(544, 27)
            pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
            gr.DrawString(moduloPt1, aFont, aBrush, pdfPointConverted) ' MODULO
            PdfPointStart = New System.Drawing.PointF(560, 27)
            pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
            gr.DrawString(moduloPt2, aFont, aBrush, pdfPointConverted) ' MODULO 
        ElseIf Len(MODULO) = 1 Then
            moduloPt1 = Mid(MODULO, 1, 1)
            PdfPointStart = New System.Drawing.PointF(560, 27)
            pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
            gr.DrawString(moduloPt1, aFont, aBrush, pdfPointConverted) ' MODULO
        End If

        '*******************************************************
        'IMPORTO 2 decimali 
        '*******************************************************
        Dato(876) = FormattaADestra(Dato(876), 11, 2) 'Stock ZIP
        ' These assignments, including Dato(876) just above, overwrite elements of the caller's
        ' array: an array passed ByVal still shares its elements. Each goes through
        ' FormattaADestra with 11 and 2 unless noted otherwise.
        Dato(878) = FormattaADestra(Dato(878), 11, 2) 'Stock ZIP
        Dato(882) = FormattaADestra(Dato(882), 11, 2) 'Stock ZIP
        Dato(884) = FormattaADestra(Dato(884), 11, 2) 'Stock ZIP
        Dato(886) = FormattaADestra(Dato(886), 11, 2) 'Stock ZIP
        Dato(888) = FormattaADestra(Dato(888), 11, 2) 'Stock ZIP
        Dato(890) = FormattaADestra(Dato(890), 11, 2) 'Stock ZIP
        ' Dato(891) is the only element here formatted with 7 and 3.
        Dato(891) = FormattaADestra(Dato(891), 7, 3) 'Stock ZIP
        Dato(892) = FormattaADestra(Dato(892), 11, 2) 'Stock ZIP
        Dato(893) = FormattaADestra(Dato(893), 11, 2) 'Stock ZIP
        ' Dato(898) uses 20 and 2 instead of 11 and 2.
        Dato(898) = FormattaADestra(Dato(898), 20, 2) 'Stock ZIP
        ' The loop formats 899 through 920 with 11 and 2, except 912, 915 and 916. The empty Case
        ' leaves those three untouched, so they are later drawn exactly as received.
        For I = 899 To 920
            '31/05/2012 ABBASSATO LIMITE A 11 PER VARIABILE CORRETTA CON IL NOME DI PAG12
            Select Case I
                ' This empty branch does nothing, by design, for these three indices.
                Case 912, 915, 916 'Num decimali flagato
                Case Else
                    Dato(I) = FormattaADestra(Dato(I), 11, 2) 'Stock ZIP
            End Select
        Next
        '+******************************************************
        If Dato(874) = "0" Then Dato(874) = ""
        ' A value of exactly "0", here or in Dato(874) above, becomes an empty string, so its box
        ' prints blank. Other zero spellings such as "0,00" are kept.
        If Dato(881) = "0" Then Dato(881) = ""

        '**************************
        'a36 ----
        '**************************
        NumDiv = 82
        ' First data row, at y 82.
        PdfPointStart = New System.Drawing.PointF(132, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(874), aFont, aBrush, pdfPointConverted) 'S2-1-1
        If Dato(875) <> "-" Then ' Data dal
            ' For example, "A-B" gives I = 2: "A" is drawn at x 193 and "B" at x 217.
            I = InStr(1, Dato(875), "-")
            If I > 0 Then
                If Mid(Dato(875), 1, I - 1) = "0" Then Dato(875) = ""
                PdfPointStart = New System.Drawing.PointF(193, NumDiv)
                pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
                gr.DrawString(Mid(Dato(875), 1, I - 1), aFont, aBrush, pdfPointConverted)  '14/02/2013
            End If
            If I < Len(Dato(875)) Then ' Data al uso trim per togliere gli spazi
                ' A right part of "0" clears the element, so an empty string is drawn here while
                ' the left part already drawn stays. Mid with 255 takes the rest of the string, up
                ' to 255 characters.
                If Trim(Mid(Dato(875), I + 1, 255)) = "0" Then Dato(875) = ""
                PdfPointStart = New System.Drawing.PointF(217, NumDiv)
                pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
                gr.DrawString(Trim(Mid(Dato(875), I + 1, 255)), aFont, aBrush, pdfPointConverted)  '14/02/2013
            End If

        End If
        ' Dato(876) appears here in the form produced by the formatting at the top. Dato(877) and
        ' Dato(879) to Dato(880) are drawn unformatted.
        PdfPointStart = New System.Drawing.PointF(284, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(876), aFont, aBrush, pdfPointConverted) 'S2-1-2

        PdfPointStart = New System.Drawing.PointF(413, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(877), aFont, aBrush, pdfPointConverted) 'S2-2-3

        PdfPointStart = New System.Drawing.PointF(471, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(878), aFont, aBrush, pdfPointConverted) 'S2-2-4

        '**************************
        'a36 ----
        '**************************
        NumDiv = 112
        ' Second row, at y 112.
        PdfPointStart = New System.Drawing.PointF(125, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(879), aFont, aBrush, pdfPointConverted) 'S2-2-5

        PdfPointStart = New System.Drawing.PointF(190, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(880), aFont, aBrush, pdfPointConverted) 'S2-3-6

        PdfPointStart = New System.Drawing.PointF(413, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        ' Dato(881) may already have been blanked by the "0" rule above.
        gr.DrawString(Dato(881), aFont, aBrush, pdfPointConverted) 'S2-5-7

        PdfPointStart = New System.Drawing.PointF(471, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(882), aFont, aBrush, pdfPointConverted) 'S2-No_rate

        '********************************
        ' Rateazione
        '********************************
        NumDiv = 166
        ' Dato(883) follows the same hyphen rules as Dato(875), with the left part at x 133 and
        ' the right part at x 155. That includes clearing on "0" and printing the whole value on
        ' the right when there is no hyphen.
        If Dato(883) <> "-" Then
            I = InStr(1, Dato(883), "-")
            If I > 0 Then
                If Mid(Dato(883), 1, I - 1) = "0" Then Dato(883) = ""
                PdfPointStart = New System.Drawing.PointF(133, NumDiv)
                pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
                gr.DrawString(Mid(Dato(883), 1, I - 1), aFont, aBrush, pdfPointConverted) '14/02/2013
            End If
            If I < Len(Dato(883)) Then
                If Trim(Mid(Dato(883), I + 1, 255)) = "0" Then Dato(883) = ""
                PdfPointStart = New System.Drawing.PointF(155, NumDiv)
                pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
                gr.DrawString(Trim(Mid(Dato(883), I + 1, 255)), aFont, aBrush, pdfPointConverted) '14/02/2013
            End If
        End If
        ' Rest of the row at y 166. Dato(885) and Dato(887) are drawn raw, between formatted
        ' amounts.
        PdfPointStart = New System.Drawing.PointF(175, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(884), aFont, aBrush, pdfPointConverted) 'S2-8-8

        PdfPointStart = New System.Drawing.PointF(278, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(885), aFont, aBrush, pdfPointConverted) 'S2-11-9

        PdfPointStart = New System.Drawing.PointF(305, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(886), aFont, aBrush, pdfPointConverted) 'S2-11-10

        PdfPointStart = New System.Drawing.PointF(399, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(887), aFont, aBrush, pdfPointConverted) 'S2-11-11

        PdfPointStart = New System.Drawing.PointF(442, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(888), aFont, aBrush, pdfPointConverted) 'S2-11-12

        ' Prova is not declared in this method. When it is True, it forces Dato(889) to "1", in
        ' the caller's array too. The value then goes through DaBooleanAX before being drawn at x
        ' 535.
        If Prova = True Then Dato(889) = "1"
        PdfPointStart = New System.Drawing.PointF(535, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(DaBooleanAX(Dato(889)), aFont, aBrush, pdfPointConverted) 'S2-13-13

        '********************************
        'a36 ----
        '********************************
        NumDiv = 220
        ' Row at y 220.
        PdfPointStart = New System.Drawing.PointF(125, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(890), aFont, aBrush, pdfPointConverted) 'S2-11-14

        PdfPointStart = New System.Drawing.PointF(226, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        ' Dato(891) is drawn in the form produced by 7 and 3.
        gr.DrawString(Dato(891), aFont, aBrush, pdfPointConverted) 'S2-15-15

        PdfPointStart = New System.Drawing.PointF(377, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(892), aFont, aBrush, pdfPointConverted) 'S2-16-16

        PdfPointStart = New System.Drawing.PointF(471, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(893), aFont, aBrush, pdfPointConverted) 'S2-11-17

        '********************************
        'a36-----
        '********************************
        NumDiv = 264
        PdfPointStart = New System.Drawing.PointF(137, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        ' Dato(894) is not in the preformatting list. It is formatted with 23 and 2 only for
        ' drawing, so the caller's array keeps its original value.
        gr.DrawString(FormattaADestra(Dato(894), 23, 2), aFont, aBrush, pdfPointConverted) 'S2-18-20

        ' An empty Dato(895) is set to "0" first, so DaBooleanAX never receives an empty string
        ' here.
        If Len(Dato(895)) = 0 Then Dato(895) = "0"
        PdfPointStart = New System.Drawing.PointF(275, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(DaBooleanAX(Dato(895)), aFont, aBrush, pdfPointConverted) 'S2-18-21

        '14-03-2012 Metto la pezza a dato(895)

        If Dato(896) <> "-" Then
            ' Unlike Dato(875) and Dato(883), the left part is always the first two characters,
            ' not the text before the hyphen. It is passed through FormattaADestra with 4 and 2,
            ' and there is no "0" clearing. For example, "AB-CD" draws "AB" at x 303 and "CD" at x
            ' 333. With no hyphen, the whole value goes at x 333.
            I = InStr(1, Dato(896), "-")
            If I > 0 Then
                PdfPointStart = New System.Drawing.PointF(303, NumDiv)
                pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
                gr.DrawString(FormattaADestra(Mid(Dato(896), 1, 2), 4, 2), aFont, aBrush, pdfPointConverted) 'S2-20-22
            End If
            If I < Len(Dato(896)) Then
                PdfPointStart = New System.Drawing.PointF(333, NumDiv)
                pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
                ' Trim removes spaces around the part after the hyphen before it is drawn.
                gr.DrawString(Trim(Mid(Dato(896), I + 1, 255)), aFont, aBrush, pdfPointConverted) 'S2-20-22
            End If
        End If
        ' Dato(897) follows the same two-character rule at x 368 and x 399.
        If Dato(897) <> "-" Then
            I = InStr(1, Dato(897), "-")
            If I > 0 Then
                PdfPointStart = New System.Drawing.PointF(368, NumDiv)
                pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
                gr.DrawString(FormattaADestra(Mid(Dato(897), 1, 2), 4, 2), aFont, aBrush, pdfPointConverted) 'S2-20-23
            End If
            If I < Len(Dato(897)) Then
                PdfPointStart = New System.Drawing.PointF(399, NumDiv)
                pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
                gr.DrawString(Trim(Mid(Dato(897), I + 1, 255)), aFont, aBrush, pdfPointConverted) 'S2-20-23
            End If
        End If
        ' Dato(898) is drawn in its 20 and 2 form at x 435.
        PdfPointStart = New System.Drawing.PointF(435, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(898), aFont, aBrush, pdfPointConverted) 'S2-11-24

        '********************************
        'a36----
        '********************************
        NumDiv = 305
        ' The rows at y 305 and y 342 each hold five values at x 125, 212, 298, 384 and 471:
        ' Dato(899) to Dato(903), then Dato(904) to Dato(908), all formatted by the loop.
        PdfPointStart = New System.Drawing.PointF(125, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(899), aFont, aBrush, pdfPointConverted) 'S2-25-25

        PdfPointStart = New System.Drawing.PointF(212, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(900), aFont, aBrush, pdfPointConverted) 'S2-25-26

        PdfPointStart = New System.Drawing.PointF(298, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(901), aFont, aBrush, pdfPointConverted) 'S2-25-27

        PdfPointStart = New System.Drawing.PointF(384, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(902), aFont, aBrush, pdfPointConverted) 'S2-25-28

        PdfPointStart = New System.Drawing.PointF(471, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(903), aFont, aBrush, pdfPointConverted) 'S2-25-29

        '********************************
        'a36----
        '********************************
        NumDiv = 342
        PdfPointStart = New System.Drawing.PointF(125, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(904), aFont, aBrush, pdfPointConverted) 'S2-25-30

        PdfPointStart = New System.Drawing.PointF(212, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(905), aFont, aBrush, pdfPointConverted) 'S2-25-31

        PdfPointStart = New System.Drawing.PointF(298, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(906), aFont, aBrush, pdfPointConverted) 'S2-25-32

        PdfPointStart = New System.Drawing.PointF(384, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(907), aFont, aBrush, pdfPointConverted) 'S2-25-33

        PdfPointStart = New System.Drawing.PointF(471, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(908), aFont, aBrush, pdfPointConverted) 'S2-25-34

        '********************************
        'a36----
        '********************************
        NumDiv = 377
        ' The row at y 377 holds six values. Its second column sits at x 211, one unit left of the
        ' rows above.
        PdfPointStart = New System.Drawing.PointF(125, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(909), aFont, aBrush, pdfPointConverted) 'S2-25-25

        PdfPointStart = New System.Drawing.PointF(211, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(910), aFont, aBrush, pdfPointConverted) 'S2-25-26

        PdfPointStart = New System.Drawing.PointF(298, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(911), aFont, aBrush, pdfPointConverted) 'S2-25-27

        PdfPointStart = New System.Drawing.PointF(384, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        ' Dato(912) was skipped by the formatting loop, so it is drawn as received, just before
        ' Dato(913) at x 406.
        gr.DrawString(Dato(912), aFont, aBrush, pdfPointConverted) 'S2-25-28

        PdfPointStart = New System.Drawing.PointF(406, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(913), aFont, aBrush, pdfPointConverted) 'S2-25-29

        PdfPointStart = New System.Drawing.PointF(485, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(914), aFont, aBrush, pdfPointConverted) 'S2-25-29


        '********************************
        'a36----
        '********************************
        NumDiv = 425
        PdfPointStart = New System.Drawing.PointF(125, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        ' Dato(915) and Dato(916) were skipped by the loop and appear unformatted. Dato(917) at x
        ' 464 was formatted.
        gr.DrawString(Dato(915), aFont, aBrush, pdfPointConverted) 'S2-34-35  

        PdfPointStart = New System.Drawing.PointF(298, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(916), aFont, aBrush, pdfPointConverted) 'S2-34-36

        PdfPointStart = New System.Drawing.PointF(464, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(917), aFont, aBrush, pdfPointConverted) 'S2-34-37

        '********************************
        'a36----
        '********************************
        NumDiv = 460
        ' The last row, at y 460, holds only Dato(920), at x 126.
        PdfPointStart = New System.Drawing.PointF(126, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(920), aFont, aBrush, pdfPointConverted) 'S2-38-40  

        ' Aggiungo la pagina al documento
        gr.AddToPageForeground(lastPage)
        ' AddToPageForeground, just above, commits the recorded drawing to lastPage. It has to run
        ' before SalvaFile receives the processor so the saved document contains the text.
        SalvaFile(doc)
        Finally
            ' Finally runs on success and on any exception. No exception is caught here, so errors
            ' reach the caller after cleanup.
            If gr IsNot Nothing Then gr.Dispose()
            If aFont IsNot Nothing Then aFont.Dispose()
            ' The processor is disposed last, after the graphics and font that depend on it.
            doc.Dispose()
        End Try


    End Sub

    ''' <summary>
    ''' Dato must reach index 53, so it needs at least 54 elements. No element is modified or
    ''' reformatted, so values appear exactly as passed.
    ''' </summary>
    Public Sub CreaFoglio13(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        '*********************************************
        'Controllo Modulo Crea Frogli Correlati
        '*********************************************
        Dim doc As DevExpress.Pdf.PdfDocumentProcessor
        Dim gr As DevExpress.Pdf.PdfGraphics
        Dim pdfPages As IList(Of DevExpress.Pdf.PdfPage)
        Dim lastPage As DevExpress.Pdf.PdfPage
        Dim aBrush As System.Drawing.SolidBrush
        Dim aFont As Font

        ' As in CreaFoglio12, the processor exists before the Try so Finally can always dispose
        ' it.
        doc = New DevExpress.Pdf.PdfDocumentProcessor
        'Procedo a caricare il documento con una delle DLL di DevExpress
        Try
        ' The template is 13.pdf in the same PathModelli folder.
        doc.LoadDocument(PathModelli & "\13.pdf")
        'Creo gli allogiamenti necessari per poterci scrivere sopra
        gr = doc.CreateGraphics()
        pdfPages = doc.Document.Pages
        ' Only the last page is filled, and a template with no pages would throw on the -1 index.
        lastPage = pdfPages(pdfPages.Count - 1)
        aBrush = System.Drawing.Brushes.Black
        aFont = New Font("Lucida Console", 8, FontStyle.Regular)
        ' These locals are declared inside the Try and are visible only there. gr and aFont, which
        ' Finally needs, are declared above it.
        Dim PdfPointStart As New PointF
        Dim pdfPointConverted As New PointF

        Dim I As Short
        Dim moduloPt1 As String = ""
        Dim moduloPt2 As String = ""
        ' NumDiv is the y of the current row of boxes.
        Dim NumDiv As Integer = 0

        ' The header uses the same positions as CreaFoglio12: tax code at (128, 27), module
        ' characters at x 544 and x 560.
        PdfPointStart = New System.Drawing.PointF(128, 27)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(CF, aFont, aBrush, pdfPointConverted) ' C.F.

        ' Same MODULO rule: two characters fill both boxes, one character goes in the right box,
        ' any other length prints nothing.
        If Len(MODULO) = 2 Then
            moduloPt1 = Mid(MODULO, 1, 1)
            moduloPt2 = Mid(MODULO, 2, 1)
            PdfPointStart = New System.Drawing.PointF(544, 27)
            pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
            gr.DrawString(moduloPt1, aFont, aBrush, pdfPointConverted) ' MODULO
            PdfPointStart = New System.Drawing.PointF(560, 27)
            pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
            gr.DrawString(moduloPt2, aFont, aBrush, pdfPointConverted) ' MODULO 
        ElseIf Len(MODULO) = 1 Then
            moduloPt1 = Mid(MODULO, 1, 1)
            PdfPointStart = New System.Drawing.PointF(560, 27)
            pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
            gr.DrawString(moduloPt1, aFont, aBrush, pdfPointConverted) ' MODULO
        End If

        '*****************************************************************
        'Quadro 1 - Stock generici
        '*****************************************************************
        NumDiv = 58
        ' Quadro 1 is laid out in three rows. Row y 58 holds Dato(1) to Dato(19), from x 154 to x
        ' 544. Column spacing varies between about 20 and 24 units, so each x is written out.
        PdfPointStart = New System.Drawing.PointF(154, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(1), aFont, aBrush, pdfPointConverted) '15

        PdfPointStart = New System.Drawing.PointF(176, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(2), aFont, aBrush, pdfPointConverted) '16

        PdfPointStart = New System.Drawing.PointF(199, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(3), aFont, aBrush, pdfPointConverted) '17

        PdfPointStart = New System.Drawing.PointF(221, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(4), aFont, aBrush, pdfPointConverted) '18

        PdfPointStart = New System.Drawing.PointF(243, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(5), aFont, aBrush, pdfPointConverted) '19

        PdfPointStart = New System.Drawing.PointF(263, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(6), aFont, aBrush, pdfPointConverted) '20

        PdfPointStart = New System.Drawing.PointF(285, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(7), aFont, aBrush, pdfPointConverted) '21

        PdfPointStart = New System.Drawing.PointF(307, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(8), aFont, aBrush, pdfPointConverted) '22

        PdfPointStart = New System.Drawing.PointF(327, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(9), aFont, aBrush, pdfPointConverted) '23

        PdfPointStart = New System.Drawing.PointF(349, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(10), aFont, aBrush, pdfPointConverted) '24

        PdfPointStart = New System.Drawing.PointF(373, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(11), aFont, aBrush, pdfPointConverted) '25

        PdfPointStart = New System.Drawing.PointF(394, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(12), aFont, aBrush, pdfPointConverted) '26

        PdfPointStart = New System.Drawing.PointF(415, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(13), aFont, aBrush, pdfPointConverted) '27

        PdfPointStart = New System.Drawing.PointF(438, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(14), aFont, aBrush, pdfPointConverted) '28

        PdfPointStart = New System.Drawing.PointF(458, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(15), aFont, aBrush, pdfPointConverted) '29

        PdfPointStart = New System.Drawing.PointF(481, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(16), aFont, aBrush, pdfPointConverted) '30

        PdfPointStart = New System.Drawing.PointF(501, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(17), aFont, aBrush, pdfPointConverted) '31

        PdfPointStart = New System.Drawing.PointF(523, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(18), aFont, aBrush, pdfPointConverted) '32


        ' x 544 is the rightmost column, shared by the first two rows.
        PdfPointStart = New System.Drawing.PointF(544, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(19), aFont, aBrush, pdfPointConverted) '33

        ' The second row starts one column further left, at x 130, so it holds 20 values (Dato(20)
        ' to Dato(39)) against 19 above.
        NumDiv = 82
        PdfPointStart = New System.Drawing.PointF(130, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(20), aFont, aBrush, pdfPointConverted) '34

        PdfPointStart = New System.Drawing.PointF(154, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(21), aFont, aBrush, pdfPointConverted) '35

        PdfPointStart = New System.Drawing.PointF(176, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(22), aFont, aBrush, pdfPointConverted) '36

        PdfPointStart = New System.Drawing.PointF(199, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(23), aFont, aBrush, pdfPointConverted) '37

        PdfPointStart = New System.Drawing.PointF(221, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(24), aFont, aBrush, pdfPointConverted) '38

        PdfPointStart = New System.Drawing.PointF(243, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(25), aFont, aBrush, pdfPointConverted) '39

        PdfPointStart = New System.Drawing.PointF(263, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(26), aFont, aBrush, pdfPointConverted) '40

        PdfPointStart = New System.Drawing.PointF(285, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(27), aFont, aBrush, pdfPointConverted) '41

        PdfPointStart = New System.Drawing.PointF(307, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(28), aFont, aBrush, pdfPointConverted) '42

        PdfPointStart = New System.Drawing.PointF(327, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(29), aFont, aBrush, pdfPointConverted) '43

        PdfPointStart = New System.Drawing.PointF(349, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(30), aFont, aBrush, pdfPointConverted) '44

        PdfPointStart = New System.Drawing.PointF(373, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(31), aFont, aBrush, pdfPointConverted) '45

        PdfPointStart = New System.Drawing.PointF(394, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(32), aFont, aBrush, pdfPointConverted) '46

        PdfPointStart = New System.Drawing.PointF(415, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(33), aFont, aBrush, pdfPointConverted) '47

        PdfPointStart = New System.Drawing.PointF(438, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(34), aFont, aBrush, pdfPointConverted) '48

        PdfPointStart = New System.Drawing.PointF(458, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(35), aFont, aBrush, pdfPointConverted) '49

        PdfPointStart = New System.Drawing.PointF(481, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(36), aFont, aBrush, pdfPointConverted) '50

        PdfPointStart = New System.Drawing.PointF(501, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(37), aFont, aBrush, pdfPointConverted) '51

        PdfPointStart = New System.Drawing.PointF(523, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(38), aFont, aBrush, pdfPointConverted) '52

        PdfPointStart = New System.Drawing.PointF(544, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(39), aFont, aBrush, pdfPointConverted) '53

        ' The third row, at y 106, holds Dato(40) to Dato(53), from x 130 to x 415.
        NumDiv = 106
        PdfPointStart = New System.Drawing.PointF(130, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(40), aFont, aBrush, pdfPointConverted) '54

        PdfPointStart = New System.Drawing.PointF(154, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(41), aFont, aBrush, pdfPointConverted) '55

        PdfPointStart = New System.Drawing.PointF(176, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(42), aFont, aBrush, pdfPointConverted) '56

        ' Here the columns sit at x 198 and x 220, one unit left of the matching columns in the
        ' rows above.
        PdfPointStart = New System.Drawing.PointF(198, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(43), aFont, aBrush, pdfPointConverted) '57

        PdfPointStart = New System.Drawing.PointF(220, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(44), aFont, aBrush, pdfPointConverted) '58

        PdfPointStart = New System.Drawing.PointF(243, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(45), aFont, aBrush, pdfPointConverted) '59

        PdfPointStart = New System.Drawing.PointF(263, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(46), aFont, aBrush, pdfPointConverted) '60

        PdfPointStart = New System.Drawing.PointF(285, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(47), aFont, aBrush, pdfPointConverted) '61

        PdfPointStart = New System.Drawing.PointF(307, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(48), aFont, aBrush, pdfPointConverted) '62

        PdfPointStart = New System.Drawing.PointF(327, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(49), aFont, aBrush, pdfPointConverted) '63

        PdfPointStart = New System.Drawing.PointF(349, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(50), aFont, aBrush, pdfPointConverted) '64

        PdfPointStart = New System.Drawing.PointF(373, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(51), aFont, aBrush, pdfPointConverted) '65

        PdfPointStart = New System.Drawing.PointF(394, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        gr.DrawString(Dato(52), aFont, aBrush, pdfPointConverted) '66

        PdfPointStart = New System.Drawing.PointF(415, NumDiv)
        pdfPointConverted = ConvertCoordinates(PdfPointStart, lastPage, 96, 96)
        ' Dato(53) is the last value drawn. The columns from x 438 onward stay empty on this row.
        gr.DrawString(Dato(53), aFont, aBrush, pdfPointConverted) '67

        ' Aggiungo la pagina al documento
        gr.AddToPageForeground(lastPage)
        ' As in CreaFoglio12, the drawing is committed to the page before the processor goes to
        ' SalvaFile.
        SalvaFile(doc)
        Finally
            ' Cleanup mirrors CreaFoglio12: graphics and font only if they were created, then the
            ' processor.
            If gr IsNot Nothing Then gr.Dispose()
            If aFont IsNot Nothing Then aFont.Dispose()
            doc.Dispose()
        End Try

    End Sub

End Class

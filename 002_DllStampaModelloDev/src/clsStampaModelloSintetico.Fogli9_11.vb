Imports ADODB
Imports DevExpress.Pdf
Imports DevExpress.XtraRichEdit.DocumentFormats

Imports DevExpress.XtraPrinting
Imports ZallaFenGestioneErrore
Imports System.Windows.Forms.VisualStyles.VisualStyleElement

Partial Public Class clsStampaModelloSintetico


    ''' <summary>
    ''' Writes page 9: the tax code and module number in the header, then five sections with the
    ''' same layout. Section k reads Dato(n + (k-1)*100), so Dato must have at least 422 entries
    ''' because index 421 is read. The blanking below changes the caller's array, since only the
    ''' array reference is passed.
    ''' </summary>
    Public Sub CreaFoglio9(Dato() As String, PROGRESSIVO As String, MODULO As String, CF As String)


        ' Holds the first character of MODULO when it has two characters, or its only character
        ' when it has one. For any other length it stays empty and is not drawn.
        Dim MODULO1 As String = ""
        ' Holds the second character of a two-character MODULO, and is drawn only in that branch.
        Dim MODULO2 As String = ""

        ' The processor, the graphics object and the font are each disposed by their own Using
        ' block, in reverse order of creation. This happens only after SalvaFile has returned, so
        ' the save sees the page with every field added.
        Using pdfProcessor As New PdfDocumentProcessor

        ' PathModelli is joined with a backslash and a fixed file name, so each page method opens
        ' its own template: 9.pdf here, and 10.pdf and 11.pdf in the methods below.
        Dim inputFileName As String = PathModelli & "\9.pdf"

        ' The template is loaded into memory before any drawing. If the file is missing or
        ' unreadable the call throws, and nothing is drawn or saved.
        pdfProcessor.LoadDocument(inputFileName)
        ' A single PdfGraphics collects every string for this page, and its drawings stay pending
        ' until AddToPageForeground near the end.
        Using graphics As PdfGraphics = pdfProcessor.CreateGraphics()
        ' Pages is the page list of the loaded document, and it is read only to pick the page to
        ' draw on.
        Dim Pages As IList(Of PdfPage) = pdfProcessor.Document.Pages
        ' Fields are drawn on the last page of the template. A template with no pages gives index
        ' -1 and throws.
        Dim page As PdfPage = Pages(Pages.Count - 1)
        ' Brushes.Black is a shared stock brush from System.Drawing. It is not created here, so it
        ' is not put in a Using block or disposed.
        Dim Pennello As SolidBrush = Brushes.Black
        ' Lucida Console is monospaced, so a string's drawn width grows by the same amount for
        ' each character.
        Using Fonts As New System.Drawing.Font("Lucida Console", 8, FontStyle.Regular)
        ' Point holds a position in the template's layout coordinates, and Point1 holds the result
        ' of ConvertCoordinates. Both are reassigned before every draw, so their starting values
        ' are never used.
        Dim Point As PointF = New Point
        Dim Point1 As PointF = New Point


        ' The header line sits at y 27: the tax code starts at x 128, and the module boxes are at
        ' x 544 and 560 on the same line.
        Point = New PointF(128, 27)
        ' Every position on this page goes through ConvertCoordinates with the same 96, 96
        ' arguments. A new field needs the same arguments to line up with the others.
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        ' CF is drawn as one string from x 128, so its characters are spaced by the font's fixed
        ' advance rather than placed one per box as on page 11.
        graphics.DrawString(CF, Fonts, Pennello, Point1)


        ' MODULO fills a two-box field from the right. "7" goes only in the box at x 560; "12"
        ' puts "1" at 544 and "2" at 560. Any other length, including empty or three characters,
        ' draws nothing.
        If Len(MODULO) = 2 Then

            ' Mid is one-based, so start 1 with length 1 gives the first character. For "12",
            ' MODULO1 is "1" and MODULO2 is "2".
            MODULO1 = Mid(MODULO, 1, 1)
            MODULO2 = Mid(MODULO, 2, 1)

            ' The two module boxes are 16 units apart, at x 544 and 560.
            Point = New PointF(544, 27)
            Point1 = ConvertCoordinates(Point, page, 96, 96)
            graphics.DrawString(MODULO1, Fonts, Pennello, Point1)

            Point = New PointF(560, 27)
            Point1 = ConvertCoordinates(Point, page, 96, 96)
            graphics.DrawString(MODULO2, Fonts, Pennello, Point1)


        ElseIf Len(MODULO) = 1 Then

            ' A one-character module goes in the right-hand box at x 560, the same spot used for
            ' the second digit above, so it reads as right-aligned.
            MODULO1 = Mid(MODULO, 1, 1)

            Point = New PointF(560, 27)
            Point1 = ConvertCoordinates(Point, page, 96, 96)
            graphics.DrawString(MODULO1, Fonts, Pennello, Point1)

        End If

        ' Only an exact "0" is blanked, so the box stays empty on paper. Values such as "00" or
        ' "0,00" do not match and still print. This must run before the drawing, and before the
        ' Prova block, so a forced "1" is not cleared again.
        If Dato(2) = "0" Then
            Dato(2) = ""
        End If

        If Dato(3) = "0" Then
            Dato(3) = ""
        End If
        If Dato(4) = "0" Then
            Dato(4) = ""
        End If

        If Dato(101) = "0" Then
            Dato(101) = ""
        End If
        If Dato(104) = "0" Then
            Dato(104) = ""
        End If
        If Dato(105) = "0" Then
            Dato(105) = ""
        End If

        If Dato(114) = "0" Then
            Dato(114) = ""
        End If

        If Dato(115) = "0" Then
            Dato(115) = ""
        End If

        ' Section III blanks Dato(201), Dato(204) and Dato(205) here. Dato(202) and Dato(203) are
        ' blanked further down, next to their own draws.
        If Dato(201) = "0" Then
            Dato(201) = ""
        End If
        If Dato(204) = "0" Then
            Dato(204) = ""
        End If
        If Dato(205) = "0" Then
            Dato(205) = ""
        End If

        If Dato(214) = "0" Then
            Dato(214) = ""
        End If

        If Dato(215) = "0" Then
            Dato(215) = ""
        End If

        If Dato(301) = "0" Then
            Dato(301) = ""
        End If
        If Dato(304) = "0" Then
            Dato(304) = ""
        End If
        If Dato(305) = "0" Then
            Dato(305) = ""
        End If
        If Dato(304) = "0" Then
            Dato(304) = ""
        End If
        If Dato(314) = "0" Then
            Dato(314) = ""
        End If

        If Dato(315) = "0" Then
            Dato(315) = ""
        End If
        ' Only section V also blanks offset 13, Dato(413). Dato(13), Dato(113), Dato(213) and
        ' Dato(313) print a "0" as given.
        If Dato(401) = "0" Then
            Dato(401) = ""
        End If
        If Dato(404) = "0" Then
            Dato(404) = ""
        End If
        If Dato(405) = "0" Then
            Dato(405) = ""
        End If
        If Dato(413) = "0" Then
            Dato(413) = ""
        End If

        If Dato(414) = "0" Then
            Dato(414) = ""
        End If

        If Dato(415) = "0" Then
            Dato(415) = ""
        End If

        If Dato(16) = "0" Then
            Dato(16) = ""
        End If

        If Dato(102) = "0" Then
            Dato(102) = ""
        End If

        If Dato(103) = "0" Then
            Dato(103) = ""
        End If

        If Dato(116) = "0" Then
            Dato(116) = ""
        End If

        If Dato(216) = "0" Then
            Dato(216) = ""
        End If

        If Dato(302) = "0" Then
            Dato(302) = ""
        End If

        If Dato(303) = "0" Then
            Dato(303) = ""
        End If

        If Dato(321) = "0" Then
            Dato(321) = ""
        End If

        If Dato(402) = "0" Then
            Dato(402) = ""
        End If

        If Dato(403) = "0" Then
            Dato(403) = ""
        End If

        If Dato(421) = "0" Then
            Dato(421) = ""
        End If

        ' These Prova overrides come after the blanking, so the forced "1" always wins for these
        ' indices.
        If Prova = True Then
            Dato(2) = "1"
        End If
        If Prova = True Then
            Dato(3) = "1"
        End If

        ' Dato(21) is not in the blanking list above, so without Prova its stored value, "0"
        ' included, reaches DaBooleanAX unchanged.
        If Prova = True Then
            Dato(21) = "1"
        End If

        If Prova = True Then
            Dato(102) = "1"
        End If

        If Prova = True Then
            Dato(103) = "1"
        End If

        'SEZIONE I---------------------------------------------
        Point = New PointF(118, 94)
        ' Sections start every 108 units down the page (y 94, 202, 310, 418, 526). Inside a
        ' section the rows sit 24, 48 and 71 units below the first, so section III's amount row is
        ' at 310 + 71 = 381.
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(1), Fonts, Pennello, Point1)

        Point = New PointF(190, 94)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        ' Offsets 2, 3 and 21 of every section go through DaBooleanAX before drawing, and these
        ' are exactly the indices the Prova blocks set to "1".
        graphics.DrawString(DaBooleanAX(Dato(2)), Fonts, Pennello, Point1)

        Point = New PointF(247, 94)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(3)), Fonts, Pennello, Point1)

        Point = New PointF(305, 94)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        ' Offsets 4 and 5 are drawn as stored. After the blanking above, a "0" in Dato(4) is drawn
        ' as an empty string.
        graphics.DrawString(Dato(4), Fonts, Pennello, Point1)

        Point = New PointF(384, 94)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(5), Fonts, Pennello, Point1)

        Point = New PointF(118, 118)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        ' The second row carries offsets 6 to 8, at x 118, 449 and 492. A section's index is
        ' always the offset plus 100 times (section number minus one), so this field is Dato(106)
        ' in section II.
        graphics.DrawString(Dato(6), Fonts, Pennello, Point1)

        Point = New PointF(449, 118)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(7), Fonts, Pennello, Point1)

        Point = New PointF(492, 118)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(8), Fonts, Pennello, Point1)

        Point = New PointF(118, 142)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(9), Fonts, Pennello, Point1)

        Point = New PointF(197, 142)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(10), Fonts, Pennello, Point1)

        Point = New PointF(485, 142)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        ' Offsets 11, 12 and 13 go in three boxes 29 units apart, at x 485, 514 and 543.
        graphics.DrawString(Dato(11), Fonts, Pennello, Point1)

        Point = New PointF(514, 142)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(12), Fonts, Pennello, Point1)


        Point = New PointF(543, 142)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(13), Fonts, Pennello, Point1)


        Point = New PointF(118, 165)
        ' The amount row jumps from offset 13 to offset 19, because offsets 14 to 18 of a section
        ' are not drawn on this page.
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        ' FormattaADestra(value, 11, 2) is used only for the 19/20 pair of each section. All other
        ' values print exactly as stored in Dato.
        graphics.DrawString(FormattaADestra(Dato(19), 11, 2), Fonts, Pennello, Point1)

        Point = New PointF(213, 165)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(20), 11, 2), Fonts, Pennello, Point1)

        Point = New PointF(332, 165)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        ' Offset 21 sits at x 332 in all five sections, the third field of the amount row.
        graphics.DrawString(DaBooleanAX(Dato(21)), Fonts, Pennello, Point1)


        'SEZIONE II
        Point = New PointF(120, 202)
        ' Section II starts its first field at x 120, two units right of section I's 118. The
        ' first-column x varies by a few units from section to section, so each field keeps its
        ' own literal coordinates rather than a shared offset.
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(101), Fonts, Pennello, Point1)

        Point = New PointF(190, 202)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(102)), Fonts, Pennello, Point1)

        Point = New PointF(247, 202)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(103)), Fonts, Pennello, Point1)

        Point = New PointF(305, 202)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(104), Fonts, Pennello, Point1)

        Point = New PointF(384, 202)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(105), Fonts, Pennello, Point1)

        Point = New PointF(118, 226)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(106), Fonts, Pennello, Point1)

        Point = New PointF(449, 226)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(107), Fonts, Pennello, Point1)

        Point = New PointF(492, 226)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(108), Fonts, Pennello, Point1)

        Point = New PointF(118, 250)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(109), Fonts, Pennello, Point1)


        Point = New PointF(197, 250)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(110), Fonts, Pennello, Point1)

        Point = New PointF(485, 250)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(111), Fonts, Pennello, Point1)

        Point = New PointF(514, 250)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(112), Fonts, Pennello, Point1)

        Point = New PointF(543, 250)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(113), Fonts, Pennello, Point1)

        Point = New PointF(118, 273)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        ' Dato(119) and Dato(120) are section II's two formatted amounts, at x 118 and 213 as in
        ' every section.
        graphics.DrawString(FormattaADestra(Dato(119), 11, 2), Fonts, Pennello, Point1)


        Point = New PointF(213, 273)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(120), 11, 2), Fonts, Pennello, Point1)

        If Prova = True Then
            ' This override runs after the blanking at the top and before the draw below. The "1"
            ' stays in the caller's array after the call.
            Dato(121) = "1"
        End If

        Point = New PointF(332, 273)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(121)), Fonts, Pennello, Point1)


        'SEZIONE III
        Point = New PointF(120, 310)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(201), Fonts, Pennello, Point1)

        ' In section III the blanking and the Prova override for 202 and 203 sit next to their
        ' draws. The order blank-then-force must stay the same, or Prova would print an empty box.
        If Dato(202) = "0" Then
            Dato(202) = ""
        End If

        If Prova = True Then
            Dato(202) = "1"
        End If

        Point = New PointF(190, 310)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(202)), Fonts, Pennello, Point1)

        If Dato(203) = "0" Then
            Dato(203) = ""
        End If

        If Prova = True Then
            Dato(203) = "1"
        End If


        Point = New PointF(247, 310)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(203)), Fonts, Pennello, Point1)

        Point = New PointF(305, 310)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(204), Fonts, Pennello, Point1)

        Point = New PointF(384, 310)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(205), Fonts, Pennello, Point1)

        Point = New PointF(120, 334)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(206), Fonts, Pennello, Point1)

        ' Section III's middle row is shifted right: x 451 here and 120 on the left, against 449
        ' and 118 in section I.
        Point = New PointF(451, 334)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(207), Fonts, Pennello, Point1)

        Point = New PointF(492, 334)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(208), Fonts, Pennello, Point1)

        Point = New PointF(120, 358)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(209), Fonts, Pennello, Point1)


        Point = New PointF(200, 358)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(210), Fonts, Pennello, Point1)

        Point = New PointF(485, 358)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(211), Fonts, Pennello, Point1)

        Point = New PointF(514, 358)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(212), Fonts, Pennello, Point1)

        Point = New PointF(543, 358)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(213), Fonts, Pennello, Point1)

        Point = New PointF(118, 381)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(219), 11, 2), Fonts, Pennello, Point1)


        Point = New PointF(213, 381)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(220), 11, 2), Fonts, Pennello, Point1)

        If Prova = True Then
            Dato(221) = "1"
        End If


        Point = New PointF(332, 381)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(221)), Fonts, Pennello, Point1)

        'SEZIONE IV

        Point = New PointF(120, 418)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(301), Fonts, Pennello, Point1)

        ' Each forced value has to be set before its own DrawString. Setting it after the draw
        ' leaves the printed page unchanged.
        If Prova = True Then
            ' Dato(302) and Dato(303) are blanked near the top and forced here, so
            ' blank-then-force still holds even though the two steps are far apart.
            Dato(302) = "1"
        End If


        Point = New PointF(190, 418)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(302)), Fonts, Pennello, Point1)

        If Prova = True Then
            Dato(303) = "1"
        End If


        Point = New PointF(247, 418)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(303)), Fonts, Pennello, Point1)

        Point = New PointF(305, 418)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(304), Fonts, Pennello, Point1)

        ' Section IV puts offset 5 at x 386, two units right of the 384 used by sections I, II,
        ' III and V.
        Point = New PointF(386, 418)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(305), Fonts, Pennello, Point1)

        Point = New PointF(120, 442)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(306), Fonts, Pennello, Point1)

        Point = New PointF(451, 442)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(307), Fonts, Pennello, Point1)


        Point = New PointF(494, 442)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(308), Fonts, Pennello, Point1)


        Point = New PointF(118, 466)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(309), Fonts, Pennello, Point1)

        Point = New PointF(197, 466)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(310), Fonts, Pennello, Point1)

        Point = New PointF(485, 466)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(311), Fonts, Pennello, Point1)

        Point = New PointF(514, 466)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(312), Fonts, Pennello, Point1)

        Point = New PointF(543, 466)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(313), Fonts, Pennello, Point1)

        Point = New PointF(118, 489)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(319), 11, 2), Fonts, Pennello, Point1)


        Point = New PointF(213, 489)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(320), 11, 2), Fonts, Pennello, Point1)

        If Prova = True Then
            Dato(321) = "1"
        End If


        Point = New PointF(332, 489)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(321)), Fonts, Pennello, Point1)

        'SEZIONE V

        Point = New PointF(120, 526)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(401), Fonts, Pennello, Point1)

        If Prova = True Then
            Dato(402) = "1"
        End If


        Point = New PointF(190, 526)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(402)), Fonts, Pennello, Point1)

        If Prova = True Then
            Dato(403) = "1"
        End If


        Point = New PointF(247, 526)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(403)), Fonts, Pennello, Point1)

        Point = New PointF(305, 526)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(404), Fonts, Pennello, Point1)

        Point = New PointF(384, 526)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(405), Fonts, Pennello, Point1)


        Point = New PointF(118, 550)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(406), Fonts, Pennello, Point1)

        Point = New PointF(454, 550)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(407), Fonts, Pennello, Point1)

        Point = New PointF(494, 550)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(408), Fonts, Pennello, Point1)


        Point = New PointF(118, 574)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(409), Fonts, Pennello, Point1)

        Point = New PointF(197, 574)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(410), Fonts, Pennello, Point1)

        Point = New PointF(485, 574)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(411), Fonts, Pennello, Point1)

        Point = New PointF(514, 574)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(412), Fonts, Pennello, Point1)

        Point = New PointF(543, 574)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(413), Fonts, Pennello, Point1)


        Point = New PointF(118, 597)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(419), 11, 2), Fonts, Pennello, Point1)


        Point = New PointF(213, 597)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(FormattaADestra(Dato(420), 11, 2), Fonts, Pennello, Point1)

        If Prova = True Then
            Dato(421) = "1"
        End If


        ' Offset 21 of section V, at y 597, is the last field drawn on this page.
        Point = New PointF(332, 597)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(DaBooleanAX(Dato(421)), Fonts, Pennello, Point1)

        ' Nothing drawn with graphics reaches the page until this call, so every DrawString for
        ' this page must come before it.
        graphics.AddToPageForeground(page)


        ' Each CreaFoglio call loads its own template into a new processor and saves it once,
        ' here.
        SalvaFile(pdfProcessor)
        End Using
        End Using
        End Using


    End Sub

    ''' <summary>
    ''' Writes page 10 from Dato(1) and Dato(12) to Dato(20), so Dato needs at least 21 entries.
    ''' Unlike page 9, "0" is not blanked here, so zeros print as given.
    ''' </summary>
    Public Sub CreaFoglio10(Dato() As String)


        ' Page 10 follows the same load, draw, add and save sequence as page 9, but has no header,
        ' module number, blanking or Prova handling.
        Using pdfProcessor As New PdfDocumentProcessor

        ' This method opens the page 10 template from the same PathModelli folder.
        Dim inputFileName As String = PathModelli & "\10.pdf"

        pdfProcessor.LoadDocument(inputFileName)
        Using graphics As PdfGraphics = pdfProcessor.CreateGraphics()
        Dim Pages As IList(Of PdfPage) = pdfProcessor.Document.Pages
        ' As on page 9, the fields go on the last page of the template, and an empty template
        ' throws here.
        Dim page As PdfPage = Pages(Pages.Count - 1)
        Dim Pennello As SolidBrush = Brushes.Black
        Using Fonts As New System.Drawing.Font("Lucida Console", 8, FontStyle.Regular)
        Dim Point As PointF = New Point
        Dim Point1 As PointF = New Point

        ' Page 10's fields line up on the left at x 108, on rows at y 158, 230, 280 and 330.
        Point = New PointF(108, 158)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(1), Fonts, Pennello, Point1)

        Point = New PointF(108, 230)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        ' Dato(2) to Dato(11) are not read by this method, so the second field drawn is Dato(12).
        graphics.DrawString(Dato(12), Fonts, Pennello, Point1)

        Point = New PointF(108, 280)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(13), Fonts, Pennello, Point1)

        ' Row 280 holds three fields spread across the page, at x 108, 320 and 542.
        Point = New PointF(320, 280)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(14), Fonts, Pennello, Point1)

        Point = New PointF(542, 280)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(15), Fonts, Pennello, Point1)

        Point = New PointF(108, 330)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(16), Fonts, Pennello, Point1)

        ' Dato(16) to Dato(19) share the row at y 330 with narrow gaps (108, 151, 180, 223).
        ' Longer values can run into the next field.
        Point = New PointF(151, 330)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(17), Fonts, Pennello, Point1)

        Point = New PointF(180, 330)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(18), Fonts, Pennello, Point1)

        Point = New PointF(223, 330)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        graphics.DrawString(Dato(19), Fonts, Pennello, Point1)

        Point = New PointF(519, 330)
        Point1 = ConvertCoordinates(Point, page, 96, 96)
        ' Dato(20) shares row 330 with Dato(16) to Dato(19) but stands apart at x 519.
        graphics.DrawString(Dato(20), Fonts, Pennello, Point1)


        graphics.AddToPageForeground(page)


        ' SalvaFile runs while the graphics object, the font and the processor are still open. The
        ' three End Using lines below dispose them only after the save returns.
        SalvaFile(pdfProcessor)
        End Using
        End Using
        End Using


    End Sub

    ''' <summary>
    ''' Writes the tax code one character per box across the top of page 11. The parameter hides the
    ''' class field of the same name. CFSPEZZATO must have at least 17 entries, because index 0 is
    ''' skipped and 1 to 16 are read.
    ''' </summary>
    Public Sub CreaFoglio11(CFSPEZZATO() As String)


        ' Page 11 receives only the split tax code, with no Dato values, module number or Prova
        ' handling.
        Using pdfProcessor As New PdfDocumentProcessor

        ' This method opens the page 11 template from the same PathModelli folder.
        Dim inputFileName As String = PathModelli & "\11.pdf"

        pdfProcessor.LoadDocument(inputFileName)
        Using graphics As PdfGraphics = pdfProcessor.CreateGraphics()
        Dim Pages As IList(Of PdfPage) = pdfProcessor.Document.Pages
        ' The characters go on the last page of the template, as on pages 9 and 10.
        Dim page As PdfPage = Pages(Pages.Count - 1)
        Dim Pennello As SolidBrush = Brushes.Black
        Using Fonts As New System.Drawing.Font("Lucida Console", 8, FontStyle.Regular)
        Dim Point As PointF = New Point
        Dim Point1 As PointF = New Point

        ' PosiY is used as the x coordinate; y stays fixed at 31. It starts at 92 and grows by 14
        ' for each character, so character 16 lands at 92 + 15 × 14 = 302.
        Dim PosiY As Short = 92
        Dim I As Integer
        ' The loop reads CFSPEZZATO(1) to CFSPEZZATO(16) in order, one box per index. An array
        ' with fewer than 17 entries throws inside the loop, after some boxes are drawn but before
        ' anything is added to the page or saved.
        For I = 1 To 16

            ' The Short PosiY widens to Single for PointF without loss.
            Point = New PointF(PosiY, 31)
            Point1 = ConvertCoordinates(Point, page, 96, 96)
            ' A null or empty entry leaves its box blank while the following characters keep their
            ' positions, because x grows by 14 for every index.
            graphics.DrawString(CFSPEZZATO(I), Fonts, Pennello, Point1)

            ' After the last pass PosiY is 92 + 16 × 14 = 316 and is not read again, which is well
            ' within the range of a Short.
            PosiY = PosiY + 14
        Next
        ' All sixteen characters reach the page together in this one call.
        graphics.AddToPageForeground(page)

        ' The filled page 11 is saved once here, before the Using blocks dispose the processor.
        SalvaFile(pdfProcessor)
        End Using
        End Using
        End Using


    End Sub

End Class

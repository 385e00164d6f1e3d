' Fills the second sheet of a PDF form: a template is loaded, text is drawn at fixed positions on
' its last page, and the processor is then passed to SalvaFile. CreaFoglio2 reads its values from
' fixed slots of the Dato array, so each index is tied to one box on the template. Moving a box
' means changing its point, and possibly its index as well. Each point is passed through
' ConvertCoordinates, with the same last page and the arguments 96 and 96, before it is drawn.
' PathModelli, Prova, FormattaADestra, DaBooleanAX and SalvaFile come from the rest of the partial
' class.
Imports DevExpress.Docs
Imports DevExpress.Pdf
Imports System.Drawing
Imports MondoAbacoGestioneErrore
Imports ADODB
Imports DevExpress.XtraEditors


Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' Dato must hold at least 393 entries because slot 392 is read near the end. A shorter array
    ''' raises an out-of-range error partway through, after some text is drawn but before SalvaFile
    ''' runs. Dato is passed ByVal, but the caller and this method still share the same array. The
    ''' zero blanking and the Prova overrides below therefore change the caller's elements.
    ''' </summary>
    Public Sub CreaFoglio2(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)

        ' These hold the single characters of MODULO so that each character can be drawn in its
        ' own box.
        Dim PrimoNumero As String = ""
        Dim SecondoNumero As String = ""

        ' Current row position. Each block of fields sets it once and every point in the block
        ' reuses it, so a whole row moves by changing one assignment.
        Dim Y As Int16

        Dim pdfProcessor = New PdfDocumentProcessor()

        ' Loads the blank template into memory. The drawing calls work on this loaded document,
        ' and the file on disk is not touched by them.
        pdfProcessor.LoadDocument(PathModelli + "\2.pdf")

        ' The graphics collect drawn text until AddToPageForeground attaches it to a page.
        ' Disposal at End Using happens after SalvaFile has been called.
        Using gr As PdfGraphics = pdfProcessor.CreateGraphics()

        Dim pagine As IList(Of PdfPage) = pdfProcessor.Document.Pages

        ' Only the last page is filled; for a one-page template that is the only page. A template
        ' with no pages would make the index -1 and fail here.
        Dim ultimapagina As PdfPage = pagine.Item(pagine.Count - 1)

        Dim Brush As SolidBrush = Brushes.Black

        ' Lucida Console is monospaced, so every character takes the same width. This keeps text
        ' drawn into fixed-width boxes predictable.
        Using ft As New Font("Lucida Console", 8, FontStyle.Regular)

        Dim p As PointF = New PointF()

        Dim p1 As PointF = New PointF()

        p = New PointF(128, 27)

        ' Each position is converted against the target page with 96 and 96 as the last two
        ' arguments. The same page and arguments are used for every field, so all positions share
        ' one scale.
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)

        gr.DrawString(CF, ft, Brush, p1)

        ' MODULO fills a two-box field aligned to the right. "12" puts 1 at x 544 and 2 at x 560,
        ' while "7" goes straight to the right box at 560 and leaves the left box empty. Any other
        ' length, including an empty string, prints nothing.
        If Len(MODULO) = 2 Then
            PrimoNumero = Mid$(MODULO, 1, 1)
            SecondoNumero = Mid$(MODULO, 2, 1)
            p = New PointF(544, 27)
            p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
            gr.DrawString(PrimoNumero, ft, Brush, p1)

            p = New PointF(560, 27)
            p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
            gr.DrawString(SecondoNumero, ft, Brush, p1)
        ElseIf Len(MODULO) = 1 Then
            PrimoNumero = Mid$(MODULO, 1, 1)

            p = New PointF(560, 27)
            p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
            gr.DrawString(PrimoNumero, ft, Brush, p1)
        End If

        ' These slots are drawn as raw text rather than through FormattaADestra, so a value of
        ' exactly "0" is cleared here to leave its box blank. Other zero forms such as "00" or
        ' "0,00" do not match and still print.
        If Dato(6) = "0" Then Dato(6) = ""
        If Dato(7) = "0" Then Dato(7) = ""
        If Dato(11) = "0" Then Dato(11) = ""
        If Dato(351) = "0" Then Dato(351) = ""
        If Dato(390) = "0" Then Dato(390) = ""
        If Dato(347) = "0" Then Dato(347) = ""
        If Dato(345) = "0" Then Dato(345) = ""
        If Dato(343) = "0" Then Dato(343) = ""
        If Dato(349) = "0" Then Dato(349) = ""
        If Dato(341) = "0" Then Dato(341) = ""

        ' First data row: four values at steps of 110 units. All of them pass 18 and 2 to
        ' FormattaADestra, a wider argument than the 11 used from row 184 onward.
        Y = 101

        p = New PointF(132, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(1), 18, 2), ft, Brush, p1)

        p = New PointF(242, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(2), 18, 2), ft, Brush, p1)

        p = New PointF(352, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(3), 18, 2), ft, Brush, p1)

        p = New PointF(462, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(4), 18, 2), ft, Brush, p1)

        Y = 142

        p = New PointF(132, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(5), 18, 2), ft, Brush, p1)

        p = New PointF(242, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        ' Slots 6 and 7 bypass FormattaADestra and print exactly as given, after the zero blanking
        ' above.
        gr.DrawString(Dato(6), ft, Brush, p1)

        p = New PointF(290, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(Dato(7), ft, Brush, p1)

        ' A date prints only if it is present and parseable. An empty or unparseable value leaves
        ' the day, month and year boxes blank without raising an error. IsDate and CDate follow
        ' the current culture, so the same string can parse differently under other regional
        ' settings.
        If Len(Dato(8)) > 0 Then
            If IsDate(Dato(8)) Then
                p = New PointF(342, Y)
                p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
                ' Day and month are padded to two digits by the 00 format, so a day of 5 prints as
                ' 05. The year prints with however many digits it has.
                gr.DrawString(Format(CDate(Dato(8)).Day, "00"), ft, Brush, p1)

                p = New PointF(366, Y)
                p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
                gr.DrawString(Format(CDate(Dato(8)).Month, "00"), ft, Brush, p1)

                p = New PointF(380, Y)
                p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
                gr.DrawString(CStr(CDate(Dato(8)).Year), ft, Brush, p1)
            End If
        End If

        ' Same layout as the date above, shifted right into the second set of boxes.
        If Len(Dato(9)) > 0 Then
            If IsDate(Dato(9)) Then
                p = New PointF(428, Y)
                p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
                gr.DrawString(Format(CDate(Dato(9)).Day, "00"), ft, Brush, p1)

                p = New PointF(450, Y)
                p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
                gr.DrawString(Format(CDate(Dato(9)).Month, "00"), ft, Brush, p1)

                p = New PointF(476, Y)
                p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
                gr.DrawString(CStr(CDate(Dato(9)).Year), ft, Brush, p1)
            End If
        End If

        ' When Prova is true, slot 10 is forced to "1" before DaBooleanAX converts it, so the box
        ' gets the same output regardless of the data. The change stays in the caller's array.
        If Prova Then Dato(10) = "1"

        p = New PointF(514, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        ' The result of DaBooleanAX is drawn as the box content. Slot 11 next to it is raw text
        ' and was blanked above when it was "0".
        gr.DrawString(DaBooleanAX(Dato(10)), ft, Brush, p1)
        p = New PointF(542, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(Dato(11), ft, Brush, p1)

        ' From here on, amounts pass 11 and 2 to FormattaADestra. The indexes are not consecutive
        ' (12, then 21, 22, 26, 27, 29), so each point must be paired with its own index rather
        ' than a running counter.
        Y = 184

        'QUADRO A
        p = New PointF(132, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(12), 11, 2), ft, Brush, p1)

        Y = 220

        'QUADRO B
        p = New PointF(132, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(21), 11, 2), ft, Brush, p1)
        p = New PointF(220, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(22), 11, 2), ft, Brush, p1)
        p = New PointF(316, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(26), 11, 2), ft, Brush, p1)
        p = New PointF(390, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(27), 11, 2), ft, Brush, p1)
        p = New PointF(481, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(29), 11, 2), ft, Brush, p1)

        Y = 255

        p = New PointF(132, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(30), 11, 2), ft, Brush, p1)
        p = New PointF(220, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(31), 11, 2), ft, Brush, p1)
        p = New PointF(410, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(33), 11, 2), ft, Brush, p1)
        p = New PointF(491, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(34), 11, 2), ft, Brush, p1)

        Y = 290

        ' Under Prova, both check boxes on this row are forced to "1", the same way as slot 10.
        If Prova Then Dato(54) = "1"
        If Prova Then Dato(55) = "1"

        p = New PointF(151, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(DaBooleanAX(Dato(54)), ft, Brush, p1)
        p = New PointF(193, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(DaBooleanAX(Dato(55)), ft, Brush, p1)
        p = New PointF(246, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        ' Across this row and the next, the index rises in steps of ten (63, 73, 83, 93, then 64,
        ' 74, 84, 94). Each column is paired with one group of slots.
        gr.DrawString(FormattaADestra(Dato(63), 11, 2), ft, Brush, p1)
        p = New PointF(327, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(73), 11, 2), ft, Brush, p1)
        p = New PointF(405, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(83), 11, 2), ft, Brush, p1)
        p = New PointF(483, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(93), 11, 2), ft, Brush, p1)

        Y = 326

        p = New PointF(132, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(64), 11, 2), ft, Brush, p1)
        p = New PointF(220, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(74), 11, 2), ft, Brush, p1)
        p = New PointF(293, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(84), 11, 2), ft, Brush, p1)
        p = New PointF(372, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(94), 11, 2), ft, Brush, p1)

        'QUADRO G
        Y = 364

        p = New PointF(132, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(121), 11, 2), ft, Brush, p1)
        p = New PointF(220, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(122), 11, 2), ft, Brush, p1)
        p = New PointF(293, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(124), 11, 2), ft, Brush, p1)
        p = New PointF(372, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(126), 11, 2), ft, Brush, p1)
        p = New PointF(452, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(127), 11, 2), ft, Brush, p1)

        Y = 387

        p = New PointF(132, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(131), 11, 2), ft, Brush, p1)
        p = New PointF(220, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(132), 11, 2), ft, Brush, p1)
        p = New PointF(293, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(133), 11, 2), ft, Brush, p1)

        Y = 421

        p = New PointF(132, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        ' Same stride-ten pattern as rows 290 and 326, starting from 263 here and from 264 on the
        ' next row.
        gr.DrawString(FormattaADestra(Dato(263), 11, 2), ft, Brush, p1)
        p = New PointF(220, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(273), 11, 2), ft, Brush, p1)
        p = New PointF(293, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(283), 11, 2), ft, Brush, p1)
        p = New PointF(396, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(293), 11, 2), ft, Brush, p1)

        Y = 461

        p = New PointF(132, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(264), 11, 2), ft, Brush, p1)
        p = New PointF(220, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(274), 11, 2), ft, Brush, p1)
        p = New PointF(293, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(284), 11, 2), ft, Brush, p1)
        p = New PointF(396, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(294), 11, 2), ft, Brush, p1)

        Y = 496

        p = New PointF(132, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(321), 11, 2), ft, Brush, p1)
        p = New PointF(246, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(322), 11, 2), ft, Brush, p1)
        p = New PointF(364, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(324), 11, 2), ft, Brush, p1)
        p = New PointF(478, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(326), 11, 2), ft, Brush, p1)

        Y = 519

        p = New PointF(132, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(327), 11, 2), ft, Brush, p1)
        p = New PointF(246, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(331), 11, 2), ft, Brush, p1)
        p = New PointF(364, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(332), 11, 2), ft, Brush, p1)
        p = New PointF(478, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(333), 11, 2), ft, Brush, p1)

        Y = 544

        p = New PointF(132, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        ' Rows 544 and 567 alternate two kinds of field. Slots 341, 343, 345, 347, 349 and 351
        ' hold raw codes, blanked when "0". The slot after each one holds an amount formatted by
        ' FormattaADestra.
        gr.DrawString(Dato(341), ft, Brush, p1)

        p = New PointF(169, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(342), 11, 2), ft, Brush, p1)

        p = New PointF(253, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(Dato(343), ft, Brush, p1)

        p = New PointF(283, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(344), 11, 2), ft, Brush, p1)

        p = New PointF(366, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(Dato(345), ft, Brush, p1)

        p = New PointF(405, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(346), 11, 2), ft, Brush, p1)

        Y = 567

        p = New PointF(132, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(Dato(347), ft, Brush, p1)

        p = New PointF(169, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(348), 11, 2), ft, Brush, p1)

        p = New PointF(253, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(Dato(349), ft, Brush, p1)

        p = New PointF(283, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(350), 11, 2), ft, Brush, p1)

        p = New PointF(366, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(Dato(351), ft, Brush, p1)

        p = New PointF(405, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(352), 11, 2), ft, Brush, p1)


        ' Columns from here on start at x 130 instead of 132.
        Y = 605

        p = New PointF(130, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(361), 11, 2), ft, Brush, p1)

        p = New PointF(246, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(362), 11, 2), ft, Brush, p1)

        p = New PointF(360, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(367), 11, 2), ft, Brush, p1)

        Y = 630

        p = New PointF(130, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(369), 11, 2), ft, Brush, p1)

        p = New PointF(246, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(370), 11, 2), ft, Brush, p1)

        p = New PointF(360, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(371), 11, 2), ft, Brush, p1)

        p = New PointF(470, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(372), 11, 2), ft, Brush, p1)

        Y = 653

        p = New PointF(130, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(373), 11, 2), ft, Brush, p1)

        p = New PointF(246, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(374), 11, 2), ft, Brush, p1)

        p = New PointF(360, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(375), 11, 2), ft, Brush, p1)

        p = New PointF(470, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(376), 11, 2), ft, Brush, p1)

        Y = 678

        p = New PointF(130, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(377), 11, 2), ft, Brush, p1)

        p = New PointF(246, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(378), 11, 2), ft, Brush, p1)

        p = New PointF(360, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(379), 11, 2), ft, Brush, p1)

        p = New PointF(470, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(380), 11, 2), ft, Brush, p1)

        Y = 713

        p = New PointF(130, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(381), 11, 2), ft, Brush, p1)

        p = New PointF(246, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(382), 11, 2), ft, Brush, p1)

        p = New PointF(360, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        ' These three columns sit closer together (75 and 70 units apart) and pass 8 instead of 11
        ' to FormattaADestra.
        gr.DrawString(FormattaADestra(Dato(383), 8, 2), ft, Brush, p1)

        p = New PointF(435, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(384), 8, 2), ft, Brush, p1)

        p = New PointF(505, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(385), 8, 2), ft, Brush, p1)

        Y = 749

        p = New PointF(130, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        ' Slot 390 is printed raw and was blanked above when it was "0". Slots 391 and 392 are the
        ' last ones read, which sets the 393-entry minimum for Dato.
        gr.DrawString(Dato(390), ft, Brush, p1)

        p = New PointF(165, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(391), 11, 2), ft, Brush, p1)

        p = New PointF(268, Y)
        p1 = ConvertCoordinates(p, ultimapagina, 96, 96)
        gr.DrawString(FormattaADestra(Dato(392), 11, 2), ft, Brush, p1)

        ' Attaches everything drawn since CreateGraphics to the last page. It must run after the
        ' final DrawString and before SalvaFile, or the saved document would not contain the text.
        gr.AddToPageForeground(ultimapagina)

        ' SalvaFile receives the processor with the filled page. It runs inside both Using blocks,
        ' so the graphics and the font are still alive while it runs.
        SalvaFile(pdfProcessor)

        End Using
        End Using

    End Sub

End Class

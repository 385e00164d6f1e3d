' Loads the PDF template "5.pdf" from PathModelli, fills it with values and saves it, all inside
' CreaFoglio5. The method first draws CF and the one or two characters of MODULO in the header. It
' then rewrites a fixed set of slots in the caller's Dato array: it blanks values that are exactly
' "0", runs DaBooleanAX on two slots and FormattaADestra on many. It draws selected slots at fixed
' positions on the template's last page, each position passing through ConvertCoordinates.
' AddToPageForeground commits the drawing, and SalvaFile receives the still-open processor. Slot
' numbers here must stay in step with how the caller fills Dato.
Imports DevExpress.Pdf
Imports System.Drawing.Drawing2D
Imports MondoAbacoGestioneErrore
Imports DevExpress.Docs
Imports System.Drawing.Text
Imports DevExpress.XtraEditors
Imports DevExpress.Utils

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Dato is read and written by fixed index up to 409, so it needs at least 410 elements, or an
    ''' IndexOutOfRangeException ends the method before anything is saved. Arrays are passed by
    ''' reference, so the blanking and formatting below also change the caller's array. A caller
    ''' reusing Dato afterwards sees the altered strings.
    ''' </summary>
    Sub CreaFoglio5(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)

        ' The processor, the graphics and the font are nested Using blocks, and every step up to
        ' SalvaFile runs inside them. The document is therefore still loaded when it is saved, and
        ' all three objects are disposed in reverse order even if a step throws.
        Using processor As New PdfDocumentProcessor()
        ' PathModelli is joined to "\5.pdf" by plain string concatenation, and LoadDocument throws
        ' before any drawing if that file cannot be loaded.
        processor.LoadDocument(PathModelli & "\5.pdf")

        ' Pixel1 and Pixel2 hold the single characters of MODULO that go into the two header
        ' boxes.
        Dim Pixel1 As String = ""
        Dim Pixel2 As String = ""

        Using graphics As PdfGraphics = processor.CreateGraphics()
        Dim pages As IList(Of PdfPage) = processor.Document.Pages
        ' Drawing targets the last page, which for a one-page template is its only page. A
        ' document with no pages would give index -1 and throw.
        Dim lastPage As PdfPage = pages.Item(pages.Count - 1)
        ' Brushes.Black is a shared system brush, which is why it is not in a Using block: the
        ' shared brushes must not be disposed.
        Dim brush As SolidBrush = Brushes.Black
        ' Lucida Console is a fixed-width font, so strings of equal length cover equal width and
        ' line up when drawn from the same x.
        Using Font As Font = New Font("Lucida Console", 8, FontStyle.Regular)

        Dim PointF As New PointF
        Dim ConvertPoint As New PointF

        ' Every position is an x, y pair passed with 96, 96 to ConvertCoordinates, which maps it
        ' onto lastPage before DrawString. The same three-line pattern repeats for every field
        ' below. CF is drawn as received, with no blanking or formatting.
        PointF = New PointF(128, 27)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(CF, Font, brush, ConvertPoint)
        ' MODULO fills two boxes from the right. "12" puts "1" at x 544 and "2" at x 560, while
        ' "7" goes only into the right-hand box at 560. An empty or Nothing MODULO (Len gives 0)
        ' or one longer than two characters draws nothing in these boxes.
        If Len(MODULO) = 2 Then

            Pixel1 = Mid(MODULO, 1, 1)
            Pixel2 = Mid(MODULO, 2, 1)

            PointF = New PointF(544, 27)
            ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
            graphics.DrawString(Pixel1, Font, brush, ConvertPoint)

            PointF = New PointF(560, 27)
            ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
            graphics.DrawString(Pixel2, Font, brush, ConvertPoint)

        ElseIf Len(MODULO) = 1 Then

            Pixel1 = Mid(MODULO, 1, 1)

            PointF = New PointF(560, 27)
            ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
            graphics.DrawString(Pixel1, Font, brush, ConvertPoint)

        End If

        ' Blanking runs before formatting, so a slot holding exactly "0" reaches FormattaADestra
        ' as an empty string. Only the literal "0" matches; values such as "0,00" or " 0" are kept
        ' as they are.
        For i As Integer = 261 To 264

            If Dato(i) = "0" Then Dato(i) = ""

        Next

        For i As Integer = 271 To 275

            If Dato(i) = "0" Then Dato(i) = ""

        Next

        For i As Integer = 281 To 285

            If Dato(i) = "0" Then Dato(i) = ""

        Next

        For i As Integer = 291 To 294

            If Dato(i) = "0" Then Dato(i) = ""

        Next

        ' Slots outside contiguous runs are blanked one by one. Slots 303 to 310, 313 to 320 and
        ' 325 are not touched, so 325 is drawn exactly as passed in.
        If Dato(301) = "0" Then Dato(301) = ""
        If Dato(302) = "0" Then Dato(302) = ""

        If Dato(311) = "0" Then Dato(311) = ""
        If Dato(312) = "0" Then Dato(312) = ""

        If Dato(321) = "0" Then Dato(321) = ""
        If Dato(322) = "0" Then Dato(322) = ""
        ' Slots 323 and 328 skip the zero check and are replaced with whatever DaBooleanAX returns
        ' for them before drawing. They are also left out of the FormattaADestra calls.
        Dato(323) = DaBooleanAX(Dato(323))
        If Dato(324) = "0" Then Dato(324) = ""
        If Dato(326) = "0" Then Dato(326) = ""
        If Dato(327) = "0" Then Dato(327) = ""
        Dato(328) = DaBooleanAX(Dato(328))

        For i As Integer = 331 To 333

            If Dato(i) = "0" Then Dato(i) = ""

        Next

        ' The 341 to 352 run feeds a grid of six pairs drawn on two rows further down. In each
        ' pair the odd slot is only blanked, while the even slot also goes through FormattaADestra
        ' with 13 and 2.
        For i As Integer = 341 To 352

            If Dato(i) = "0" Then Dato(i) = ""

        Next

        If Dato(361) = "0" Then Dato(361) = ""
        If Dato(362) = "0" Then Dato(362) = ""

        If Dato(367) = "0" Then Dato(367) = ""

        For i As Integer = 369 To 385

            If Dato(i) = "0" Then Dato(i) = ""

        Next

        For i As Integer = 390 To 400

            If Dato(i) = "0" Then Dato(i) = ""

        Next

        ' The second argument of FormattaADestra changes by field group (11, 12, 13, 15 or 16),
        ' while the third is always 2 in this method. Drawn slots that are not listed here, such
        ' as 275, 285, 341, 343, 390 and 397, print as the blanking step left them.
        Dato(261) = FormattaADestra(Dato(261), 11, 2)
        Dato(262) = FormattaADestra(Dato(262), 11, 2)
        Dato(263) = FormattaADestra(Dato(263), 13, 2)
        Dato(264) = FormattaADestra(Dato(264), 13, 2)
        Dato(271) = FormattaADestra(Dato(271), 11, 2)
        Dato(272) = FormattaADestra(Dato(272), 11, 2)
        Dato(273) = FormattaADestra(Dato(273), 13, 2)
        Dato(274) = FormattaADestra(Dato(274), 13, 2)
        Dato(281) = FormattaADestra(Dato(281), 11, 2)
        Dato(282) = FormattaADestra(Dato(282), 11, 2)
        Dato(283) = FormattaADestra(Dato(283), 13, 2)
        Dato(284) = FormattaADestra(Dato(284), 13, 2)
        Dato(291) = FormattaADestra(Dato(291), 11, 2)
        Dato(292) = FormattaADestra(Dato(292), 11, 2)
        Dato(293) = FormattaADestra(Dato(293), 13, 2)
        Dato(294) = FormattaADestra(Dato(294), 13, 2)
        Dato(301) = FormattaADestra(Dato(301), 13, 2)
        Dato(302) = FormattaADestra(Dato(302), 13, 2)
        Dato(311) = FormattaADestra(Dato(311), 13, 2)
        Dato(312) = FormattaADestra(Dato(312), 13, 2)
        Dato(321) = FormattaADestra(Dato(321), 11, 2)
        Dato(322) = FormattaADestra(Dato(322), 11, 2)
        Dato(324) = FormattaADestra(Dato(324), 11, 2)
        Dato(326) = FormattaADestra(Dato(326), 11, 2)
        Dato(327) = FormattaADestra(Dato(327), 11, 2)
        Dato(331) = FormattaADestra(Dato(331), 11, 2)
        Dato(332) = FormattaADestra(Dato(332), 11, 2)
        Dato(333) = FormattaADestra(Dato(333), 11, 2)
        Dato(342) = FormattaADestra(Dato(342), 13, 2)
        Dato(344) = FormattaADestra(Dato(344), 13, 2)
        Dato(346) = FormattaADestra(Dato(346), 13, 2)
        Dato(348) = FormattaADestra(Dato(348), 13, 2)
        Dato(350) = FormattaADestra(Dato(350), 13, 2)
        Dato(352) = FormattaADestra(Dato(352), 13, 2)
        ' Slots 361 to 385 all use 16 and 2. This includes 363 to 366 and 368, which the zero
        ' checks above do not cover, so a "0" in them reaches FormattaADestra unchanged.
        Dato(361) = FormattaADestra(Dato(361), 16, 2)
        Dato(362) = FormattaADestra(Dato(362), 16, 2)
        Dato(363) = FormattaADestra(Dato(363), 16, 2)
        Dato(364) = FormattaADestra(Dato(364), 16, 2)
        Dato(365) = FormattaADestra(Dato(365), 16, 2)
        Dato(366) = FormattaADestra(Dato(366), 16, 2)
        Dato(367) = FormattaADestra(Dato(367), 16, 2)
        Dato(368) = FormattaADestra(Dato(368), 16, 2)
        Dato(369) = FormattaADestra(Dato(369), 16, 2)
        Dato(370) = FormattaADestra(Dato(370), 16, 2)
        Dato(371) = FormattaADestra(Dato(371), 16, 2)
        Dato(372) = FormattaADestra(Dato(372), 16, 2)
        Dato(373) = FormattaADestra(Dato(373), 16, 2)
        Dato(374) = FormattaADestra(Dato(374), 16, 2)
        Dato(375) = FormattaADestra(Dato(375), 16, 2)
        Dato(376) = FormattaADestra(Dato(376), 16, 2)
        Dato(377) = FormattaADestra(Dato(377), 16, 2)
        Dato(378) = FormattaADestra(Dato(378), 16, 2)
        Dato(379) = FormattaADestra(Dato(379), 16, 2)
        Dato(380) = FormattaADestra(Dato(380), 16, 2)
        Dato(381) = FormattaADestra(Dato(381), 16, 2)
        Dato(382) = FormattaADestra(Dato(382), 16, 2)
        Dato(383) = FormattaADestra(Dato(383), 16, 2)
        Dato(384) = FormattaADestra(Dato(384), 16, 2)
        Dato(385) = FormattaADestra(Dato(385), 16, 2)
        ' Slots 391 to 409 mix the arguments 12, 15 and 11. Slots 401, 402, 404 and 406 to 409 are
        ' formatted without a zero check, because the last blanking loop stops at 400.
        Dato(391) = FormattaADestra(Dato(391), 12, 2)
        Dato(392) = FormattaADestra(Dato(392), 12, 2)
        Dato(393) = FormattaADestra(Dato(393), 15, 2)
        Dato(394) = FormattaADestra(Dato(394), 11, 2)
        Dato(395) = FormattaADestra(Dato(395), 11, 2)
        Dato(396) = FormattaADestra(Dato(396), 11, 2)
        Dato(398) = FormattaADestra(Dato(398), 11, 2)
        Dato(399) = FormattaADestra(Dato(399), 11, 2)
        Dato(400) = FormattaADestra(Dato(400), 11, 2)
        Dato(401) = FormattaADestra(Dato(401), 11, 2)
        Dato(402) = FormattaADestra(Dato(402), 11, 2)
        Dato(404) = FormattaADestra(Dato(404), 11, 2)
        Dato(406) = FormattaADestra(Dato(406), 11, 2)
        Dato(407) = FormattaADestra(Dato(407), 11, 2)
        Dato(408) = FormattaADestra(Dato(408), 11, 2)
        Dato(409) = FormattaADestra(Dato(409), 11, 2)

        ' The first four rows are at y 75, 111, 147 and 183, 36 apart, and repeat the column x
        ' positions 125, 212, 302 and 406. Moving a row means changing the y of every field in it.
        PointF = New PointF(125, 75)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(261), Font, brush, ConvertPoint)

        PointF = New PointF(212, 75)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(262), Font, brush, ConvertPoint)

        ' In each of these rows the third and fourth columns sit 2 units lower than the first two,
        ' for example 77 against 75.
        PointF = New PointF(302, 77)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(263), Font, brush, ConvertPoint)

        PointF = New PointF(406, 77)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(264), Font, brush, ConvertPoint)

        PointF = New PointF(125, 111)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(271), Font, brush, ConvertPoint)

        PointF = New PointF(212, 111)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(272), Font, brush, ConvertPoint)

        PointF = New PointF(302, 113)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(273), Font, brush, ConvertPoint)

        PointF = New PointF(406, 113)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(274), Font, brush, ConvertPoint)

        ' Slots 275 and 285 add a fifth column at x 507, placed one unit above the third and
        ' fourth columns of their rows. The rows for 261 and 291 have no fifth value.
        PointF = New PointF(507, 112)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(275), Font, brush, ConvertPoint)

        PointF = New PointF(125, 147)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(281), Font, brush, ConvertPoint)

        PointF = New PointF(212, 147)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(282), Font, brush, ConvertPoint)

        PointF = New PointF(302, 149)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(283), Font, brush, ConvertPoint)

        PointF = New PointF(406, 149)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(284), Font, brush, ConvertPoint)

        PointF = New PointF(507, 148)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(285), Font, brush, ConvertPoint)

        PointF = New PointF(125, 183)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(291), Font, brush, ConvertPoint)

        PointF = New PointF(212, 183)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(292), Font, brush, ConvertPoint)

        PointF = New PointF(302, 185)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(293), Font, brush, ConvertPoint)

        PointF = New PointF(406, 185)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(294), Font, brush, ConvertPoint)

        ' From here on the rows leave the four-column grid. Slots 301, 302, 311 and 312 share y
        ' 220 but each has its own x position.
        PointF = New PointF(125, 220)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(301), Font, brush, ConvertPoint)

        PointF = New PointF(229, 220)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(302), Font, brush, ConvertPoint)

        PointF = New PointF(358, 220)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(311), Font, brush, ConvertPoint)

        PointF = New PointF(463, 220)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(312), Font, brush, ConvertPoint)

        PointF = New PointF(126, 256)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(321), Font, brush, ConvertPoint)

        PointF = New PointF(204, 256)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(322), Font, brush, ConvertPoint)

        ' Slots 323 and 325 are drawn at y 255, one unit above the rest of their row at 256.
        PointF = New PointF(290, 255)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(323), Font, brush, ConvertPoint)

        PointF = New PointF(327, 256)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(324), Font, brush, ConvertPoint)

        PointF = New PointF(412, 255)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(325), Font, brush, ConvertPoint)

        PointF = New PointF(484, 256)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(326), Font, brush, ConvertPoint)

        PointF = New PointF(126, 293)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(327), Font, brush, ConvertPoint)

        PointF = New PointF(228, 292)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(328), Font, brush, ConvertPoint)

        ' Slot 328 sits at y 292 on the same row as 327 and 331 to 333, which are at 293. Slots
        ' 331 to 333 were formatted with 11 and 2.
        PointF = New PointF(278, 293)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(331), Font, brush, ConvertPoint)

        PointF = New PointF(382, 293)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(332), Font, brush, ConvertPoint)

        PointF = New PointF(486, 293)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(333), Font, brush, ConvertPoint)

        ' The 341 to 352 grid uses two rows, at y 317 and 341, with the same six x positions. Each
        ' even slot sits 32 units right of its odd partner, and on the first row one unit higher.
        PointF = New PointF(125, 317)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(341), Font, brush, ConvertPoint)

        PointF = New PointF(157, 316)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(342), Font, brush, ConvertPoint)

        PointF = New PointF(244, 317)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(343), Font, brush, ConvertPoint)

        PointF = New PointF(276, 316)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(344), Font, brush, ConvertPoint)

        PointF = New PointF(363, 317)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(345), Font, brush, ConvertPoint)

        PointF = New PointF(395, 316)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(346), Font, brush, ConvertPoint)

        ' Incremento carries the y of the current row so that all fields of that row share one
        ' value. It is reassigned for each row rather than accumulated, so each row's y is set
        ' explicitly.
        Dim Incremento As Integer = 341

        PointF = New PointF(125, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(347), Font, brush, ConvertPoint)

        PointF = New PointF(157, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(348), Font, brush, ConvertPoint)

        PointF = New PointF(244, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(349), Font, brush, ConvertPoint)

        PointF = New PointF(276, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(350), Font, brush, ConvertPoint)

        PointF = New PointF(363, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(351), Font, brush, ConvertPoint)

        PointF = New PointF(395, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(352), Font, brush, ConvertPoint)

        ' This row draws only 361, 362 and 367, at x 125, 238 and 350. Similar x positions recur
        ' in the rows that follow.
        Incremento = 376

        PointF = New PointF(125, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(361), Font, brush, ConvertPoint)

        PointF = New PointF(238, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(362), Font, brush, ConvertPoint)

        PointF = New PointF(350, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(367), Font, brush, ConvertPoint)


        ' The rows at 411, 448 and 483 each draw four consecutive slots, 369 to 380, at x 125,
        ' about 238, about 350 and 464. The rows at 520 and 555 then carry two and three slots.
        Incremento = 411 '369-370-371-372

        PointF = New PointF(125, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(369), Font, brush, ConvertPoint)

        PointF = New PointF(238, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(370), Font, brush, ConvertPoint)

        PointF = New PointF(350, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(371), Font, brush, ConvertPoint)

        PointF = New PointF(464, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(372), Font, brush, ConvertPoint)

        Incremento = 448

        PointF = New PointF(125, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(373), Font, brush, ConvertPoint)

        PointF = New PointF(239, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(374), Font, brush, ConvertPoint)

        PointF = New PointF(351, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(375), Font, brush, ConvertPoint)

        PointF = New PointF(464, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(376), Font, brush, ConvertPoint)

        Incremento = 483

        PointF = New PointF(125, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(377), Font, brush, ConvertPoint)

        PointF = New PointF(239, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(378), Font, brush, ConvertPoint)

        PointF = New PointF(351, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(379), Font, brush, ConvertPoint)

        PointF = New PointF(464, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(380), Font, brush, ConvertPoint)

        Incremento = 520

        PointF = New PointF(125, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(381), Font, brush, ConvertPoint)

        PointF = New PointF(239, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(382), Font, brush, ConvertPoint)

        Incremento = 555

        PointF = New PointF(125, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(383), Font, brush, ConvertPoint)

        PointF = New PointF(240, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(384), Font, brush, ConvertPoint)

        PointF = New PointF(351, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(385), Font, brush, ConvertPoint)

        ' The last two rows use their own set of columns starting at x 124 and 154. Row 618 prints
        ' slots 390 to 395.
        Incremento = 618

        PointF = New PointF(124, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(390), Font, brush, ConvertPoint)

        PointF = New PointF(154, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(391), Font, brush, ConvertPoint)

        PointF = New PointF(233, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(392), Font, brush, ConvertPoint)

        PointF = New PointF(312, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(393), Font, brush, ConvertPoint)

        PointF = New PointF(399, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(394), Font, brush, ConvertPoint)

        PointF = New PointF(485, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(395), Font, brush, ConvertPoint)

        ' Row 651 prints 397 to 401 at the first five x positions of row 618, so each value sits
        ' under the slot one lower on the row above.
        Incremento = 651

        PointF = New PointF(124, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(397), Font, brush, ConvertPoint)

        PointF = New PointF(154, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(398), Font, brush, ConvertPoint)

        PointF = New PointF(233, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(399), Font, brush, ConvertPoint)

        PointF = New PointF(312, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(400), Font, brush, ConvertPoint)

        PointF = New PointF(399, Incremento)
        ConvertPoint = ConvertCoordinates(PointF, lastPage, 96, 96)
        graphics.DrawString(Dato(401), Font, brush, ConvertPoint)

        ' AddToPageForeground commits everything drawn on graphics to lastPage. It must come after
        ' the last DrawString and before SalvaFile, or the saved file lacks the text.
        graphics.AddToPageForeground(lastPage)

        ' SalvaFile receives the processor while it is still inside its Using block. Moving this
        ' call below End Using would hand it a disposed processor.
        SalvaFile(processor)

        End Using
        End Using
        End Using

    End Sub

End Class

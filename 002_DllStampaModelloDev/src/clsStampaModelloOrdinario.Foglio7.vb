Imports System.Drawing
Imports ADODB
Imports DevExpress.Pdf
Imports System.Drawing.Imaging

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Fills the extra page from template 7.pdf for one taxpayer and saves it. Dato needs at least
    ''' 684 entries because index 683 is read, and many of its entries are replaced in place. CF is
    ''' drawn exactly as passed.
    ''' </summary>
    Public Sub CreaFoglio7(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        ' foglio aggiuntivo

        Dim PdfProcessor As New PdfDocumentProcessor
        ' PathModelli is joined to "\7.pdf" by plain concatenation, so it has to name the folder
        ' that holds the templates.
        PdfProcessor.LoadDocument(PathModelli & "\7.pdf")

        ' The graphics object is created before the target page is chosen because it is not tied
        ' to a page while drawing. Every DrawString call below uses this one instance, and the
        ' whole batch lands on currentPage only at the end.
        Dim graphics As PdfGraphics = PdfProcessor.CreateGraphics()
        ' Everything is drawn on the last page of the template. A template with no pages gives
        ' index -1 and the lookup fails.
        Dim currentPage As PdfPage = PdfProcessor.Document.Pages(PdfProcessor.Document.Pages.Count - 1)

        ' Brushes.Black is a shared system brush, so it must not be disposed.
        Dim myBrush As SolidBrush = Brushes.Black

        ' The right-alignment done by FormattaADestra only works with a fixed-width font. Padded
        ' values of equal length end at the same x only when every character has the same width.
        Dim myFont As Font = New Font("Lucida Console", 8, FontStyle.Regular)
        ' This point is reused for every field. Each block sets it and converts it right away, so
        ' no value carries over from one field to the next. The values are the raw x, y pairs
        ' passed to ConvertCoordinates with 96, 96.
        Dim pointInInches As New PointF
        ' This point holds the result of ConvertCoordinates for the current field. It is
        ' overwritten before every DrawString, so it is only valid for the draw call that follows
        ' its assignment.
        Dim pointInDipxPoints As New PointF
        Dim ua As Int16
        'CF
        Dim CV1 As String = ""
        ' CV1 and CV2 are read only in the MODULO block that follows, and each holds a single
        ' character taken with Mid.
        Dim CV2 As String = ""

        ' Every field goes through ConvertCoordinates with the same 96, 96 pair. Changing the pair
        ' for one field would move it out of line with all the others.
        pointInInches = New PointF(128, 27)
        ' The CF box sits at the same y (27) as the two MODULO boxes, so these three share the
        ' header line of the page.
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Nothing limits the width of the drawn text. A longer CF keeps running to the right from
        ' x 128 with one fixed-width character after another.
        graphics.DrawString(CF, myFont, myBrush, pointInDipxPoints)

        ' The module number fills two boxes from the right. "12" puts "1" at 544 and "2" at 560,
        ' while "3" goes alone to 560, the same box as the last digit of a two-digit value. An
        ' empty MODULO, or one longer than two characters, prints nothing.
        If Len(MODULO) = 2 Then
            ' Mid is 1-based in Visual Basic. Mid(MODULO, 1, 1) takes the first character and
            ' Mid(MODULO, 2, 1) takes the second, so a "12" splits into "1" and "2".
            CV1 = Mid(MODULO, 1, 1)
            CV2 = Mid(MODULO, 2, 1)

            ' The two module boxes are 16 units apart (544 and 560), so each digit gets its own
            ' box in the 8-point fixed-width font.
            pointInInches = New PointF(544, 27)
            pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
            graphics.DrawString(CV1, myFont, myBrush, pointInDipxPoints)

            ' The right-hand box at 560 takes the units digit. Both the two-digit and the
            ' one-digit branches use it, which keeps the number flush right.
            pointInInches = New PointF(560, 27)
            pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
            graphics.DrawString(CV2, myFont, myBrush, pointInDipxPoints)
        ElseIf Len(MODULO) = 1 Then
            ' With one character there is no tens digit, so the box at 544 stays empty and the
            ' single digit goes to 560.
            CV1 = Mid(MODULO, 1, 1)
            pointInInches = New PointF(560, 27)
            pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
            graphics.DrawString(CV1, myFont, myBrush, pointInDipxPoints)
        End If

        ' Only the exact string "0" is blanked, and only in these four fields. They are drawn
        ' below without FormattaADestra, so values like "00" or "0,00" print as they are.
        If Dato(551) = "0" Then Dato(551) = ""
        ' Each of these fields is tested on its own. Blanking one has no effect on the others, and
        ' a field holding anything other than exactly "0" is left unchanged.
        If Dato(553) = "0" Then Dato(553) = ""
        If Dato(571) = "0" Then Dato(571) = ""
        ' Dato(614) is drawn alone at x 528, far to the right in its row. After this check it
        ' shows either the passed text or nothing.
        If Dato(614) = "0" Then Dato(614) = ""

        ' DaBooleanAX turns the yes/no value into the check-mark text and stores it back in Dato,
        ' so the caller's array keeps the converted value.
        Dato(642) = DaBooleanAX(Dato(642))  ' ABILITAZ.ACCOLLO
        ' Neither 642 nor 643 is drawn on this page. Their converted values only matter to code
        ' that reads Dato after CreaFoglio7 returns.
        Dato(643) = DaBooleanAX(Dato(643))  ' ABILITAZ.MINI-REGIME
        ' 537 is converted in place here and drawn later at x 352 in row 113, between the raw
        ' Dato(536) and the formatted 538.
        Dato(537) = DaBooleanAX(Dato(537))

        ' Each formatted value is written back into Dato, so after this call the caller's array
        ' holds the padded text, not the raw amount. Calling CreaFoglio7 again with the same array
        ' passes already formatted text to FormattaADestra. The second argument is 11 or 13
        ' depending on the field; keep it paired with its field if a value moves to another box.
        Dato(531) = FormattaADestra(Dato(531), 11, 2)
        ' The third argument is 2 in every call in this method. Only the second argument changes
        ' from field to field.
        Dato(532) = FormattaADestra(Dato(532), 11, 2)
        Dato(533) = FormattaADestra(Dato(533), 11, 2)
        Dato(534) = FormattaADestra(Dato(534), 11, 2)
        Dato(535) = FormattaADestra(Dato(535), 11, 2)
        Dato(538) = FormattaADestra(Dato(538), 11, 2)
        Dato(539) = FormattaADestra(Dato(539), 11, 2)
        Dato(540) = FormattaADestra(Dato(540), 11, 2)
        Dato(541) = FormattaADestra(Dato(541), 11, 2)
        Dato(542) = FormattaADestra(Dato(542), 11, 2)
        Dato(543) = FormattaADestra(Dato(543), 11, 2)
        Dato(544) = FormattaADestra(Dato(544), 11, 2)
        Dato(545) = FormattaADestra(Dato(545), 11, 2)
        Dato(546) = FormattaADestra(Dato(546), 11, 2)
        Dato(547) = FormattaADestra(Dato(547), 11, 2)
        Dato(548) = FormattaADestra(Dato(548), 11, 2)
        Dato(549) = FormattaADestra(Dato(549), 11, 2)
        Dato(550) = FormattaADestra(Dato(550), 11, 2)
        Dato(552) = FormattaADestra(Dato(552), 11, 2)
        ' 554 closes the first run of formatted fields. The indexes 555 to 560 are neither
        ' formatted nor drawn by this method.
        Dato(554) = FormattaADestra(Dato(554), 11, 2)
        ' From here on some fields use 13 instead of 11: 561–564, 574–576, 580–582, 594–596,
        ' 600–602, 611–612, 615–620, 631–632 and 656–657. All other amounts use 11.
        Dato(561) = FormattaADestra(Dato(561), 13, 2)
        Dato(562) = FormattaADestra(Dato(562), 13, 2)
        Dato(563) = FormattaADestra(Dato(563), 13, 2)
        Dato(564) = FormattaADestra(Dato(564), 13, 2)
        ' 565 and 566 go back to width 11 right after the 13-width run 561 to 564. They share row
        ' 280, which uses the narrower 125/214 spacing.
        Dato(565) = FormattaADestra(Dato(565), 11, 2)
        Dato(566) = FormattaADestra(Dato(566), 11, 2)
        ' 571 sits between 566 and 572 but is not formatted here. It only goes through the "0"
        ' check and is drawn in the first box of row 317.
        Dato(572) = FormattaADestra(Dato(572), 11, 2)
        Dato(573) = FormattaADestra(Dato(573), 11, 2)
        Dato(574) = FormattaADestra(Dato(574), 13, 2)
        Dato(575) = FormattaADestra(Dato(575), 13, 2)
        Dato(576) = FormattaADestra(Dato(576), 13, 2)
        ' 577 to 579 use 11 and 580 to 582 use 13. This repeats the split of row 317 (572 to 573
        ' at 11, 574 to 576 at 13): the first boxes of these rows are narrow and the last three
        ' are wide.
        Dato(577) = FormattaADestra(Dato(577), 11, 2)
        Dato(578) = FormattaADestra(Dato(578), 11, 2)
        Dato(579) = FormattaADestra(Dato(579), 11, 2)
        Dato(580) = FormattaADestra(Dato(580), 13, 2)
        Dato(581) = FormattaADestra(Dato(581), 13, 2)
        Dato(582) = FormattaADestra(Dato(582), 13, 2)
        Dato(583) = FormattaADestra(Dato(583), 11, 2)
        ' Indexes 584 to 591 are not formatted. 591 is drawn raw at the start of row 424, in the
        ' spot where row 317 draws the zero-blanked 571.
        Dato(592) = FormattaADestra(Dato(592), 11, 2)
        Dato(593) = FormattaADestra(Dato(593), 11, 2)
        Dato(594) = FormattaADestra(Dato(594), 13, 2)
        Dato(595) = FormattaADestra(Dato(595), 13, 2)
        Dato(596) = FormattaADestra(Dato(596), 13, 2)
        Dato(597) = FormattaADestra(Dato(597), 11, 2)
        Dato(598) = FormattaADestra(Dato(598), 11, 2)
        Dato(599) = FormattaADestra(Dato(599), 11, 2)
        Dato(600) = FormattaADestra(Dato(600), 13, 2)
        Dato(601) = FormattaADestra(Dato(601), 13, 2)
        Dato(602) = FormattaADestra(Dato(602), 13, 2)
        Dato(603) = FormattaADestra(Dato(603), 11, 2)
        ' 613 and 614 fall between the 13-width pairs 611 to 612 and 615 to 620. They skip
        ' FormattaADestra, and only 614 gets the "0" check.
        Dato(611) = FormattaADestra(Dato(611), 13, 2)
        Dato(612) = FormattaADestra(Dato(612), 13, 2)
        Dato(615) = FormattaADestra(Dato(615), 13, 2)
        Dato(616) = FormattaADestra(Dato(616), 13, 2)
        Dato(617) = FormattaADestra(Dato(617), 13, 2)
        Dato(618) = FormattaADestra(Dato(618), 13, 2)
        Dato(619) = FormattaADestra(Dato(619), 13, 2)
        Dato(620) = FormattaADestra(Dato(620), 13, 2)
        ' 631 and 632 are the only formatted fields in row 651. Both use 13, drawn at 126 and 251.
        Dato(631) = FormattaADestra(Dato(631), 13, 2)
        Dato(632) = FormattaADestra(Dato(632), 13, 2)
        ' 651 to 655 use 11 while 656 and 657 use 13. 658 is drawn raw next to them in row 737.
        Dato(651) = FormattaADestra(Dato(651), 11, 2)
        Dato(652) = FormattaADestra(Dato(652), 11, 2)
        Dato(653) = FormattaADestra(Dato(653), 11, 2)
        Dato(654) = FormattaADestra(Dato(654), 11, 2)
        Dato(655) = FormattaADestra(Dato(655), 11, 2)
        Dato(656) = FormattaADestra(Dato(656), 13, 2)
        Dato(657) = FormattaADestra(Dato(657), 13, 2)
        ' 659 to 663 are the last formatted run. They fill row 770 with the same five x positions
        ' as row 687.
        Dato(659) = FormattaADestra(Dato(659), 11, 2)
        Dato(660) = FormattaADestra(Dato(660), 11, 2)
        Dato(661) = FormattaADestra(Dato(661), 11, 2)
        Dato(662) = FormattaADestra(Dato(662), 11, 2)
        Dato(663) = FormattaADestra(Dato(663), 11, 2)

        ' verticale holds the y of the current row. Each block below sets it once and reuses it
        ' for every box in that row, so a whole row moves by changing this one value.
        Dim verticale As Integer = 89

        ' col. 3
        pointInInches = New PointF(125, verticale)
        ' In this first amount row the boxes are about 88 to 89 units apart. Each padded value of
        ' width 11 starts at its box's left x and ends at a fixed offset from it.
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(531), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(214, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(532), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(302, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(533), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(390, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(534), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(479, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(535), myFont, myBrush, pointInDipxPoints)
        ' col. 4
        verticale = 113
        pointInInches = New PointF(125, verticale)
        ' Row 113 leaves the x 214 and x 302 positions of the row above empty. The raw 536 at 125
        ' is followed by the check-mark at 352.
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Dato(536) is drawn as passed, with no FormattaADestra and no zero blanking. The same
        ' holds for 591, 613, 658 and 681.
        graphics.DrawString(Dato(536), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(352, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Dato(537) was already converted by DaBooleanAX above, so the check-mark text prints
        ' here, between the amounts of this row.
        graphics.DrawString(Dato(537), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(390, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(538), myFont, myBrush, pointInDipxPoints)

        ' This row uses 478 where row 89 uses 479. A value moved to another row has to take that
        ' row's own x, not a copied one.
        pointInInches = New PointF(478, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(539), myFont, myBrush, pointInDipxPoints)
        ' col. 5
        verticale = 137
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Row 137 has four boxes at the same x values as the first four boxes of row 89 (125, 214,
        ' 302, 390).
        graphics.DrawString(Dato(540), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(214, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(541), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(302, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(542), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(390, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(543), myFont, myBrush, pointInDipxPoints)
        ' col. 6
        verticale = 161
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(544), myFont, myBrush, pointInDipxPoints)

        ' Row 161 is one unit to the left of row 89 in its second and third boxes (213 and 301
        ' instead of 214 and 302).
        pointInInches = New PointF(213, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(545), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(301, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(546), myFont, myBrush, pointInDipxPoints)
        ' col. 7
        verticale = 184
        ' Row 184 steps by 90 (124, 214, 304, 394), so its boxes drift away from the columns of
        ' the rows above. Each x has to be kept as written.
        pointInInches = New PointF(124, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(547), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(214, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(548), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(304, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(549), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(394, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(550), myFont, myBrush, pointInDipxPoints)
        ' col. 8
        verticale = 220
        ' Row 220 pairs each zero-blanked field with an amount 29 units to its right: 551 at 125
        ' then 552 at 154, and 553 at 233 then 554 at 262.
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' This field, like 553, 571 and 614, can be an empty string after the "0" check, which
        ' leaves its box empty instead of showing a zero.
        graphics.DrawString(Dato(551), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(154, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(552), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(233, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(553), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(262, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(554), myFont, myBrush, pointInDipxPoints)
        ' col. 9
        verticale = 257
        pointInInches = New PointF(126, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Dato(561) starts at 126, one unit right of the 125 used by most rows. 631 in row 651 is
        ' the other field that starts there.
        graphics.DrawString(Dato(561), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(236, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(562), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(347, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(563), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(457, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(564), myFont, myBrush, pointInDipxPoints)
        ' col. 10
        verticale = 280
        ' Row 280 fills only the first two of the 88-spaced positions used by row 89.
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(565), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(214, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(566), myFont, myBrush, pointInDipxPoints)
        ' col. 13
        verticale = 317
        ' Row 317 mixes three kinds of value: the zero-blanked 571 at 125, the 11-width 572 and
        ' 573 at 177 and 258, and the 13-width 574 to 576 at 334, 413 and 492.
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(571), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(177, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(572), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(258, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(573), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(334, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(574), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(413, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(575), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(492, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(576), myFont, myBrush, pointInDipxPoints)
        ' col. 14
        verticale = 352
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Row 352 keeps the last four x values of row 317 (258, 334, 413, 492) but uses 203
        ' instead of 177 for its second box.
        graphics.DrawString(Dato(577), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(203, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(578), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(258, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(579), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(334, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(580), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(413, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(581), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(492, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(582), myFont, myBrush, pointInDipxPoints)
        ' col. 15
        verticale = 389
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Row 389 has a single box, the first amount position at 125.
        graphics.DrawString(Dato(583), myFont, myBrush, pointInDipxPoints)
        ' col. 16 rs5
        verticale = 424
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Row 424 repeats the exact x set of row 317. Its first field is drawn raw instead of
        ' going through the "0" check.
        graphics.DrawString(Dato(591), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(177, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(592), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(258, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(593), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(334, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(594), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(413, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(595), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(492, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(596), myFont, myBrush, pointInDipxPoints)
        ' col. 17
        verticale = 459
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Row 459 repeats the x set of row 352 (125, 203, 258, 334, 413, 492) with 597 to 602 in
        ' order.
        graphics.DrawString(Dato(597), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(203, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(598), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(258, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(599), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(334, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(600), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(413, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(601), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(492, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(602), myFont, myBrush, pointInDipxPoints)
        ' col. 18
        verticale = 495
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Row 495 again holds a single box at 125, like row 389.
        graphics.DrawString(Dato(603), myFont, myBrush, pointInDipxPoints)
        ' col. 20
        verticale = 544
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Row 544 steps by 108 (125, 233, 341). The last box jumps to 528 for the zero-blanked
        ' 614.
        graphics.DrawString(Dato(611), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(233, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(612), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(341, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' 613 is drawn with no formatting, so its text starts at 341 and is not right-aligned like
        ' the 13-width amounts beside it.
        graphics.DrawString(Dato(613), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(528, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(614), myFont, myBrush, pointInDipxPoints)
        ' col. 21
        verticale = 581
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Row 581 keeps the 108 step of row 544 for four boxes (125, 233, 341, 449). All four are
        ' 13-width fields.
        graphics.DrawString(Dato(615), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(233, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(616), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(341, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(617), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(449, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(618), myFont, myBrush, pointInDipxPoints)
        ' col. 22
        verticale = 616
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Row 616 uses the first two positions of row 581 for 619 and 620.
        graphics.DrawString(Dato(619), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(233, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(620), myFont, myBrush, pointInDipxPoints)
        ' col. 25 rs21
        verticale = 651
        pointInInches = New PointF(126, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Row 651 has only two boxes, at 126 and 251. This spacing is not used by any other row on
        ' the page.
        graphics.DrawString(Dato(631), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(251, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(632), myFont, myBrush, pointInDipxPoints)
        ' col. 30
        verticale = 687
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Row 687 uses the x set of row 352 and row 459 but stops at 413, so only five boxes are
        ' filled.
        graphics.DrawString(Dato(651), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(203, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(652), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(258, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(653), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(334, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(654), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(413, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(655), myFont, myBrush, pointInDipxPoints)
        ' col. 31
        verticale = 737
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Row 737 uses the 108-step positions of rows 544 and 581. 658 is drawn raw in the third
        ' box.
        graphics.DrawString(Dato(656), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(233, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(657), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(341, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(658), myFont, myBrush, pointInDipxPoints)
        ' col. 32 rs30
        verticale = 770
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Row 770 has the same five positions as row 687, and each field is filled from the
        ' 11-width run 659 to 663.
        graphics.DrawString(Dato(659), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(203, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(660), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(258, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(661), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(334, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(662), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(413, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        graphics.DrawString(Dato(663), myFont, myBrush, pointInDipxPoints)

        ' ABILITAZIONE IVA
        verticale = 807
        pointInInches = New PointF(125, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' 681 is drawn as passed at the start of the last row, with no conversion and no
        ' formatting.
        graphics.DrawString(Dato(681), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(377, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' Here the conversion is done only for drawing. Dato(682) and Dato(683) keep their
        ' original values, unlike 537, 642 and 643 above.
        graphics.DrawString(DaBooleanAX(Dato(682)), myFont, myBrush, pointInDipxPoints)

        pointInInches = New PointF(463, verticale)
        pointInDipxPoints = ConvertCoordinates(pointInInches, currentPage, 96, 96)
        ' This box is 86 units right of the one for 682 (377 to 463). Both are the last fields
        ' drawn before the drawing is attached to the page.
        graphics.DrawString(DaBooleanAX(Dato(683)), myFont, myBrush, pointInDipxPoints)

        ' graphics only collects the drawing commands until this call puts them on currentPage, in
        ' front of the template's own content. Anything drawn after this line does not reach the
        ' page, and SalvaFile has to come after it.
        graphics.AddToPageForeground(currentPage)

        ' Saving comes last, after all the drawn fields are on the page.
        SalvaFile(PdfProcessor)

        ' These calls run only when every step above, including SalvaFile, returns without an
        ' exception, since nothing in the method uses Try/Finally.
        graphics.Dispose()
        ' The font is created in this method, so it is disposed here. The brush is the shared
        ' Brushes.Black and is left alone.
        myFont.Dispose()

    End Sub


End Class

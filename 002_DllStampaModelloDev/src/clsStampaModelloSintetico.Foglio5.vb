' Fills form template 5: it loads 5.pdf from PathModelli, draws CF, MODULO, most Dato fields and
' seven twelve-cell grids (DatoG1 to DatoG7) onto the document's last page, then passes the
' processor to SalvaFile. Every piece of text is drawn at a fixed layout point, passed through
' ConvertCoordinates with the page, in 8-point Lucida Console. Before drawing, several Dato
' entries are rewritten: zero placeholders become blank, empty flags become "0", and when Prova is
' True a set of flags is forced to "1". Arrays are passed as references, so the caller's Dato
' array keeps these rewrites after the call.
Imports System.Drawing

Imports DevExpress
Imports DevExpress.Pdf
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

Imports ZallaFenGestioneErrore

Partial Public Class clsStampaModelloSintetico

    '     ********************************************************************************************
    '     *   STAMPA FOGLIO 5
    '     ********************************************************************************************
    Public Sub CreaFoglio5(ByVal Dato() As String, _
                           ByVal PROGRESSIVO As String, _
                           ByVal MODULO As String, _
                           ByVal CF As String, _
                           ByVal DatoG1() As String, _
                           ByVal DatoG2() As String, _
                           ByVal DatoG3() As String, _
                           ByVal DatoG4() As String, _
                           ByVal DatoG5() As String, _
                           ByVal DatoG6() As String, _
                           ByVal DatoG7() As String)

        ' c1 and c2 hold the single characters of MODULO, one per module box.
        Dim c1 As String
        Dim c2 As String

        ' x and y carry the current layout point; the largest value used here is 690, well within
        ' Int16.
        Dim x As Int16
        Dim y As Int16


        c1 = ""
        c2 = ""

        ' The processor, graphics and font live only inside these nested Using blocks, which close
        ' after SalvaFile, so saving must stay inside the innermost block.
        Using pr As New PdfDocumentProcessor
        pr.LoadDocument(PathModelli & "\" & "5" & ".pdf")

        Using ff As PdfGraphics = pr.CreateGraphics


        Dim page As PdfPage
        Dim collPage As IList(Of PdfPage)

        ' Text goes on the last page of the template; for a one-page template that is also the
        ' first page, and an empty document would index -1 and fail.
        collPage = pr.Document.Pages
        page = collPage(collPage.Count - 1)

        Dim Brush1 As SolidBrush
        ' Brushes.Black is a shared system brush, so it is not put in a Using block like the font.
        Brush1 = Brushes.Black
        ' A monospaced font keeps every character the same width, so padded strings and single
        ' grid characters line up with the printed boxes.
        Using f8 As Font = New Font("Lucida Console", 8, FontStyle.Regular)


        Dim loc1 As PointF
        loc1 = Nothing

        Dim loc2 As PointF
        loc2 = Nothing

        loc1 = New PointF(128, 27)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(CF, f8, Brush1, loc2)

        ' A two-character MODULO fills both boxes (544 and 560); a single character goes only into
        ' the right box at 560, so "7" lands where the "7" of "07" would sit. An empty MODULO or
        ' one of three or more characters draws no module number.
        If Len(MODULO) = 2 Then

            c1 = Mid(MODULO, 1, 1)
            c2 = Mid(MODULO, 2, 1)

            loc1 = New PointF(544, 27)
            loc2 = ConvertCoordinates(loc1, page, 96, 96)
            ff.DrawString(c1, f8, Brush1, loc2)

            loc1 = New PointF(560, 27)
            loc2 = ConvertCoordinates(loc1, page, 96, 96)
            ff.DrawString(c2, f8, Brush1, loc2)

        ElseIf Len(MODULO) = 1 Then

            c1 = Mid(MODULO, 1, 1)

            loc1 = New PointF(560, 27)
            loc2 = ConvertCoordinates(loc1, page, 96, 96)
            ff.DrawString(c1, f8, Brush1, loc2)

        End If

        ' A progressive held as "0000000000" or "0" is blanked so it prints as an empty box rather
        ' than zeros.
        If Dato(1) = "0000000000" Then Dato(1) = "" '    PROGRESSIVO UNICO
        If Dato(1) = "0" Then Dato(1) = "" '    PROGRESSIVO UNICO
        ' When Prova is True these flags are set to "1" before the empty-value defaults below, so
        ' the forced value survives them; the same forcing is repeated for Dato(2) and Dato(3),
        ' and added for Dato(7), just before drawing.
        If Prova = True Then Dato(2) = "1" '    ch. perd./fall.
        If Prova = True Then Dato(3) = "1" '    ch. alluv.
        ' Empty flags become "0" so DaBooleanAX receives "0" rather than an empty string.
        If Len(Dato(2)) = 0 Then Dato(2) = "0" '    ch. perd./fall.
        If Len(Dato(3)) = 0 Then Dato(3) = "0" '    ch. alluv.
        If Len(Dato(7)) = 0 Then Dato(7) = "0" '    rist. beni M.U.
        ' Dato(12) to Dato(16) are blanked when they hold "0", and Dato(13) and Dato(14) also when
        ' they hold "00", so zero parts leave their boxes empty.
        If Dato(12) = "0" Then Dato(12) = ""
        If Dato(13) = "00" Then Dato(13) = ""
        If Dato(13) = "0" Then Dato(13) = ""
        If Dato(14) = "00" Then Dato(14) = ""
        If Dato(14) = "0" Then Dato(14) = ""
        If Dato(15) = "0" Then Dato(15) = ""
        If Dato(16) = "0" Then Dato(16) = ""
        ' Only Dato(37) and Dato(49) get an empty-value default; Prova forces them to "1" later,
        ' right before each is drawn. Dato(59), Dato(69) and Dato(71) have no default and are
        ' changed only by Prova.
        If Len(Dato(37)) = 0 Then Dato(37) = "0" '    env. cert. ana.
        If Len(Dato(49)) = 0 Then Dato(49) = "0" '    cod. proc. est.
        '20/08/2021 - Indicazione in euro
        If Prova = True Then Dato(2) = "1" '    ch. perd./fall.
        If Prova = True Then Dato(3) = "1" '    ch. alluv.
        If Prova = True Then Dato(7) = "1" '    rist. beni M.U.

        'MODULO 5
        '        T.P. ANNO DI IMPOSTA RIFERIMENTO C.C.
        '        =======================================================================================================================================
        y = 73
        ' First row at y = 73: Dato(1) as raw text, flags Dato(2) and Dato(3) through DaBooleanAX,
        ' and amounts Dato(4) to Dato(6) through FormattaADestra with 13 and 2, while the later
        ' amount rows use 11 and 2.
        loc1 = New PointF(125, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(1), f8, Brush1, loc2)
        loc1 = New PointF(228, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(DaBooleanAX(Dato(2)), f8, Brush1, loc2)
        loc1 = New PointF(270, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(DaBooleanAX(Dato(3)), f8, Brush1, loc2)
        loc1 = New PointF(303, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(4), 13, 2), f8, Brush1, loc2)
        loc1 = New PointF(404, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(5), 13, 2), f8, Brush1, loc2)
        loc1 = New PointF(490, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(6), 13, 2), f8, Brush1, loc2)
        '	PERDITE SUBITE A SEGUITO DI CALAMITA
        '        =======================================================================================================================================
        y = 112
        loc1 = New PointF(130, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(DaBooleanAX(Dato(7)), f8, Brush1, loc2)
        ' Grid pattern used seven times: cells 1 to 12 of the grid array are drawn 14 units apart,
        ' here from x = 150, so the last cell sits at 150 + 11 * 14 = 304. Each grid array needs
        ' index 12, and index 0 is never read. Dato(8) is not read; DatoG1 fills that slot, just
        ' as DatoG2 to DatoG7 fill the slots of Dato(38), 40, 44, 50, 60 and 70.
        x = 150
        y = 112
        For indice As Integer = 1 To +12 Step +1
            loc1 = New PointF(x, y)
            loc2 = ConvertCoordinates(loc1, page, 96, 96)
            ff.DrawString(DatoG1(indice), f8, Brush1, loc2)
            x = x + 14
        Next indice
        '	AFFRANCAZIONE - ESTINZIONE/SOSPENSIONE COMUNITA
        '        =======================================================================================================================================
        y = 161
        ' Row at y = 161 draws Dato(9) to Dato(17) as raw text with no formatting, so entries
        ' blanked above leave empty boxes.
        loc1 = New PointF(126, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(9), f8, Brush1, loc2)
        loc1 = New PointF(248, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(10), f8, Brush1, loc2)
        loc1 = New PointF(342, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(11), f8, Brush1, loc2)
        loc1 = New PointF(403, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(12), f8, Brush1, loc2)
        loc1 = New PointF(430, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(13), f8, Brush1, loc2)
        loc1 = New PointF(459, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(14), f8, Brush1, loc2)
        loc1 = New PointF(471, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(15), f8, Brush1, loc2)
        loc1 = New PointF(485, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(16), f8, Brush1, loc2)
        loc1 = New PointF(521, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(17), f8, Brush1, loc2)
        '	PROSPETTO VALORIZZAZIONE PERDITE SUBITE
        '        =======================================================================================================================================
        y = 197
        ' Four amount rows follow at y = 197, 232, 269 and 304, each taking five consecutive Dato
        ' entries across the same columns. The last row has only four (Dato(33) to Dato(36)), and
        ' its third column starts at 311 instead of 313.
        loc1 = New PointF(126, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(18), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(223, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(19), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(313, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(20), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(402, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(21), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(493, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(22), 11, 2), f8, Brush1, loc2)

        y = 232
        loc1 = New PointF(126, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(23), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(223, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(24), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(313, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(25), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(402, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(26), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(493, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(27), 11, 2), f8, Brush1, loc2)

        y = 269
        loc1 = New PointF(126, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(28), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(223, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(29), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(313, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(30), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(402, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(31), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(493, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(32), 11, 2), f8, Brush1, loc2)

        y = 304
        loc1 = New PointF(126, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(33), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(223, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(34), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(311, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(35), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(403, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(36), 11, 2), f8, Brush1, loc2)
        '	Litisconsorzio necessario (solo tipologia B estinzione/sospensione)
        '        =======================================================================================================================================
        y = 338
        '	INTESTAZIONE GRIGLIA
        '        =======================================================================================================================================
        If Prova = True Then Dato(37) = "1" '    env. cert. ana.
        ' Row at y = 338: the flag from Dato(37) at x = 128, then the DatoG2 grid from 150 to 304,
        ' then Dato(39) at 348, clear of the last cell.
        loc1 = New PointF(128, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        '	INVERSIONE STAMPA X/N/B
        ff.DrawString(DaBooleanAX(Dato(37)), f8, Brush1, loc2)
        x = 150
        y = 338
        For indice As Integer = 1 To +12 Step +1
            loc1 = New PointF(x, y)
            loc2 = ConvertCoordinates(loc1, page, 96, 96)
            ff.DrawString(DatoG2(indice), f8, Brush1, loc2)
            x = x + 14
        Next indice
        loc1 = New PointF(348, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(39), f8, Brush1, loc2)

        y = 375
        ' The DatoG3 grid has no flag before it and starts at x = 128, so its last cell is at 128
        ' + 154 = 282, before Dato(41) at 348.
        x = 128
        For indice As Integer = 1 To +12 Step +1
            loc1 = New PointF(x, y)
            loc2 = ConvertCoordinates(loc1, page, 96, 96)
            ff.DrawString(DatoG3(indice), f8, Brush1, loc2)
            x = x + 14
        Next indice
        loc1 = New PointF(348, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(41), f8, Brush1, loc2)


        y = 411
        loc1 = New PointF(126, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(42), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(215, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(43), f8, Brush1, loc2)
        ' The DatoG4 grid follows the amount Dato(42) and the raw Dato(43); it starts at x = 328,
        ' so its last cell is at 482.
        x = 328
        y = 411
        For indice As Integer = 1 To +12 Step +1
            loc1 = New PointF(x, y)
            loc2 = ConvertCoordinates(loc1, page, 96, 96)
            ff.DrawString(DatoG4(indice), f8, Brush1, loc2)
            x = x + 14
        Next indice

        y = 447
        loc1 = New PointF(126, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(45), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(240, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(46), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(355, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(47), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(471, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(48), 11, 2), f8, Brush1, loc2)

        y = 483
        If Prova = True Then Dato(49) = "1" '    cod. proc. est.
        ' Same layout as the y = 338 row: a flag at about x = 129, the DatoG5 grid from 150 to
        ' 304, then Dato(51) at 340 and Dato(52) at 378.
        loc1 = New PointF(129, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        '	INVERSIONE STAMPA X/N/B
        ff.DrawString(DaBooleanAX(Dato(49)), f8, Brush1, loc2)

        x = 150
        y = 483
        For indice As Integer = 1 To +12 Step +1
            loc1 = New PointF(x, y)
            loc2 = ConvertCoordinates(loc1, page, 96, 96)
            ff.DrawString(DatoG5(indice), f8, Brush1, loc2)
            x = x + 14
        Next indice

        loc1 = New PointF(340, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(51), f8, Brush1, loc2)

        loc1 = New PointF(378, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(52), f8, Brush1, loc2)
        ' Amount rows at y = 533 and 618 use a column set (130, 230, 316, 402, 488) that differs
        ' from the upper amount rows.
        y = 533
        loc1 = New PointF(130, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(53), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(230, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(54), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(316, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(55), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(402, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(56), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(488, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(57), 11, 2), f8, Brush1, loc2)

        y = 569
        loc1 = New PointF(130, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(58), 11, 2), f8, Brush1, loc2)
        ' Row at y = 569: the amount Dato(58), the flag Dato(59) at 229, then DatoG6 from 252,
        ' ending at 252 + 154 = 406, just before Dato(61) at 440.
        If Prova = True Then Dato(59) = "1"
        loc1 = New PointF(229, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(DaBooleanAX(Dato(59)), f8, Brush1, loc2)
        x = 252
        y = 569
        For indice As Integer = 1 To +12 Step +1
            loc1 = New PointF(x, y)
            loc2 = ConvertCoordinates(loc1, page, 96, 96)
            ff.DrawString(DatoG6(indice), f8, Brush1, loc2)
            x = x + 14
        Next indice

        loc1 = New PointF(440, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(61), f8, Brush1, loc2)

        loc1 = New PointF(485, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(62), f8, Brush1, loc2)


        y = 618
        loc1 = New PointF(130, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(63), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(230, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(64), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(316, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(65), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(402, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(66), 11, 2), f8, Brush1, loc2)
        loc1 = New PointF(488, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(67), 11, 2), f8, Brush1, loc2)

        y = 653
        loc1 = New PointF(130, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(FormattaADestra(Dato(68), 11, 2), f8, Brush1, loc2)
        ' Row at y = 653 mixes an amount, the flag Dato(69), the DatoG7 grid from 243 (last cell
        ' at 397), the flag Dato(71) at 422 and raw Dato(72) at 528.
        If Prova = True Then Dato(69) = "1"
        loc1 = New PointF(222, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(DaBooleanAX(Dato(69)), f8, Brush1, loc2)

        x = 243
        y = 653
        For indice As Integer = 1 To +12 Step +1
            loc1 = New PointF(x, y)
            loc2 = ConvertCoordinates(loc1, page, 96, 96)
            ff.DrawString(DatoG7(indice), f8, Brush1, loc2)
            x = x + 14
        Next indice

        If Prova = True Then Dato(71) = "1"
        loc1 = New PointF(422, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(DaBooleanAX(Dato(71)), f8, Brush1, loc2)

        loc1 = New PointF(528, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ff.DrawString(Dato(72), f8, Brush1, loc2)

        y = 690
        loc1 = New PointF(130, y)
        loc2 = ConvertCoordinates(loc1, page, 96, 96)
        ' Dato(73) is the highest index read, so Dato needs at least 74 elements or this method
        ' fails partway, after some text is drawn but before the page is saved.
        ff.DrawString(Dato(73), f8, Brush1, loc2)

        ' The text drawn through ff reaches the page only here, so this must run before SalvaFile
        ' for the saved file to contain it.
        ff.AddToPageForeground(page)

        SalvaFile(pr)
        End Using
        End Using
        End Using
    End Sub

End Class

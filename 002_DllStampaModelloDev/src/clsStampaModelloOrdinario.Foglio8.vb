' Fills the PDF template named 8.pdf with text and saves it: the template is loaded, strings are
' drawn at fixed positions on its last page, and the processor is handed to SalvaFile. Values come
' from the CF and MODULO strings in the page header, from Dato at indices 701 to 786, and from
' DatoG at indices 1 to 66. Both arrays are first normalised in place through zero blanking, flag
' conversion, DaBooleanAX and FormattaADestra. Every field is then drawn the same way: build a
' point, pass it to ConvertCoordinates, and call DrawString. The drawing is committed with
' AddToPageForeground before saving, and the Finally block releases the graphics object and the
' font.
Imports System.Drawing
Imports DevExpress.Pdf

Partial Public Class clsStampaModelloOrdinario

    ''' <summary>
    ''' Dato needs an upper bound of at least 786 and DatoG at least 66, or the indexing below
    ''' throws IndexOutOfRangeException. Arrays are reference types, so although both are passed
    ''' ByVal, the blanking and reformatting below change the caller's arrays. A caller that reuses
    ''' them afterwards sees the edited values, such as "" in place of "0" or "X" in place of
    ''' "True".
    ''' </summary>
    Public Sub CreaFoglio8(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String, ByVal DatoG() As String)
        ' LoadDocument runs before the Try block, so a missing or unreadable template throws
        ' before any graphics object or drawing exists.
        Dim processor As New PdfDocumentProcessor()
        processor.LoadDocument(PathModelli & "\8.pdf")

        Dim page As PdfPage
        Dim graphics As PdfGraphics

        Dim b As SolidBrush = Brushes.Black
        ' Every field on the page uses this one 8-point font. Lucida Console is fixed-width, so
        ' strings of equal length take the same width in their boxes.
        Dim myFont As New Font("Lucida Console", 8, FontStyle.Regular)

        ' startLocation holds each position in the layout units used throughout this method, and
        ' endLocation holds what ConvertCoordinates returns for it. Both are reassigned before
        ' every DrawString call.
        Dim startLocation As PointF = Nothing
        Dim endLocation As PointF = Nothing

        ' 4 STAMPA IL TEMPORANEO
        graphics = processor.CreateGraphics()
        Try
        Dim pagine As IList(Of PdfPage) = processor.Document.Pages
        ' Values are drawn on the last page of the loaded template (index Count - 1). A template
        ' with no pages would give index -1 and throw.
        page = pagine(pagine.Count - 1)

        Dim wM1 As String = ""
        Dim wM2 As String = ""

        startLocation = New System.Drawing.PointF(128, 27)
        ' Every position goes through ConvertCoordinates with the page and the values 96, 96
        ' before drawing. Moving a field therefore means editing only its startLocation.
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(CF, myFont, b, endLocation)

        ' MODULO is printed one character per box, filled from the right. For example, "12" puts
        ' "1" at x = 544 and "2" at x = 560, while "5" puts "5" at x = 560 and leaves 544 empty.
        ' An empty MODULO, or one longer than two characters, prints nothing here.
        If Len(MODULO) = 2 Then
            wM1 = Mid(MODULO, 1, 1)
            wM2 = Mid(MODULO, 2, 1)
            startLocation = New System.Drawing.PointF(544, 27)
            endLocation = ConvertCoordinates(startLocation, page, 96, 96)
            graphics.DrawString(wM1, myFont, b, endLocation)
            startLocation = New System.Drawing.PointF(560, 27)
            endLocation = ConvertCoordinates(startLocation, page, 96, 96)
            graphics.DrawString(wM2, myFont, b, endLocation)
        ElseIf Len(MODULO) = 1 Then
            wM1 = Mid(MODULO, 1, 1)
            startLocation = New System.Drawing.PointF(560, 27)
            endLocation = ConvertCoordinates(startLocation, page, 96, 96)
            graphics.DrawString(wM1, myFont, b, endLocation)
        End If


        ' A value of exactly "0" in these Dato fields is replaced by "" so its box stays empty.
        ' Other spellings such as "00" or "0,00" are not matched and are printed as they are.
        If Dato(702) = "0" Then
            Dato(702) = ""
        End If
        If Dato(703) = "0" Then
            Dato(703) = ""
        End If
        If Dato(708) = "0" Then
            Dato(708) = ""
        End If
        If Dato(709) = "0" Then
            Dato(709) = ""
        End If
        If Dato(710) = "0" Then
            Dato(710) = ""
        End If
        If Dato(741) = "0" Then
            Dato(741) = ""
        End If
        If Dato(743) = "0" Then
            Dato(743) = ""
        End If
        If Dato(745) = "0" Then
            Dato(745) = ""
        End If


        ' Both fields are replaced by what DaBooleanAX returns for them. Further down, Dato(706)
        ' is drawn at x = 362 and Dato(713) at x = 360.
        Dato(713) = DaBooleanAX(Dato(713))
        Dato(706) = DaBooleanAX(Dato(706))

        ' FormattaADestra is called with 11 and 2 for the amounts on rows y = 220, 292 and 353. It
        ' is called with 18 and 2 for the VF rows from y = 388 to 496, and with 8 and 2 (in the
        ' loop below) for the row at y = 557. A field moved between rows keeps the pair it is
        ' given here.
        Dato(704) = FormattaADestra(Dato(704), 11, 2)
        Dato(711) = FormattaADestra(Dato(711), 11, 2)
        Dato(742) = FormattaADestra(Dato(742), 11, 2)
        Dato(744) = FormattaADestra(Dato(744), 11, 2)
        Dato(746) = FormattaADestra(Dato(746), 11, 2)
        Dato(761) = FormattaADestra(Dato(761), 18, 2)
        Dato(762) = FormattaADestra(Dato(762), 18, 2)
        Dato(763) = FormattaADestra(Dato(763), 18, 2)
        Dato(764) = FormattaADestra(Dato(764), 18, 2)
        Dato(765) = FormattaADestra(Dato(765), 18, 2)
        Dato(766) = FormattaADestra(Dato(766), 18, 2)
        Dato(771) = FormattaADestra(Dato(771), 18, 2)
        Dato(772) = FormattaADestra(Dato(772), 18, 2)
        Dato(773) = FormattaADestra(Dato(773), 18, 2)
        Dato(774) = FormattaADestra(Dato(774), 18, 2)
        Dato(775) = FormattaADestra(Dato(775), 18, 2)

        ' wcx holds the y position of the row being drawn. Each block below sets it once and
        ' reuses it for every field on that row.
        Dim wcx As Integer

        ' The six fields of the final row at y = 557 share the arguments 8 and 2, so one loop
        ' replaces six separate calls.
        For i_sub As Integer = 781 To 786
            Dato(i_sub) = FormattaADestra(Dato(i_sub), 8, 2)
        Next


        ' DatoG values are normalised according to the column they are drawn in later. The first
        ' Case lists the fields in columns x = 432, 473 and 545, and the second those in columns
        ' 139, 176, 213 and 509. Fields in column 242 (2, 6, 14, 22, and so on up to 62) match
        ' neither Case and are printed unchanged. Index 67 also matches no Case, so the loop never
        ' reads DatoG(67).
        For i_sub As Integer = 1 To 67
            Select Case i_sub
                Case 3, 7, 8, 10, 15, 16, 18, 23, 24, 26, 31, 32, 34, 39, 40, 42, 47, 48, 50, 55, 56, 58, 63, 64, 66
                    ' Only the exact string "0" is blanked, the same rule as for the Dato fields
                    ' above.
                    If DatoG(i_sub) = "0" Then
                        DatoG(i_sub) = ""
                    End If

                Case 1, 4, 5, 9, 11, 12, 13, 17, 19, 20, 21, 25, 27, 28, 29, 33, 35, 36, 37, 41, 43, 44, 45, 49, 51, 52, 53, 57, 59, 60, 61, 65
                    ' Visual Basic converts the string "0" to the number 0 for this comparison
                    ' with Len. The test is therefore true for any non-empty value, and empty
                    ' values never reach CBool.
                    If Len(DatoG(i_sub)) > "0" Then
                        ' A value that is already "X" is kept as it is, so running this conversion
                        ' twice on the same array gives the same result.
                        If DatoG(i_sub) = "X" Then
                        Else
                            ' CBool accepts "True"/"False" and numeric strings, so "1" or "-1"
                            ' become "X" and "0" or "False" become "". Other text, such as "S",
                            ' makes CBool throw InvalidCastException. The method then leaves
                            ' through the Finally block, and SalvaFile is never reached.
                            If CBool(DatoG(i_sub)) = True Then
                                DatoG(i_sub) = "X"
                            Else
                                DatoG(i_sub) = ""
                            End If
                        End If
                    End If

            End Select
        Next


        'DATO GENERALI

        wcx = 76
        ' The general-data grid starts at y = 76 and steps down 12 units per row, through 88 and
        ' 100, to 172. This first row holds only DatoG(1) to DatoG(3), at x = 139, 242 and 432.
        startLocation = New System.Drawing.PointF(139, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(1), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(242, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(2), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(432, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(3), myFont, b, endLocation)

        ' The row at y = 88 has seven fields, DatoG(4) to DatoG(10), and skips column 176. From y
        ' = 100 on, each row fills all eight columns, so row n (n = 0 at y = 100) holds DatoG(11 +
        ' 8n) to DatoG(18 + 8n). For example, y = 136 gives n = 3 and DatoG(35) to DatoG(42).
        wcx = 88
        startLocation = New System.Drawing.PointF(139, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(4), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(213, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(5), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(242, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(6), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(432, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(7), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(473, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(8), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(509, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(9), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(545, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(10), myFont, b, endLocation)

        ' The first full eight-column row, n = 0, runs from DatoG(11) at x = 139 to DatoG(18) at x
        ' = 545.
        wcx = 100
        startLocation = New System.Drawing.PointF(139, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(11), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(176, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(12), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(213, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(13), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(242, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(14), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(432, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(15), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(473, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(16), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(509, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(17), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(545, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(18), myFont, b, endLocation)


        ' n = 1: DatoG(19) to DatoG(26), with the flag columns at x = 139, 176, 213 and 509 and
        ' the blanked-zero columns at 432, 473 and 545.
        wcx = 112
        startLocation = New System.Drawing.PointF(139, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(19), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(176, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(20), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(213, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(21), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(242, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(22), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(432, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(23), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(473, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(24), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(509, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(25), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(545, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(26), myFont, b, endLocation)

        wcx = 124
        startLocation = New System.Drawing.PointF(139, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(27), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(176, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(28), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(213, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(29), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(242, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(30), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(432, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(31), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(473, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(32), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(509, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(33), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(545, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(34), myFont, b, endLocation)

        wcx = 136
        startLocation = New System.Drawing.PointF(139, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(35), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(176, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(36), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(213, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(37), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(242, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(38), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(432, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(39), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(473, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(40), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(509, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(41), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(545, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(42), myFont, b, endLocation)

        ' n = 4: DatoG(43) to DatoG(50).
        wcx = 148
        startLocation = New System.Drawing.PointF(139, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(43), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(176, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(44), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(213, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(45), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(242, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(46), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(432, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(47), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(473, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(48), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(509, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(49), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(545, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(50), myFont, b, endLocation)


        wcx = 160
        startLocation = New System.Drawing.PointF(139, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(51), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(176, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(52), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(213, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(53), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(242, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(54), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(432, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(55), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(473, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(56), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(509, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(57), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(545, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(58), myFont, b, endLocation)


        ' n = 6 is the last grid row. It ends with DatoG(66), the highest DatoG index drawn.
        wcx = 172
        startLocation = New System.Drawing.PointF(139, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(59), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(176, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(60), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(213, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(61), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(242, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(62), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(432, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(63), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(473, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(64), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(509, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(65), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(545, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(DatoG(66), myFont, b, endLocation)

        '****************************************QUADRO 20 BASE
        wcx = 220
        ' Dato(701) to Dato(704) fill the row at y = 220. Dato(701) is drawn as passed in,
        ' Dato(702) and Dato(703) may already be "" from the zero blanking, and Dato(704) holds
        ' the FormattaADestra result.
        startLocation = New System.Drawing.PointF(126, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(701), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(219, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(702), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(291, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(703), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(349, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(704), myFont, b, endLocation)

        ' The rows at y = 244 and y = 267 hold Dato(705) with the converted Dato(706), and then
        ' Dato(707) alone. Dato(705) and Dato(707) get no normalisation above and are drawn
        ' exactly as passed in.
        wcx = 244
        startLocation = New System.Drawing.PointF(126, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(705), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(362, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(706), myFont, b, endLocation)

        wcx = 267
        startLocation = New System.Drawing.PointF(125, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(707), myFont, b, endLocation)

        ' The row at y = 292 follows the layout of the row at y = 220 with Dato(708) to Dato(711).
        ' It starts at x = 125 rather than 126 and places its amount at x = 348 rather than 349.
        wcx = 292
        startLocation = New System.Drawing.PointF(125, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(708), myFont, b, endLocation)
        'BOX 20 CAMPO 1
        startLocation = New System.Drawing.PointF(219, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(709), myFont, b, endLocation)
        startLocation = New System.Drawing.PointF(291, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(710), myFont, b, endLocation)
        startLocation = New System.Drawing.PointF(348, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(711), myFont, b, endLocation)

        wcx = 315
        startLocation = New System.Drawing.PointF(125, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        ' Dato(712) is drawn unchanged, while Dato(713) on the same row holds the value returned
        ' by DaBooleanAX.
        graphics.DrawString(Dato(712), myFont, b, endLocation)

        'SEGNO NEGATIVO [1 = SI]
        startLocation = New System.Drawing.PointF(360, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(713), myFont, b, endLocation)
        '****************************************QUADRO 20 DETERMINAZIONE CREDITI
        wcx = 353
        startLocation = New System.Drawing.PointF(125, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(741), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(161, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(742), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(255, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(743), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(291, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(744), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(384, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(745), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(420, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(746), myFont, b, endLocation)

        '****************************************QUADRO VF
        ''VF - REDDITO COMPLESSIVAMENTE DETERMINATO
        wcx = 388
        ' The VF rows share four columns at x = 130, 240, 352 and 462. Only this row at y = 388
        ' uses all four. The rows at y = 425, 461 and 496 use the first two, three and two
        ' columns, and every value on them was passed through FormattaADestra with 18 and 2.
        startLocation = New System.Drawing.PointF(130, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(761), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(240, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(762), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(352, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(763), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(462, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(764), myFont, b, endLocation)
        ''VF - REDDITI E RITENUTE ESTERE
        wcx = 425
        ' Dato(765) and Dato(766) take only the first two VF columns.
        startLocation = New System.Drawing.PointF(130, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(765), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(240, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(766), myFont, b, endLocation)

        ''VF - QUOTE ESENTI TASSATE SEPARATAMENTE E INVESTIMENTI ELIMINATI
        wcx = 461
        ' Dato(771) to Dato(773) fill the first three VF columns.
        startLocation = New System.Drawing.PointF(130, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(771), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(240, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(772), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(352, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(773), myFont, b, endLocation)
        ''VF - INVESTIMENTI OLD E NEW C D
        wcx = 496
        ' Dato(774) and Dato(775) take the first two VF columns again, 35 units below the previous
        ' row.
        startLocation = New System.Drawing.PointF(130, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(774), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(240, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(775), myFont, b, endLocation)

        ''VF - CREDITO DI IMPOSTA PER INVEST. BENI STRUMENTALI NUOVI  E CREDITO DI IMPOSTA ECCEN
        wcx = 557
        ' The last row, y = 557, holds Dato(781) to Dato(786), formatted in the loop above with 8
        ' and 2. They are drawn at x = 130, 196, 261, 348, 412 and 477, spaced more closely than
        ' the VF columns above.
        startLocation = New System.Drawing.PointF(130, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(781), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(196, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(782), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(261, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(783), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(348, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(784), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(412, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(785), myFont, b, endLocation)

        startLocation = New System.Drawing.PointF(477, wcx)
        endLocation = ConvertCoordinates(startLocation, page, 96, 96)
        graphics.DrawString(Dato(786), myFont, b, endLocation)

        '****************************************
        graphics.AddToPageForeground(page)

        ' AddToPageForeground, just above, puts everything drawn on the graphics object onto the
        ' page, and SalvaFile receives the processor only after that. Text drawn after that call
        ' would need another AddToPageForeground call to reach the page.
        SalvaFile(processor)

        Finally
            ' The Finally block runs whether drawing succeeds or throws, for instance from CBool
            ' or an out-of-range index. It releases the graphics object and the font created in
            ' this method.
            graphics.Dispose()
            myFont.Dispose()
        End Try

    End Sub


End Class

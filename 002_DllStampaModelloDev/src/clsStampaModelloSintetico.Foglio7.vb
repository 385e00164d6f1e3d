Imports ADODB
Imports DevExpress.Pdf
Imports DevExpress.Utils.Svg.CommonSvgImages
Imports DevExpress.XtraRichEdit.Model
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class clsStampaModelloSintetico

    ''' <summary>
    ''' Fills the last page of the 7.pdf template with CF, a one- or two-character MODULO and the
    ''' annotation text, then passes the processor to SalvaFile and releases it. CreaFoglio6 edits
    ''' entries of a Dato array that its caller keeps, but every argument here is a String passed
    ''' ByVal, so the newline replacement below changes only the local copy of datoANNOTAZIONI.
    ''' There are no Using blocks: resources are released by hand on both the normal path and the
    ''' error path.
    ''' </summary>
    Public Sub CreaFoglio7(datoANNOTAZIONI As String, PROGRESSIVO As String, MODULO As String, CF As String)
        ' Any runtime error jumps to Err_. If the shared handler answers anything but "N", Resume
        ' Next carries on with the statement after the failing one. One failed draw then does not
        ' stop the remaining rows or the save.
        On Error GoTo Err_

        ' Modulo1 gets the first character when MODULO has two characters, and the only character
        ' when it has one. Starting from "" keeps it defined for any other length, where it is
        ' never drawn.
        Dim Modulo1 As String = ""
        ' Modulo2 is filled only for a two-character MODULO. For example, "07" sets Modulo1 to "0"
        ' and Modulo2 to "7".
        Dim Modulo2 As String = ""

        'CREO IL FOGLIO 7
        Dim docProcessor7 As DevExpress.Pdf.PdfDocumentProcessor = New PdfDocumentProcessor
        ' The template is read from PathModelli\7.pdf, so PathModelli must be set before this
        ' call. The folder should not end with a separator, because one is added here.
        docProcessor7.LoadDocument(PathModelli & "\" & "7.pdf")
        ' gr7 is the single drawing surface for every field in this method. It is not in a Using
        ' block, so it is disposed explicitly after the save, or in the error path if it was
        ' created. If CreateGraphics itself fails and the handler lets execution resume, gr7 stays
        ' Nothing, and each later gr7 call raises again and goes back to the handler.
        Dim gr7 As PdfGraphics = docProcessor7.CreateGraphics()
        ' A template with no pages would make the index on the next line -1. That raises an error
        ' and sends control to Err_.
        Dim pages7 As System.Collections.Generic.IList(Of PdfPage) = docProcessor7.Document.Pages
        ' Every field goes onto the last page of the template. If the template gains pages, the
        ' coordinates below still target only that final page.
        Dim page7 = pages7(pages7.Count - 1)
        ' Brushes.Black is typed as Brush, so this assignment relies on an implicit narrowing
        ' conversion to SolidBrush. The brush is a shared system object, which is why neither exit
        ' path disposes it.
        Dim brush7 As System.Drawing.SolidBrush = (System.Drawing.Brushes.Black)
        ' Lucida Console is monospaced, which the fixed 89-character rows below depend on. A
        ' proportional font would make full rows end at different x positions.
        Dim font7 As New System.Drawing.Font("Lucida Console", 8, FontStyle.Regular)
        ' point7 always holds a position in the template's own units before conversion. Every
        ' field assigns it a fresh PointF, so no value carries over from the previous field.
        Dim point7 As New PointF
        ' ptStart7 holds the converted position that DrawString actually receives. It is
        ' overwritten for each field, so the conversion must be redone every time point7 changes.
        Dim ptStart7 As New PointF

        '--------------------------------------------scrivo solo i campi num e prog
        'CODICE FISCALE
        point7 = New PointF(128.0, 27.0)
        ' Every position in this method goes through ConvertCoordinates with the same page and 96,
        ' 96 arguments. All x/y values therefore share one scale, and moving a field only means
        ' changing its PointF.
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        ' CF is drawn as given, starting at x = 128, y = 27. Its length is not checked or trimmed
        ' here.
        gr7.DrawString(CF, font7, brush7, ptStart7)
        'MODULO
        If Len(MODULO) = 2 Then
            ' A two-character MODULO is split into one character per box, at x = 544 and x = 560.
            ' For example, "12" puts "1" at 544 and "2" at 560.
            Modulo1 = Mid(MODULO, 1, 1)
            ' Mid counts from 1, so start 2 with length 1 is the second character.
            Modulo2 = Mid(MODULO, 2, 1)
            'MODULO 1
            point7 = New PointF(544.0, 27.0)
            ' The two boxes share y = 27 and differ only in x, 544 against 560, a step of 16.
            ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
            ' Only the first character is drawn at 544, so a single string never spreads across
            ' both boxes.
            gr7.DrawString(Modulo1, font7, brush7, ptStart7)
            'MODULO 2
            point7 = New PointF(560.0, 27.0)
            ' This is converted the same way as the first box; only the x of 560 changes.
            ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
            gr7.DrawString(Modulo2, font7, brush7, ptStart7)
        Else
            ' A single character goes in the right-hand box at x = 560, the same place as the
            ' second of two characters. So "3" lines up like the "3" of "03". Any other length,
            ' including an empty value, leaves both boxes blank.
            If Len(MODULO) = 1 Then
                ' For a one-character value, Modulo1 is the whole of MODULO and Modulo2 stays "".
                Modulo1 = Mid(MODULO, 1, 1)
                'MODULO 1
                point7 = New PointF(560.0, 27.0)
                ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
                ' Modulo2 is never set on this path, so the left box at 544 stays blank.
                gr7.DrawString(Modulo1, font7, brush7, ptStart7)
            End If
        End If


        '-----------------ANNOTAZIONI
        Dim chars As Integer = 1
        ' Each printed row holds a fixed 89 characters. This relies on the monospaced font, so
        ' every full row ends at the same x.
        Dim chars_current As Integer = 89
        ' The first row sits at y = 66 and each following row is 10 units lower.
        Dim line As Integer = 66
        ' Each Environment.NewLine sequence becomes a single space before slicing. A break
        ' therefore costs one of the 89 slots in a row, and no fixed row is handed a line break
        ' inside its text.
        datoANNOTAZIONI = Replace(datoANNOTAZIONI, Environment.NewLine, " ")
        ' The rows are unrolled. Each five-line block draws Mid(text, chars, 89), then moves chars
        ' on by 89 and line on by 10. Row n covers characters (n-1)*89+1 to n*89 at y = 66 +
        ' (n-1)*10, so row 2 is characters 90-178 at y = 76. To change the row count, add or
        ' remove whole blocks.
        point7 = New PointF(130.0, line)
        ' Row 1 takes characters 1 to 89 at y = 66. For example, "A" & Environment.NewLine & "B"
        ' has already become "A B", so it fills only the first three slots of this row.
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        ' Mid returns an empty string once chars is past the end of the text. Short annotations
        ' therefore leave the remaining rows blank without raising an error.
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        ' chars goes from 1 to 90, the start of row 2. It begins at 1 and only grows, so Mid never
        ' gets a start below 1, which it would reject with an error.
        chars = chars + chars_current
        ' line goes from 66 to 76. The step does not depend on the text, so an empty row still
        ' takes its 10 units and later rows keep their places.
        line = line + 10
        point7 = New PointF(130.0, line)
        ' Every row converts a point with x fixed at 130, so all rows share one left edge and only
        ' y changes.
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        ' Mid returns at most chars_current characters, so a row shorter than 89 is drawn as it
        ' is, with no padding added.
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        ' chars goes from 90 to 179. Each row starts exactly 89 past the previous one, so rows
        ' neither overlap nor skip characters.
        chars = chars + chars_current
        line = line + 10
        ' Row 3: characters 179 to 267 at y = 86.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        ' Row 5: characters 357 to 445 at y = 106.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        ' Row 10: characters 802 to 890 at y = 156.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        ' Row 12: characters 980 to 1068 at y = 176. A 1,000-character annotation ends in this
        ' row, at character 1000, and rows 13 onward draw empty strings.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        ' Row 20: characters 1692 to 1780 at y = 256.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        ' Row 25: characters 2137 to 2225 at y = 306.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        ' Row 30: characters 2582 to 2670 at y = 356.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        ' Row 40: characters 3472 to 3560 at y = 456.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        ' Row 45: characters 3917 to 4005 at y = 506.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        ' Row 50: characters 4362 to 4450 at y = 556.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        ' Row 60: characters 5252 to 5340 at y = 656.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        ' Row 65: characters 5697 to 5785 at y = 706.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        ' Row 70: characters 6142 to 6230 at y = 756.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        ' Row 75: characters 6587 to 6675 at y = 806.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        ' Row 80: characters 7032 to 7120 at y = 856.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10
        ' Row 84: characters 7388 to 7476 at y = 896.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        ' After row 84, chars is 7477, and after the next line line is 906, which are the start
        ' and y of the final row.
        chars = chars + chars_current
        line = line + 10
        ' This is the last of the 85 rows: characters 7477-7565 at y = 906. Text past character
        ' 7565 is never drawn.
        point7 = New PointF(130.0, line)
        ptStart7 = BasCostanti.ConvertCoordinates(point7, page7, 96F, 96F)
        gr7.DrawString(Mid(datoANNOTAZIONI, chars, chars_current), font7, brush7, ptStart7)
        chars = chars + chars_current
        line = line + 10

        ' Text drawn through gr7 is placed on the page only here. This call must therefore follow
        ' every DrawString and come before SalvaFile, or the saved file will lack the text.
        gr7.AddToPageForeground(page7)
        ' SalvaFile receives the processor while it is still open and already carries the
        ' foreground text, so it must run before the Dispose calls that follow.
        SalvaFile(docProcessor7)
        ' gr7 is released before the processor that created it.
        gr7.Dispose()
        ' font7 was created with New in this method, unlike the shared brush, so it is released
        ' here.
        font7.Dispose()
        ' The processor is released last, after both the save and the graphics object it produced.
        docProcessor7.Dispose()
        ' Keeps the normal path from running into the error handler below.
        Exit Sub

Err_:
        ' The location label passed here is what the shared handler receives for errors raised in
        ' this method.
        If basGestioneErrore.GestioneERRORE(Err.Number, Err.Description, "DLLStampaModello - CreaFoglio5 Sintetico", False) <> "N" Then Resume Next
        ' This is reached only when the handler answers "N". The method then ends here, so nothing
        ' after the failing statement is drawn or saved.
        Cursor.Current = Cursors.Default
        ' A variable whose Dim line never ran is still Nothing, so each release is guarded. For
        ' example, a failing LoadDocument leaves gr7 and font7 as Nothing while docProcessor7 is
        ' already set.
        If gr7 IsNot Nothing Then gr7.Dispose()
        If font7 IsNot Nothing Then font7.Dispose()
        If docProcessor7 IsNot Nothing Then docProcessor7.Dispose()
    End Sub
End Class

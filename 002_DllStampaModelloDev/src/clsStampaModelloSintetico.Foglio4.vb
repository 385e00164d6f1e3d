' Fills in the continuation sheet of a form by loading the PDF template "4.pdf" from the folder in
' PathModelli and writing values onto its last page, then passing the processor to SalvaFile.
' CreaFoglio4 takes the header values (tax code and module number), a wide array Dato indexed by
' fixed positions (571–786), and a second array DatoG (1–67) for the continuation rows. Before
' drawing, it rewrites some entries of both arrays in place: a "0" becomes blank, and checkbox
' cells become "X" or blank. Every field is placed the same way: a PointF is built,
' ConvertCoordinates turns it into a drawing point, and DrawString writes the text. Drawing only
' reaches the page when AddToPageForeground runs at the end, and that must happen before
' SalvaFile.
Imports ADODB
Imports DevExpress
Imports DevExpress.Pdf


Partial Public Class clsStampaModelloSintetico


    
#Region "Creazione Foglio 4 (Mod.2-Continuazione)"

    ''' <summary>
    ''' Draws the whole sheet in one pass and saves it. PROGRESSIVO is received but not read here.
    ''' Dato and DatoG are arrays, so ByVal passes the array reference: the blanking and "X"
    ''' rewriting below change the caller's arrays as well. Dato must have indices up to at least
    ''' 786 and DatoG up to at least 67, otherwise an IndexOutOfRangeException is raised partway
    ''' through the drawing.
    ''' </summary>
    Public Sub CreaFoglio4(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String, ByVal DatoG() As String)
        ' The two digits of MODULO, filled only when MODULO has length 1 or 2.
        Dim Modulo1 As String = ""
        Dim Modulo2 As String = ""
        ' Index of the loop that rewrites DatoG(1) to DatoG(67) before anything from DatoG is
        ' drawn.
        Dim I As Integer
        '------------------------------------------ 
        Using pdfProcessor As PdfDocumentProcessor = New PdfDocumentProcessor()
        ' Every call starts again from the clean template, so text from an earlier run is never
        ' carried over into this sheet.
        pdfProcessor.LoadDocument(PathModelli & "\4.pdf")
        ' The graphics object collects all DrawString calls. Nothing appears in the document until
        ' AddToPageForeground is called near the end.
        Using pdfGraphics As DevExpress.Pdf.PdfGraphics = pdfProcessor.CreateGraphics()
        ' Takes the last page of the template: Pages.Count - 1 is the zero-based index of the
        ' final page. A template with no pages would make this index -1 and throw.
        Dim pdfPage As DevExpress.Pdf.PdfPage = pdfProcessor.Document.Pages(pdfProcessor.Document.Pages.Count - 1)
        ' Brushes.Black is a shared system brush, so it is not created or disposed here.
        Dim solidBrush As System.Drawing.SolidBrush = System.Drawing.Brushes.Black
        ' Despite the variable name, the font is Lucida Console at 8 points, regular. It is
        ' monospaced, so the width of each printed string depends only on its character count, and
        ' every field on the sheet uses this single font.
        Using fontTimesRoman10LightItalic As New System.Drawing.Font("Lucida Console", 8, System.Drawing.FontStyle.Regular)
        '------------------------------------------
        Dim pointCP As System.Drawing.PointF = New System.Drawing.PointF
        ' Holds the converted point passed to DrawString. Despite its name it is a point, not a
        ' rectangle, so text is drawn starting at that point and is not clipped to a box.
        Dim rectCP As System.Drawing.PointF = New System.Drawing.PointF
        '------------------------------------------
        '------------------ Stampa C.Fisc.--------------- 
        pointCP = New System.Drawing.PointF(128, 27)
        ' Every placement in this method follows the same pattern: a PointF in the layout's own
        ' coordinates is passed to ConvertCoordinates together with the page and the fixed
        ' arguments 96 and 96. All the hard-coded X/Y positions below are expressed in that same
        ' input space.
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' The tax code is printed as received, with no formatting or length check.
        pdfGraphics.DrawString(CF, fontTimesRoman10LightItalic, solidBrush, rectCP)
        '---------Contenuto del MODULO
        If Len(MODULO) = 2 Then
            ' A two-character module number is split into its characters, and each goes into its
            ' own cell. For example, "12" puts "1" at X 544 and "2" at X 560.
            Modulo1 = Mid(MODULO, 1, 1)
            Modulo2 = Mid(MODULO, 2, 1)
            ' The first digit sits 16 units to the left of the second (544 versus 560) on the same
            ' header line Y 27.
            pointCP = New System.Drawing.PointF(544, 27)
            rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
            pdfGraphics.DrawString(Modulo1, fontTimesRoman10LightItalic, solidBrush, rectCP)
            pointCP = New System.Drawing.PointF(560, 27)
            rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
            pdfGraphics.DrawString(Modulo2, fontTimesRoman10LightItalic, solidBrush, rectCP)
        ElseIf Len(MODULO) = 1 Then
            ' A one-character module number goes only into the right-hand cell at X 560, so "3"
            ' lines up like the units digit of "12". Any other length, including empty, prints
            ' nothing in the module cells.
            Modulo1 = Mid(MODULO, 1, 1)
            pointCP = New System.Drawing.PointF(560, 27)
            rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
            pdfGraphics.DrawString(Modulo1, fontTimesRoman10LightItalic, solidBrush, rectCP)
        End If

       

        '---------------------------------------------------------------------------------------------------
        '---                               CONTROLLI SE NON TROVATO METTE SPAZIO VUOTO 
        '---------------------------------------------------------------------------------------------------
        If DatoG(67) = "0" Then
            ' A "0" in DatoG(67) is replaced by blank here. The loop below does not touch index
            ' 67, because it is in neither Case list.
            DatoG(67) = ""
        End If

        ' Dato(701) to Dato(703) are later printed raw, without FormattaADestra, so a zero would
        ' appear literally as "0". Blanking them here leaves the cells empty instead.
        If Dato(701) = "0" Then
            Dato(701) = ""
        End If

        If Dato(702) = "0" Then
            Dato(702) = ""
        End If

        If Dato(703) = "0" Then
            Dato(703) = ""
        End If


        ' Normalizes the continuation-row values in place before they are drawn. Indices not
        ' listed in either Case (for example 2, 6, 14, 22, 30 … 62, and 67) are left exactly as
        ' received.
        For I = 1 To 67
            Select Case I  ' Valori Date
                'Assegna Stringa vuota se la data risulta zero
                Case 3, 7, 8, 10, 15, 16, 18, 23, 24, 26, 31, 32, 34, 39, 40, 42, 47, 48, 50, 55, 56, 58, 63, 64, 66
                    ' For the listed indices, a value of exactly "0" becomes an empty string. Any
                    ' other value, including "00" or " 0", is printed unchanged.
                    If DatoG(I) = "0" Then DatoG(I) = ""

                ' These indices are checkbox cells. An empty value stays empty, "X" is kept, and
                ' anything else is converted to Boolean, giving "X" for true and blank for false.
                Case 1, 4, 5, 9, 11, 12, 13, 17, 19, 20, 21, 25, 27, 28, 29, 33, 35, 36, 37, 41, 43, 44, 45, 49, 51, 52, 53, 57, 59, 60, 61, 65 ' campi X  e controllo coordinate                             
                    ' The integer length is compared with the string "0", which VB converts to a
                    ' number, so this is effectively a length greater than zero. Empty strings
                    ' skip the block and print nothing.
                    If Len(DatoG(I)) > "0" Then
                        If DatoG(I) = "X" Then
                        Else
                            ' Comparing the string with True makes VB convert it to Boolean.
                            ' "True" or a non-zero number such as "1" or "-1" gives "X", while
                            ' "False" or "0" gives blank. Text that is neither Boolean nor
                            ' numeric, such as "Y", raises an InvalidCastException and stops the
                            ' sheet before it is saved.
                            If DatoG(I) = True Then
                                DatoG(I) = "X"
                            Else
                                ' Stores blank so the checkbox cell prints empty, and the caller's
                                ' array now holds "" at this index.
                                DatoG(I) = ""
                            End If
                        End If
                    End If
            End Select
        Next


        '---------------------------------------------------------------------------------------------------
        Dim Y As Short = 77
        '---------Stampa Riga 1      
        pointCP = New System.Drawing.PointF(130, Y)
        ' First row of the upper block at Y 77. The six columns use X 130/177/257/333/412/491, and
        ' section 13 repeats this column pattern further down.
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' Dato(571) is printed as received, while the other five cells on this row pass through
        ' FormattaADestra with arguments 10 and 2.
        pdfGraphics.DrawString(Dato(571), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(177, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' FormattaADestra's result is printed starting at the converted point. Because the font is
        ' monospaced, strings of equal length from it take the same width on the page.
        pdfGraphics.DrawString(FormattaADestra(Dato(572), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(257, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(573), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(333, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(574), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(412, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(575), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(491, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(576), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)

        '---------Stampa Riga 2 
        Y = 112
        ' Second row at Y 112 (35 below row 1). It starts at X 125, and its second column at X 204
        ' differs from row 1's 177. The remaining four columns match row 1.
        pointCP = New System.Drawing.PointF(125, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(577), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(204, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(578), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(257, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(579), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(333, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(580), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(412, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(581), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(491, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(582), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)


           '--- Rigo 3
        Y = 149
        ' Third row at Y 149 holds a single formatted value, Dato(583).
        pointCP = New System.Drawing.PointF(130, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(583), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)

        '--------------SEZIONE 13
        '--- Rigo 1
        Y = 185
        '---------Stampa Testata        
        pointCP = New System.Drawing.PointF(130, Y)
        ' Section 13 begins at Y 185 and follows the same 571–583 layout shifted by 20 indices
        ' (591–603). As in row 1, the first cell Dato(591) is printed raw.
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(591), fontTimesRoman10LightItalic, solidBrush, rectCP)  'VA
        pointCP = New System.Drawing.PointF(177, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' Columns 177, 257, 333, 412 and 491 on this row all use FormattaADestra with 10 and 2,
        ' like the matching upper row.
        pdfGraphics.DrawString(FormattaADestra(Dato(592), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'VIGONT
        pointCP = New System.Drawing.PointF(257, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(593), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'VIGET1
        pointCP = New System.Drawing.PointF(333, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(594), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'VIGET2
        pointCP = New System.Drawing.PointF(412, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(595), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'AATT
        pointCP = New System.Drawing.PointF(491, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(596), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TAI
        '--- Rigo 2
        Y = 221
        pointCP = New System.Drawing.PointF(130, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' Second row of section 13 at Y 221, 36 below its first row. It starts at X 130, not at
        ' the 125 used by the matching upper row.
        pdfGraphics.DrawString(FormattaADestra(Dato(597), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'RIET1
        pointCP = New System.Drawing.PointF(204, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(598), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'RIET2
        pointCP = New System.Drawing.PointF(279, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' This column sits at X 279, while the corresponding column of the upper block's second
        ' row is at X 257.
        pdfGraphics.DrawString(FormattaADestra(Dato(599), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TRMI
        pointCP = New System.Drawing.PointF(333, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(600), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TALMI
        pointCP = New System.Drawing.PointF(412, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(601), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'SANZ     
        pointCP = New System.Drawing.PointF(491, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(602), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'AATT  

        '--- Rigo 3
        Y = 256
        pointCP = New System.Drawing.PointF(130, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' Single total cell of section 13 at Y 256, formatted like Dato(583).
        pdfGraphics.DrawString(FormattaADestra(Dato(603), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)

        '--------------SEZIONE 15
        '--- Rigo 1
        Y = 305
        '---------Stampa Testata        
        pointCP = New System.Drawing.PointF(130, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' Section 15 uses Dato(611) and 612 and then jumps to Dato(631) and 632, so indices
        ' 613–630 are not read on this sheet.
        pdfGraphics.DrawString(FormattaADestra(Dato(611), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'OTRLEG1
        pointCP = New System.Drawing.PointF(225, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(612), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'OTRLEG2

        pointCP = New System.Drawing.PointF(341, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' Columns on this row are spaced irregularly (130, 225, 341, 463), following the template
        ' rather than a fixed step.
        pdfGraphics.DrawString(FormattaADestra(Dato(631), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG1

        pointCP = New System.Drawing.PointF(463, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(632), 10, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG2  

        '--- Rigo 1A
        Y = 341
        pointCP = New System.Drawing.PointF(130, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' From here, section 15's second row uses 8 instead of 10 as FormattaADestra's second
        ' argument, for five cells at X 130/203/274/347/417 on Y 341.
        pdfGraphics.DrawString(FormattaADestra(Dato(651), 8, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'INTLEG 
        pointCP = New System.Drawing.PointF(203, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(652), 8, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'INTLEG

        pointCP = New System.Drawing.PointF(274, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(653), 8, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG

        pointCP = New System.Drawing.PointF(347, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(654), 8, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG5
        pointCP = New System.Drawing.PointF(417, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(655), 8, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG2

        Y = 389
        ' A further row at Y 389 with two values, Dato(656) and Dato(657), also using 8 and 2.
        pointCP = New System.Drawing.PointF(130, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(656), 8, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG3
        pointCP = New System.Drawing.PointF(238, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(657), 8, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG4  

        '-------------CONTINUAZIONE RIGHE    
        '--- Rigo 4
        Y = 435
        ' The continuation rows 4 to 12 are evenly spaced 12 units apart, from Y 435 to 531 (435 +
        ' 8 × 12 = 531). They use up to eight columns at X 139, 176, 213, 242, 432, 473, 509 and
        ' 545.
        pointCP = New System.Drawing.PointF(139, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' DatoG values are drawn only after the normalization loop, so checkbox cells here already
        ' hold "X" or blank. Row 4 holds only DatoG(1) to DatoG(3): a checkbox at X 139, raw text
        ' at 242, and a zero-blanked value at 432.
        pdfGraphics.DrawString(DatoG(1), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(242, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' DatoG(2) is in neither Case list, so it is printed exactly as passed in.
        pdfGraphics.DrawString(DatoG(2), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(432, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(3), fontTimesRoman10LightItalic, solidBrush, rectCP)
        '--- Rigo 5
        Y = 447
        pointCP = New System.Drawing.PointF(139, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' Row 5 has seven cells, with no value at X 176. DatoG(4) to DatoG(10) fill X 139, 213,
        ' 242, 432, 473, 509 and 545.
        pdfGraphics.DrawString(DatoG(4), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(213, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(5), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(242, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(6), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(432, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(7), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(473, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(8), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(509, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(9), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(545, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(10), fontTimesRoman10LightItalic, solidBrush, rectCP)
        '--- Rigo 6
        Y = 459
        pointCP = New System.Drawing.PointF(139, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' From row 6 on, each row has eight cells in a fixed order. For row 6: 11, 12 and 13 at X
        ' 139/176/213 are checkboxes, 14 at 242 is raw, 15 and 16 at 432/473 are zero-blanked, 17
        ' at 509 is a checkbox, and 18 at 545 is zero-blanked.
        pdfGraphics.DrawString(DatoG(11), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(176, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(12), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(213, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(13), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(242, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' DatoG(14), like 22, 30, 38, 46, 54 and 62 in the rows below, is the one cell per row
        ' that the loop leaves untouched.
        pdfGraphics.DrawString(DatoG(14), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(432, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(15), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(473, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(16), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(509, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(17), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(545, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(18), fontTimesRoman10LightItalic, solidBrush, rectCP)
        '--- Rigo 7
        Y = 471
        pointCP = New System.Drawing.PointF(139, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(19), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(176, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(20), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(213, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(21), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(242, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(22), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(432, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(23), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(473, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(24), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(509, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(25), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(545, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(26), fontTimesRoman10LightItalic, solidBrush, rectCP)
        '--- Rigo 8
        Y = 483
        ' Row 8 at Y 483 follows exactly the row 6 pattern with indices shifted by 16 (27 to 34).
        pointCP = New System.Drawing.PointF(139, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(27), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(176, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(28), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(213, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(29), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(242, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(30), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(432, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(31), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(473, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(32), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(509, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(33), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(545, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(34), fontTimesRoman10LightItalic, solidBrush, rectCP)
        '--- Rigo 9
        Y = 495
        pointCP = New System.Drawing.PointF(139, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(35), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(176, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(36), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(213, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(37), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(242, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(38), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(432, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(39), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(473, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(40), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(509, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(41), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(545, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(42), fontTimesRoman10LightItalic, solidBrush, rectCP)
        '--- Rigo 10
        Y = 507
        ' Row 10 at Y 507 holds DatoG(43) to DatoG(50). Each row's first index is 8 more than the
        ' previous one.
        pointCP = New System.Drawing.PointF(139, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(43), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(176, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(44), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(213, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(45), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(242, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(46), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(432, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(47), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(473, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(48), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(509, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(49), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(545, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(50), fontTimesRoman10LightItalic, solidBrush, rectCP)
        '--- Rigo 11
        Y = 519
        pointCP = New System.Drawing.PointF(139, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(51), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(176, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(52), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(213, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(53), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(242, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(54), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(432, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(55), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(473, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(56), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(509, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(57), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(545, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(58), fontTimesRoman10LightItalic, solidBrush, rectCP)
        '--- Rigo 12
        Y = 531
        ' Last continuation row at Y 531, holding DatoG(59) to DatoG(66). DatoG(67) is not drawn
        ' anywhere on this sheet.
        pointCP = New System.Drawing.PointF(139, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(59), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(176, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(60), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(213, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(61), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(242, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(62), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(432, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(63), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(473, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(64), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(509, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(65), fontTimesRoman10LightItalic, solidBrush, rectCP)
        pointCP = New System.Drawing.PointF(545, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(DatoG(66), fontTimesRoman10LightItalic, solidBrush, rectCP)


        '--------------SEZIONE 16
        '--- Rigo 1
        Y = 581
        ' Section 16 starts at Y 581. Dato(701) to 703 are printed raw, so the earlier "0" to
        ' blank rewrite is all that keeps a zero off the page.
        pointCP = New System.Drawing.PointF(135, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(701), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG1
        pointCP = New System.Drawing.PointF(228, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(702), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG2 
        pointCP = New System.Drawing.PointF(300, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(Dato(703), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG3 
        pointCP = New System.Drawing.PointF(358, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' Dato(704) is the only value in this section passed through FormattaADestra, with
        ' arguments 11 and 2.
        pdfGraphics.DrawString(FormattaADestra(Dato(704), 11, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG4 

        Y = 605
        pointCP = New System.Drawing.PointF(135, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' Dato(705) is printed raw at Y 605, and it was not checked for "0" above.
        pdfGraphics.DrawString(Dato(705), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG1
        If Prova Then
            ' When the class member Prova is set, Dato(706) is forced to True before printing. VB
            ' stores this in the String array as "True", which overwrites the caller's value.
            Dato(706) = True
        End If
        pointCP = New System.Drawing.PointF(358, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' The cell at X 358 on Y 605 shows DaBooleanAX's result for Dato(706), instead of the raw
        ' text.
        pdfGraphics.DrawString(DaBooleanAX(Dato(706)), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG4 

        '--------------SEZIONE 15bis
        Y = 640
        pointCP = New System.Drawing.PointF(125, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' Section 15bis at Y 640 uses 16 and 2 as FormattaADestra's arguments. Its four columns
        ' are at X 125/240/362/464.
        pdfGraphics.DrawString(FormattaADestra(Dato(761), 16, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG1
        pointCP = New System.Drawing.PointF(240, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(762), 16, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG2
        pointCP = New System.Drawing.PointF(362, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(763), 16, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG3
        pointCP = New System.Drawing.PointF(464, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(764), 16, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG4   

        Y = 677
        ' Second row of 15bis at Y 677, with only the first two columns (Dato(765), 766).
        pointCP = New System.Drawing.PointF(125, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(765), 16, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG1
        pointCP = New System.Drawing.PointF(240, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(766), 16, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG2   


        '--------------SEZIONE 15ter
        Y = 713
        pointCP = New System.Drawing.PointF(125, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' Section 15ter at Y 713 reuses the 15bis columns X 125/240/362, for Dato(771) to 773.
        pdfGraphics.DrawString(FormattaADestra(Dato(771), 16, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG1
        pointCP = New System.Drawing.PointF(240, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(772), 16, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG2   
        pointCP = New System.Drawing.PointF(362, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(773), 16, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG3

        '--- Rigo 3
        Y = 749
        pointCP = New System.Drawing.PointF(125, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' Second row of 15ter at Y 749, with two values at X 125 and 240.
        pdfGraphics.DrawString(FormattaADestra(Dato(774), 16, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG1
        pointCP = New System.Drawing.PointF(240, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(775), 16, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG2   

        '--------------SEZIONE 15quater
        Y = 808
        pointCP = New System.Drawing.PointF(130, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        ' Section 15quater at Y 808 returns to 8 and 2 for six narrower columns (130, 196, 262,
        ' 347, 413, 477), reading Dato(781) to 786.
        pdfGraphics.DrawString(FormattaADestra(Dato(781), 8, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG1
        pointCP = New System.Drawing.PointF(196, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(782), 8, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG2   
        pointCP = New System.Drawing.PointF(262, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(783), 8, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG3

        pointCP = New System.Drawing.PointF(347, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(784), 8, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG1
        pointCP = New System.Drawing.PointF(413, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(785), 8, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG2   
        pointCP = New System.Drawing.PointF(477, Y)
        rectCP = ConvertCoordinates(pointCP, pdfPage, 96, 96)
        pdfGraphics.DrawString(FormattaADestra(Dato(786), 8, 2), fontTimesRoman10LightItalic, solidBrush, rectCP)  'TOTLEG3


        '----------- Stampa il risultato su PDF         
        pdfGraphics.AddToPageForeground(pdfPage)

        ' Saves through SalvaFile while the processor is still open. The Using blocks then release
        ' the font, the graphics object and the processor.
        SalvaFile(pdfProcessor)
        End Using
        End Using
        End Using
    End Sub

#End Region

End Class

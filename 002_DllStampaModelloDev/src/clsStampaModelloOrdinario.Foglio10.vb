Imports System.Drawing.Font
Imports ZallaFenGestioneErrore
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraLayout.Customization
Imports DevExpress.Pdf
Imports DevExpress.XtraEditors.Filtering.Templates
Imports ADODB
Imports System.Reflection
Imports DevExpress.XtraRichEdit.Layout
Imports DevExpress.Utils

Partial Public Class clsStampaModelloOrdinario


    ''' <summary>
    ''' Dato is read by fixed index up to 96, so it needs at least 97 elements. Several of its
    ''' entries are rewritten in place.
    ''' </summary>
    Public Sub CreaFoglio10(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
        'Prospetto economico finanziario dell'incarico 

        Dim MODULO1 As String = ""
        Dim MODULO2 As String = ""

        Dim i As Short
        Dim Riga As Integer

        Dim Pdfp As New PdfDocumentProcessor
        Pdfp.LoadDocument(PathModelli & "\10.pdf")

        Dim G As PdfGraphics = Pdfp.CreateGraphics()
        Dim Pages As IList(Of PdfPage) = Pdfp.Document.Pages
        ' Drawing always targets the template's last page.
        Dim Pagina As PdfPage = Pages(Pages.Count - 1)

        Dim Nero As SolidBrush = Brushes.Black
        ' A fixed-width font keeps right-aligned amounts lined up in their columns.
        Dim MiaFont As New Font("Lucida Console", 8, FontStyle.Regular)

        Dim Point1 As New PointF
        Dim OffsetPdf As New PointF

        ' Positions are in 96-dpi units. For example, 16.0 * 4 * 2 = 128 and 13.5 * 2 = 27, which
        ' ConvertCoordinates maps onto the PDF page.
        Point1 = New PointF(16.0 * 4 * 2, 13.5 * 2) 'Ok - Codice fiscale

        OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
        G.DrawString(CF, MiaFont, Nero, OffsetPdf)

        'MODULO
        If Len(MODULO) = 2 Then
            MODULO1 = Mid(MODULO, 1, 1)
            MODULO2 = Mid(MODULO, 2, 1)
            Point1 = New PointF(68.0 * 4 * 2, 13.5 * 2) 'Ok - Modulo senza riporto
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(MODULO1, MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(70.0 * 4 * 2, 13.5 * 2) 'Ok - Modulo senza riporto
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(MODULO2, MiaFont, Nero, OffsetPdf)

        ElseIf Len(MODULO) = 1 Then

            MODULO1 = Mid(MODULO, 1, 1)
            Point1 = New PointF(70.0 * 4 * 2, 13.5 * 2) 'Ok - Modulo senza riporto
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(MODULO1, MiaFont, Nero, OffsetPdf)
        End If


        'PIANO E MODULE
        'N°VARI 
        Dato(76) = FormattaADestra(Dato(76), 11, 2)
        ' Only these amounts are right-aligned before drawing.
        For n As Integer = 77 To 84
            Dato(n) = FormattaADestra(Dato(n), 11, 2)
        Next
        Dato(86) = FormattaADestra(Dato(86), 11, 2)

        ' Riga is the y coordinate, in the same units as the x values, for every field on this
        ' row.
        Riga = 76
        ' Slashes are stripped before the length test, so a value like "12/3456" becomes "123456".
        ' Only an exact six-character result prints: the first two characters go in the plan box
        ' and the last four in the module box. Any other length leaves both boxes blank. This also
        ' changes the caller's array, since the element is written back in place.
        Dato(74) = Replace(Dato(74), "/", "")
        Dato(75) = Replace(Dato(75), "/", "")
        ' In test mode, placeholder marks replace the data so the box positions can be checked
        ' against the template.
        If Prova Then
            Point1 = New PointF(138, Riga) 'Ok - PIANO
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString("XX", MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(171, Riga) 'Ok - PIANO: modulo (non si tiene conto delle modalità di riporto)
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString("XX", MiaFont, Nero, OffsetPdf)
        ElseIf Len(Dato(74)) = 6 Then
            Point1 = New PointF(138, Riga) 'Ok - PIANO
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(74), 1, 2), MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(171, Riga) 'Ok - PIANO: modulo (non si tiene conto delle modalità di riporto)
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(74), 3, 4), MiaFont, Nero, OffsetPdf)

        End If
        If Prova Then
            Point1 = New PointF(208, Riga) 'Ok - MODULO
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString("XX", MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(243, Riga) 'Ok - MODULO: modulo1 (non si tiene conto delle modalità di riporto)
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString("XX", MiaFont, Nero, OffsetPdf)
        ElseIf Len(Dato(75)) = 6 Then
            Point1 = New PointF(208, Riga) 'Ok - MODULO
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(75), 1, 2), MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(243, Riga) 'Ok - MODULO: modulo1 (non si tiene conto delle modalità di riporto)
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(75), 3, 4), MiaFont, Nero, OffsetPdf)

        End If

        Point1 = New PointF(277, Riga) 'Ok - N°VARIAZIONE
        OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
        G.DrawString(Dato(76), MiaFont, Nero, OffsetPdf)

        '---------------stanziamento a consuntivo
        'STATALE
        Riga = 113
        Point1 = New PointF(135, Riga) 'Ok - Spese di personale
        OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
        G.DrawString(Dato(77), MiaFont, Nero, OffsetPdf)
        Point1 = New PointF(250, Riga) 'Ok - Spese per acquisti
        OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
        G.DrawString(Dato(78), MiaFont, Nero, OffsetPdf)

        'Riporto
        Riga = 132
        Point1 = New PointF(135, Riga) 'Ok - Stanziamento definitivo
        OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
        G.DrawString(Dato(79), MiaFont, Nero, OffsetPdf)
        Point1 = New PointF(231, Riga) 'Ok - Impegni complessivi
        OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
        G.DrawString(Dato(80), MiaFont, Nero, OffsetPdf)
        Point1 = New PointF(292, Riga) 'OK - Pagamenti complessivi
        OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
        G.DrawString(Dato(81), MiaFont, Nero, OffsetPdf)
        Point1 = New PointF(386, Riga) 'Ok - Pagamenti per residui
        OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
        G.DrawString(Dato(82), MiaFont, Nero, OffsetPdf)

        Riga = 161
        Point1 = New PointF(135, Riga) 'Ok - Residui definitivi
        OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
        G.DrawString(Dato(83), MiaFont, Nero, OffsetPdf)
        Point1 = New PointF(232, Riga) 'Ok - Minori residui
        OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
        G.DrawString(Dato(84), MiaFont, Nero, OffsetPdf)

        ' In test mode the caller's value is overwritten with "1", so the mark position can be
        ' checked. The change stays visible in the caller's array after the call.
        If Prova Then Dato(85) = "1"
        Point1 = New PointF(335, Riga) 'Ok - Crediti derivanti da tasse/imposte accertati e non riscossi
        OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
        ' DaBooleanAX turns the stored flag into the text printed in the box.
        G.DrawString(DaBooleanAX(Dato(85)), MiaFont, Nero, OffsetPdf)
        Point1 = New PointF(386, Riga) 'Ok - Pagamenti per residui (Competenza)
        OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
        G.DrawString(Dato(86), MiaFont, Nero, OffsetPdf)

        '-----------Eventuale variazione di stanziamento a consuntivo
        Riga = 205
        Point1 = New PointF(125, Riga) 'Ok - Numero e data di riferimento
        OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
        G.DrawString(Dato(91), MiaFont, Nero, OffsetPdf)
        ' Eleven zeros are treated as no administration code, so none of the eleven boxes is
        ' drawn.
        If Dato(92) = "00000000000" Then Dato(92) = ""
        If Prova Then Dato(92) = "XXXXXXXXXXX"
        ' Each character goes into its own box at hand-measured x positions. Mid returns an empty
        ' string past the end, so a shorter code leaves the trailing boxes empty instead of
        ' failing.
        If Len(Dato(92)) > 0 Then
            Point1 = New PointF(161, Riga) 'Ok - codice fiscale amministrazione 
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(92), 1, 1), MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(175, Riga) 'Ok - codice fiscale amministrazione 
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(92), 2, 1), MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(193, Riga) 'Ok - codice fiscale amministrazione 
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(92), 3, 1), MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(209, Riga) 'Ok - codice fiscale amministrazione 
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(92), 4, 1), MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(222, Riga) 'Ok - codice fiscale amministrazione 
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(92), 5, 1), MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(237, Riga) 'Ok - codice fiscale amministrazione 
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(92), 6, 1), MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(251, Riga) 'Ok - codice fiscale amministrazione 
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(92), 7, 1), MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(265, Riga) 'Ok - codice fiscale amministrazione 
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(92), 8, 1), MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(278, Riga) 'Ok - codice fiscale amministrazione 
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(92), 9, 1), MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(294, Riga) 'Ok - codice fiscale amministrazione 
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(92), 10, 1), MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(307, Riga) 'Ok - codice fiscale amministrazione
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(92), 11, 1), MiaFont, Nero, OffsetPdf)


        End If
        ' Same slash stripping as above, but here the cleaned value must be exactly four
        ' characters. It is split two and two into the plan and module boxes.
        Dato(93) = Replace(Dato(93), "/", "")
        Dato(94) = Replace(Dato(94), "/", "")
        If Prova Then
            Point1 = New PointF(335, Riga) 'Ok - PIANO
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString("XX", MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(354, Riga) 'Ok - MODULO
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString("XX", MiaFont, Nero, OffsetPdf)
        ElseIf Len(Dato(93)) = 4 Then

            Point1 = New PointF(335, Riga) 'Ok - PIANO
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(93), 1, 2), MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(354, Riga) 'Ok - MODULO
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(93), 3, 2), MiaFont, Nero, OffsetPdf)
        End If
        If Prova Then
            Point1 = New PointF(407, Riga) 'Ok - MODULO: modulo1 (non si tiene conto delle modalità di riporto)
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString("XX", MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(426, Riga) 'Ok - MODULO: modulo1 (non si tiene conto delle modalità di riporto)
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString("XX", MiaFont, Nero, OffsetPdf)
        ElseIf Len(Dato(94)) = 4 Then
            Point1 = New PointF(407, Riga) 'Ok - MODULO: modulo1 (non si tiene conto delle modalità di riporto)
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(94), 1, 2), MiaFont, Nero, OffsetPdf)

            Point1 = New PointF(426, Riga) 'Ok - MODULO: modulo1 (non si tiene conto delle modalità di riporto)
            OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
            G.DrawString(Mid(Dato(94), 3, 2), MiaFont, Nero, OffsetPdf)
        End If
        Point1 = New PointF(478, Riga) 'Ok - numerico a due cifre
        OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
        G.DrawString(Dato(95), MiaFont, Nero, OffsetPdf)
        ' As with Dato(85), test mode forces the flag so its mark is visible.
        If Prova Then Dato(96) = "1"
        Point1 = New PointF(545, Riga) 'OK - copertura nelle variazioni
        OffsetPdf = ConvertCoordinates(Point1, Pagina, 96, 96)
        G.DrawString(DaBooleanAX(Dato(96)), MiaFont, Nero, OffsetPdf)
        '----------------
        G.AddToPageForeground(Pagina)
        SalvaFile(Pdfp)
        G.Dispose()
        MiaFont.Dispose()
        Pdfp.Dispose()
    End Sub

End Class

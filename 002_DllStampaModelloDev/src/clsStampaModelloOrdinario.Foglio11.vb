' Prints one record's values onto the "11.pdf" template found under PathModelli, drawing text on
' the template's last page and passing the processor to SalvaFile. CreaFoglio11 first prints the
' header (CF and the module number), then prepares the Dato values it will print: selected "0"
' entries become empty, and amount, percentage and rate fields go through FormattaADestra. It then
' draws Dato(801) to Dato(873) row by row, each at a 96-dpi point converted by ConvertCoordinates.
' Dato is edited in place, so the caller's array keeps the blanked and formatted values
' afterwards.
Imports DevExpress.Pdf

Partial Public Class clsStampaModelloOrdinario
	'******************************************************************************
	'Procedure di stampa del modello ordinario di Provincia
	'Il vettore con i dati da stampare sul modello
	'ed il numero protocollo dell' atto al quale e' riferito il formularo da stampare
	'
	'Adattamento della stampa per Dlib
	'
	'Paragrafo 11
	'Redditi Fabbricati siti in Italia
	'
	Public Sub CreaFoglio11(ByVal Dato() As String, ByVal PROGRESSIVO As String, ByVal MODULO As String, ByVal CF As String)
		' Used as the counter of the formatting loop and later as the hyphen position that InStr
		' returns for each split field.
		Dim i As Short
		Dim numModulo As String = ""
		Dim subAlter As String = ""
		' Vertical coordinate of the current row of boxes; each block resets it before drawing the
		' fields on that row.
		Dim Quadro As Integer = 0

		' The Using blocks dispose the processor, the graphics and the font even when a drawing
		' call throws; SalvaFile runs inside them because it needs the processor while the
		' document is still loaded.
		Using dpdNuovo As New PdfDocumentProcessor
		dpdNuovo.LoadDocument(PathModelli & "\11.pdf")
		Using gNuovo As PdfGraphics = dpdNuovo.CreateGraphics
		Dim mypages As IList(Of PdfPage) = dpdNuovo.Document.Pages
		' Text always goes onto the last page of the template; a template with no pages would make
		' the index -1 and raise an exception.
		Dim pNuovo As PdfPage = mypages(mypages.Count - 1)
		' Brushes.Black is a shared system brush, so it is not disposed here, unlike the font.
		Dim brush As SolidBrush = Brushes.Black
		' Lucida Console is monospaced, so every character of a padded value takes the same width
		' on the form.
		Using font As New Font("Lucida Console", 8, FontStyle.Regular)

		Dim p1 As New PointF
		Dim p2min As New PointF
		p1 = New PointF(128, 27)
		' Every position is given in 96-dpi units and converted against pNuovo by
		' ConvertCoordinates before drawing; to move a field, change the PointF, not the converted
		' value.
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(CF, font, brush, p2min)

		' A two-character MODULO is split: the first character goes at x 544 and the second at x
		' 560, so "3B" prints "3" and "B" in separate boxes. A single character is printed only in
		' the right box at x 560; an empty or longer value prints nothing.
		If Len(MODULO) = 2 Then
			numModulo = Mid$(MODULO, 1, 1)
			subAlter = Mid$(MODULO, 2, 1)

			p1 = New PointF(544, 27)
			p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
			gNuovo.DrawString(numModulo, font, brush, p2min)

			p1 = New PointF(560, 27)
			p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
			gNuovo.DrawString(subAlter, font, brush, p2min)
		ElseIf Len(MODULO) = 1 Then
			numModulo = Mid(MODULO, 1, 1)
			p1 = New PointF(560, 27)
			p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
			gNuovo.DrawString(numModulo, font, brush, p2min)
		End If

		' These entries are compared with the raw text "0", so the blanking has to happen before
		' FormattaADestra rewrites them; a zero in these fields reaches the page as an empty
		' string.
		If Dato(864) = "0" Then Dato(864) = ""
		If Dato(865) = "0" Then Dato(865) = ""
		If Dato(860) = "0" Then Dato(860) = ""
		If Dato(847) = "0" Then Dato(847) = ""
		If Dato(843) = "0" Then Dato(843) = ""
		If Dato(842) = "0" Then Dato(842) = ""
		If Dato(823) = "0" Then Dato(823) = ""
		If Dato(838) = "0" Then Dato(838) = ""
		If Dato(861) = "0" Then Dato(861) = ""
		If Dato(862) = "0" Then Dato(862) = ""
		If Dato(826) = "0" Then Dato(826) = ""
		If Dato(827) = "0" Then Dato(827) = ""

		'-formattazione importi per la stampa su Foglio
		For i = 801 To 813
			' Every field from 801 to 813 (the three grid rows drawn below) goes through
			' FormattaADestra with the arguments 11 and 2, the same pair used for most amounts
			' further on.
			Dato(i) = FormattaADestra(Dato(i), 11, 2)
		Next

		Dato(816) = FormattaADestra(Dato(816), 11, 2) 'CODICE FISCALE CONDUTTORE
		Dato(823) = FormattaADestra(Dato(823), 4, 3) 'PERC DI POSSESSO
		Dato(824) = FormattaADestra(Dato(824), 11, 2) 'QUOTA DI TASSA COMUNALE
		Dato(828) = FormattaADestra(Dato(828), 11, 2) 'QUOTA DI TASSA COMUNALE

		Dato(830) = FormattaADestra(Dato(830), 11, 2)
		Dato(832) = FormattaADestra(Dato(832), 11, 2)
		Dato(838) = FormattaADestra(Dato(838), 4, 3) 'PERC DI POSSESSO
		Dato(839) = FormattaADestra(Dato(839), 11, 2)
		Dato(840) = FormattaADestra(Dato(840), 11, 2)

		' Fields 844, 846 and 848 use 13 instead of 11 as the second argument, while the fields
		' marked as percentages or rates use 4 and 3.
		Dato(844) = FormattaADestra(Dato(844), 13, 2)
		Dato(846) = FormattaADestra(Dato(846), 13, 2)
		Dato(847) = FormattaADestra(Dato(847), 4, 3) 'aliquota
		Dato(848) = FormattaADestra(Dato(848), 13, 2)
		Dato(849) = FormattaADestra(Dato(849), 11, 2)
		Dato(851) = FormattaADestra(Dato(851), 11, 2)

		Dato(860) = FormattaADestra(Dato(860), 4, 3) 'aliquota
		Dato(861) = FormattaADestra(Dato(861), 4, 3) 'aliquota
		Dato(862) = FormattaADestra(Dato(862), 4, 3) 'aliquota
		Dato(868) = FormattaADestra(Dato(868), 11, 2)
		Dato(866) = FormattaADestra(Dato(866), 11, 2)
		Dato(869) = FormattaADestra(Dato(869), 11, 2)
		Dato(871) = FormattaADestra(Dato(871), 11, 2)

		' First grid: Dato(801) to Dato(813) fill three rows (y 100, 125, 150) of five columns at
		' x 125, 212, 298, 385 and 471; the last row stops after three values.
		Quadro = 100
		p1 = New PointF(125, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(801), font, brush, p2min)

		p1 = New PointF(212, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(802), font, brush, p2min)

		p1 = New PointF(298, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(803), font, brush, p2min)

		p1 = New PointF(385, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(804), font, brush, p2min)

		p1 = New PointF(471, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(805), font, brush, p2min)

		Quadro = 125
		p1 = New PointF(125, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(806), font, brush, p2min)

		p1 = New PointF(212, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(807), font, brush, p2min)

		p1 = New PointF(298, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(808), font, brush, p2min)

		p1 = New PointF(385, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(809), font, brush, p2min)

		p1 = New PointF(471, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(810), font, brush, p2min)

		Quadro = 150
		p1 = New PointF(125, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(811), font, brush, p2min)

		p1 = New PointF(212, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(812), font, brush, p2min)

		p1 = New PointF(298, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(813), font, brush, p2min)

		' Fields 814 to 819 all share row y 194.
		Quadro = 194

		' Each date is drawn only when it is non-empty and IsDate accepts it; anything else leaves
		' its three boxes blank rather than raising on CDate.
		If Len(Dato(814)) > 0 Then
			If IsDate(Dato(814)) Then
				p1 = New PointF(135, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				' Day and month are padded to two digits with "00", so day 5 prints "05"; the year
				' is printed as the full number.
				gNuovo.DrawString(Format(CDate(Dato(814)).Day, "00"), font, brush, p2min)

				p1 = New PointF(157, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Format(CDate(Dato(814)).Month, "00"), font, brush, p2min)

				p1 = New PointF(176, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(CDate(Dato(814)).Year, font, brush, p2min)
			End If
		End If

		If Len(Dato(815)) > 0 Then
			If IsDate(Dato(815)) Then
				p1 = New PointF(218, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Format(CDate(Dato(815)).Day, "00"), font, brush, p2min)

				p1 = New PointF(241, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Format(CDate(Dato(815)).Month, "00"), font, brush, p2min)

				p1 = New PointF(263, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(CDate(Dato(815)).Year, font, brush, p2min)
			End If
		End If

		p1 = New PointF(298, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(816), font, brush, p2min)

		' Unlike the block of "0" checks above, this field is blanked just before it is drawn, and
		' it is not passed to FormattaADestra.
		If Dato(817) = "0" Then Dato(817) = ""
		p1 = New PointF(384, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(817), font, brush, p2min)

		p1 = New PointF(435, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		' Fields 818, 854 and 855 are printed through DaBooleanAX instead of as their raw text.
		gNuovo.DrawString(DaBooleanAX(Dato(818)), font, brush, p2min)

		p1 = New PointF(456, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(819), font, brush, p2min)

		Quadro = 245
		' Split fields hold two values joined by the first "-": the part before it goes in the
		' left box, and the rest, trimmed and capped at 255 characters, in the right box; a lone
		' "-" prints nothing. For "3-45", InStr gives 2, so "3" and "45" are drawn.
		If Dato(820) <> "-" Then
			' With no hyphen, i is 0: the left box is skipped and the whole trimmed value is drawn
			' in the right box, so "12" prints "12" at x 153; an empty value prints nothing
			' because 0 is not less than 0.
			i = InStr(1, Dato(820), "-")
			If i > 0 Then
				' Blanking Dato(820) here makes the left text empty and also makes Len zero, so
				' the right-part test then fails and "0-45" prints neither part.
				If Mid(Dato(820), 1, i - 1) = "0" Then Dato(820) = ""
				p1 = New PointF(131, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Mid(Dato(820), 1, i - 1), font, brush, p2min)
			End If
			' When the hyphen is the last character, i equals the length and the right box stays
			' empty, so "7-" prints only "7".
			If i < Len(Dato(820)) Then
				' If the right part is "0", the element is emptied before drawing, so Mid returns
				' an empty string and the box stays blank; the left part has already been drawn by
				' then.
				If Trim(Mid(Dato(820), i + 1, 255)) = "0" Then Dato(820) = ""
				p1 = New PointF(153, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Trim(Mid(Dato(820), i + 1, 255)), font, brush, p2min)
			End If
		End If

		' Same split rule as Dato(820), with the boxes at x 176 and 204.
		If Dato(821) <> "-" Then
			i = InStr(1, Dato(821), "-")
			If i > 0 Then
				If Mid(Dato(821), 1, i - 1) = "0" Then Dato(821) = ""
				p1 = New PointF(176, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Mid(Dato(821), 1, i - 1), font, brush, p2min)
			End If
			If i < Len(Dato(821)) Then
				If Trim(Mid(Dato(821), i + 1, 255)) = "0" Then Dato(821) = ""
				p1 = New PointF(204, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Trim(Mid(Dato(821), i + 1, 255)), font, brush, p2min)
			End If
		End If

		' Same split rule, with the boxes at x 227 and 254.
		If Dato(822) <> "-" Then
			i = InStr(1, Dato(822), "-")
			If i > 0 Then
				If Mid(Dato(822), 1, i - 1) = "0" Then Dato(822) = ""
				p1 = New PointF(227, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Mid(Dato(822), 1, i - 1), font, brush, p2min)
			End If
			If i < Len(Dato(822)) Then
				If Trim(Mid(Dato(822), i + 1, 255)) = "0" Then Dato(822) = ""
				p1 = New PointF(254, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Trim(Mid(Dato(822), i + 1, 255)), font, brush, p2min)
			End If
		End If

		' Dato(823) was blanked when "0" and then formatted with 4 and 3, the pair used for the
		' percentage fields.
		p1 = New PointF(276, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(823), font, brush, p2min)

		p1 = New PointF(319, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(824), font, brush, p2min)

		p1 = New PointF(413, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(825), font, brush, p2min)

		p1 = New PointF(438, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(826), font, brush, p2min)

		p1 = New PointF(457, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(827), font, brush, p2min)

		p1 = New PointF(478, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(828), font, brush, p2min)


		' Row y 294 holds Dato(829) to Dato(834); 830 and 832 were formatted above, and the others
		' are drawn unchanged.
		Quadro = 294
		p1 = New PointF(125, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(829), font, brush, p2min)

		p1 = New PointF(166, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(830), font, brush, p2min)

		p1 = New PointF(258, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(831), font, brush, p2min)

		p1 = New PointF(283, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(832), font, brush, p2min)

		p1 = New PointF(377, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(833), font, brush, p2min)

		p1 = New PointF(420, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(834), font, brush, p2min)


		' Row y 350 starts with three more split fields that follow the same hyphen rule as row
		' 245, followed by Dato(838) to Dato(843).
		Quadro = 350
		If Dato(835) <> "-" Then
			i = InStr(1, Dato(835), "-")
			If i > 0 Then
				If Mid(Dato(835), 1, i - 1) = "0" Then Dato(835) = ""
				p1 = New PointF(135, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Mid(Dato(835), 1, i - 1), font, brush, p2min)
			End If
			If i < Len(Dato(835)) Then
				If Trim(Mid(Dato(835), i + 1, 255)) = "0" Then Dato(835) = ""
				p1 = New PointF(157, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Trim(Mid(Dato(835), i + 1, 255)), font, brush, p2min)
			End If
		End If

		If Dato(836) <> "-" Then
			i = InStr(1, Dato(836), "-")
			If i > 0 Then
				If Mid(Dato(836), 1, i - 1) = "0" Then Dato(836) = ""
				p1 = New PointF(178, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Mid(Dato(836), 1, i - 1), font, brush, p2min)
			End If
			If i < Len(Dato(836)) Then
				If Trim(Mid(Dato(836), i + 1, 255)) = "0" Then Dato(836) = ""
				p1 = New PointF(212, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Trim(Mid(Dato(836), i + 1, 255)), font, brush, p2min)
			End If
		End If

		If Dato(837) <> "-" Then
			i = InStr(1, Dato(837), "-")
			If i > 0 Then
				If Mid(Dato(837), 1, i - 1) = "0" Then Dato(837) = ""
				p1 = New PointF(238, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Mid(Dato(837), 1, i - 1), font, brush, p2min)
			End If
			If i < Len(Dato(837)) Then
				If Trim(Mid(Dato(837), i + 1, 255)) = "0" Then Dato(837) = ""
				p1 = New PointF(261, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Trim(Mid(Dato(837), i + 1, 255)), font, brush, p2min)
			End If
		End If

		p1 = New PointF(283, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(838), font, brush, p2min)

		p1 = New PointF(327, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(839), font, brush, p2min)

		p1 = New PointF(413, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(840), font, brush, p2min)

		p1 = New PointF(498, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(841), font, brush, p2min)

		p1 = New PointF(520, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(842), font, brush, p2min)

		p1 = New PointF(540, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(843), font, brush, p2min)

		' Rows y 390 and y 438 hold Dato(844) to Dato(853); only 844, 846, 847, 848, 849 and 851
		' were reformatted beforehand.
		Quadro = 390
		p1 = New PointF(125, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(844), font, brush, p2min)

		p1 = New PointF(232, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(845), font, brush, p2min)

		p1 = New PointF(275, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(846), font, brush, p2min)

		p1 = New PointF(376, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(847), font, brush, p2min)

		p1 = New PointF(422, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(848), font, brush, p2min)

		Quadro = 438
		p1 = New PointF(125, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(849), font, brush, p2min)

		p1 = New PointF(213, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(850), font, brush, p2min)

		p1 = New PointF(240, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(851), font, brush, p2min)

		p1 = New PointF(329, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(852), font, brush, p2min)

		p1 = New PointF(374, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(853), font, brush, p2min)

		' Row y 498 has two values routed through DaBooleanAX and Dato(856) printed as received.
		Quadro = 498
		p1 = New PointF(125, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(DaBooleanAX(Dato(854)), font, brush, p2min)

		p1 = New PointF(175, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(DaBooleanAX(Dato(855)), font, brush, p2min)

		p1 = New PointF(226, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(856), font, brush, p2min)

		' Row y 530 repeats the hyphen split for 857 to 859, then prints the three rate fields 860
		' to 862, each blanked when "0" and formatted with 4 and 3.
		Quadro = 530
		If Dato(857) <> "-" Then
			i = InStr(1, Dato(857), "-")
			If i > 0 Then
				If Mid(Dato(857), 1, i - 1) = "0" Then Dato(857) = ""
				p1 = New PointF(135, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Mid(Dato(857), 1, i - 1), font, brush, p2min)
			End If
			If i < Len(Dato(857)) Then
				If Trim(Mid(Dato(857), i + 1, 255)) = "0" Then Dato(857) = ""
				p1 = New PointF(157, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Trim(Mid(Dato(857), i + 1, 255)), font, brush, p2min)
			End If
		End If

		If Dato(858) <> "-" Then
			i = InStr(1, Dato(858), "-")
			If i > 0 Then
				If Mid(Dato(858), 1, i - 1) = "0" Then Dato(858) = ""
				p1 = New PointF(211, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Mid(Dato(858), 1, i - 1), font, brush, p2min)
			End If
			If i < Len(Dato(858)) Then
				If Trim(Mid(Dato(858), i + 1, 255)) = "0" Then Dato(858) = ""
				p1 = New PointF(231, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Trim(Mid(Dato(858), i + 1, 255)), font, brush, p2min)
			End If
		End If

		If Dato(859) <> "-" Then
			i = InStr(1, Dato(859), "-")
			If i > 0 Then
				If Mid(Dato(859), 1, i - 1) = "0" Then Dato(859) = ""
				p1 = New PointF(291, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Mid(Dato(859), 1, i - 1), font, brush, p2min)
			End If
			If i < Len(Dato(859)) Then
				If Trim(Mid(Dato(859), i + 1, 255)) = "0" Then Dato(859) = ""
				p1 = New PointF(310, Quadro)
				p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
				gNuovo.DrawString(Trim(Mid(Dato(859), i + 1, 255)), font, brush, p2min)
			End If
		End If

		p1 = New PointF(334, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(860), font, brush, p2min)

		p1 = New PointF(406, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(861), font, brush, p2min)

		p1 = New PointF(484, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(862), font, brush, p2min)

		' Row y 566: 864 and 865 were blanked when "0" but not formatted, while 866 and 868 carry
		' the 11,2 formatting.
		Quadro = 566
		p1 = New PointF(125, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(863), font, brush, p2min)

		p1 = New PointF(147, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(864), font, brush, p2min)

		p1 = New PointF(166, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(865), font, brush, p2min)

		p1 = New PointF(204, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(866), font, brush, p2min)

		p1 = New PointF(406, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(867), font, brush, p2min)

		p1 = New PointF(463, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(868), font, brush, p2min)

		' The last row, y 617, ends at Dato(873), so Dato must reach index 873 or the indexing
		' raises an exception.
		Quadro = 617
		p1 = New PointF(125, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(869), font, brush, p2min)

		p1 = New PointF(215, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(870), font, brush, p2min)

		p1 = New PointF(244, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(871), font, brush, p2min)

		p1 = New PointF(330, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(872), font, brush, p2min)

		p1 = New PointF(406, Quadro)
		p2min = ConvertCoordinates(p1, pNuovo, 96, 96)
		gNuovo.DrawString(Dato(873), font, brush, p2min)

		' The drawn text becomes part of the page only through AddToPageForeground, so this call
		' has to come before SalvaFile for the text to be in what is saved.
		gNuovo.AddToPageForeground(pNuovo)

		SalvaFile(dpdNuovo)
		End Using
		End Using
		End Using
	End Sub

End Class

Imports ADODB
Imports System.Drawing

Module BasCostanti
    Public AnnoModelloStampa As String = (2023)
    Public Base As New ADODB.Connection

    Public Sub ApriDataBase(ByVal Connessione As String)
        ' An unset registry value defaults to "SQL", which selects client-side cursors.
        Dim TipoServer As String = GetSetting("CU2024", "Costanti", "TipoServer", "SQL")

        Base = New ConnectionClass
        Base.ConnectionString = Connessione
        ' Zero means ADO waits without limit both for opening the connection and for every
        ' command.
        Base.ConnectionTimeout = 0
        Base.CommandTimeout = 0

        If TipoServer = "SQL" Then
            'Permette di utilizzare l'objectratset
            Base.CursorLocation = CursorLocationEnum.adUseClient
        Else
            Base.CursorLocation = CursorLocationEnum.adUseServer
        End If

        Base.Open()
    End Sub

    ''' <summary>
    ''' Left-pads SS with spaces to width L. Longer text is not truncated. For example, "5" with L=6
    ''' gives two spaces then "5.00", using the current culture's separators.
    ''' </summary>
    Public Function FormattaADestra(ByVal SS As String, ByVal L As Int16, Optional ByVal Ndec As Int32 = 2) As String

        Try
            If Len(SS) > 0 Then
                If IsNumeric(SS) Then
                    SS = FormatNumber(SS, Ndec, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                End If
            End If
            If L > 0 Then
                If Len(SS) <> L Then
                    Dim LSpazi As Int16 = L - Len(SS)
                    If LSpazi > 0 Then
                        SS = Space(L - Len(SS)) + SS
                    End If
                End If
            End If
            ' The padded text is tested here. A zero amount prints blank only when Ndec is 2.
            If Ndec = 2 And IsNumeric(SS) Then
                If CDec(SS) = 0 Then
                    SS = "" 'Modifica N.5
                End If
            End If
        Catch ex As Exception
            ' On error, the text is returned as modified up to that point.
            Return SS
        End Try
        Return SS

    End Function

    Public Function DaBooleanAX(ByVal Valore As String) As String
        Dim Ritorno As String = ""
        Select Case Valore
            Case "0"
                Ritorno = ""
            ' Only these three exact strings produce "X". Any other value prints blank.
            Case "1", "True", "Vero"
                Ritorno = "X"
            Case Else
                Ritorno = ""

        End Select
        Return Ritorno
    End Function

    ''' <summary>
    ''' Converts PDF points (1/72 inch) to pixels: x from the crop box's left edge, y as the distance
    ''' from its bottom edge, which is 0 on the templates, so the callers' y counts down from the top.
    ''' At 96 dpi, a point 72 pt right of the left edge gives x = 96.
    ''' </summary>
    Public Function ConvertCoordinates(ByVal src As PointF, ByVal page As DevExpress.Pdf.PdfPage, Optional ByVal dpiX As Single = 96, Optional ByVal dpiY As Single = 96) As PointF
        Dim rectangle = CType(page, DevExpress.Pdf.PdfPageTreeObject).CropBox
        Dim x = (src.X - CSng(rectangle.Left)) / 72 * dpiX
        Dim y = (CSng(rectangle.Bottom) - src.Y) / 72 * dpiY
        If x < 0 Then x = x * -1
        If y < 0 Then y = y * -1
        Return New PointF(x, y)
    End Function
End Module

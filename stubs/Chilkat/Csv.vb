' Stand-in for Chilkat.Csv (Chilkat .NET library): only the members CU2024 calls. The parsing is
' handed on to Microsoft.VisualBasic.FileIO.TextFieldParser.
Imports Microsoft.VisualBasic.FileIO

Namespace Chilkat

    Public Class Csv
        Private ReadOnly Righe As New List(Of String())
        Private Colonne As Integer

        ''' <summary>When True the first line holds the column names and is not a data row.</summary>
        Public Property HasColumnNames As Boolean

        Public Property Delimiter As String = ","

        Public ReadOnly Property LastErrorText As String = ""

        Public ReadOnly Property NumRows As Integer
            Get
                Return Righe.Count
            End Get
        End Property

        ''' <summary>The number of fields on the file's first line (the names line, when there is one).</summary>
        Public ReadOnly Property NumColumns As Integer
            Get
                Return Colonne
            End Get
        End Property

        ''' <summary>Reads the whole file; False (with LastErrorText) when it cannot be read or parsed.</summary>
        Public Function LoadFile(ByVal path As String) As Boolean
            Righe.Clear()
            Colonne = 0
            Try
                ' A file with a byte order mark is read as the mark says (TextFieldParser detects it); otherwise as
                ' UTF-8 when its bytes are valid UTF-8, else as Windows-1252 (what an Italian Windows writes).
                Dim codifica As System.Text.Encoding = System.Text.Encoding.UTF8
                Try
                    Call New System.Text.UTF8Encoding(False, True).GetString(IO.File.ReadAllBytes(path))
                Catch ex As System.Text.DecoderFallbackException
                    codifica = System.Text.Encoding.GetEncoding(1252)
                End Try
                Using p As New TextFieldParser(path, codifica)
                    p.SetDelimiters(Delimiter)
                    p.HasFieldsEnclosedInQuotes = True
                    p.TrimWhiteSpace = False
                    Dim primaRiga As Boolean = True
                    While Not p.EndOfData
                        Dim campi As String() = p.ReadFields()
                        If primaRiga Then Colonne = campi.Length
                        If Not (primaRiga And HasColumnNames) Then Righe.Add(campi)
                        primaRiga = False
                    End While
                End Using
                _LastErrorText = ""
                Return True
            Catch ex As Exception
                _LastErrorText = ex.Message
                Return False
            End Try
        End Function

        ''' <summary>Row 0 is the first data row; a cell outside the data gives "".</summary>
        Public Function GetCell(ByVal row As Integer, ByVal col As Integer) As String
            If row < 0 OrElse row >= Righe.Count Then Return ""
            If col < 0 OrElse col >= Righe(row).Length Then Return ""
            Return Righe(row)(col)
        End Function
    End Class

End Namespace

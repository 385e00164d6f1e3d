' Imports a block of keyed text entries into one row of table L, then marks the D row with the
' same ID and progressive number as having an L section. ScriviL finds the L row by ID,
' progressive number and module number, and creates it with defaults when none exists. It then
' scans the passed entries and copies each recognised key's value into the column of the same
' name, converting it to a number, a flag or text according to the column. After L is saved it
' sets QUADROL and increments NMODULIL on the D row. Both recordsets use the shared connection
' basModulo.Base, and any runtime error goes to GestioneERRORE.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports SKeyLicenze
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class frmImportaFile
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' ID, shProgressivo and shModulo together select the L row. CodiceAz and CFPercipiente are
    ''' written only when that row is created, so an existing row keeps its stored values. Dato
    ''' holds the raw entries. Each entry is read as an 8-character key followed by a 16-character
    ''' value, and entries 1 through 75 are scanned.
    ''' </summary>
    Private Sub ScriviL(ByVal ID As Long, ByVal shProgressivo As Long, ByVal shModulo As Long, ByVal CodiceAz As String, ByVal CFPercipiente As String, ParamArray Dato() As String)
        ' Any runtime error from here on jumps to the Errore label at the end, including a failed
        ' open, a bad conversion or an index beyond the end of Dato. The handler then decides
        ' whether to resume or to end the program.
        On Error GoTo Errore
        Dim M As New ADODB.Recordset
        ' The filter is built by concatenating the three Long arguments, so only numeric values
        ' reach the SQL text. A keyset cursor with optimistic locking lets the same recordset both
        ' add a new row and edit an existing one before the single Update below.
        M.Open("SELECT * FROM L WHERE ID=" & ID & " AND PROGRESSIVO=" & shProgressivo & " AND MODULO=" & shModulo & "", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        Dim I As Integer
        ' Replacing Nothing with an empty string means every entry is a real string before the Mid
        ' and Trim calls in the scan. Such an entry then simply matches no key and is skipped.
        For I = LBound(Dato) To UBound(Dato)
            If IsNothing(Dato(I)) Then Dato(I) = ""
        Next
        ' EOF right after the open means no L row has this ID, progressive number and module, so a
        ' new row is started. Otherwise the cursor sits on the existing row, and only the columns
        ' whose keys appear in Dato are changed.
        If M.EOF Then
            M.AddNew()
            ' The three identifying columns take the same values as the filter above, so a later
            ' call with the same arguments finds this row instead of adding another.
            M.Fields("ID").Value = ID
            M.Fields("PROGRESSIVO").Value = shProgressivo
            M.Fields("CodiceAz").Value = CodiceAz
            M.Fields("CF").Value = CFPercipiente
            M.Fields("MODULO").Value = shModulo
            ' Defaults for the first group of columns, LB001001 through LB001021. Positions 01,
            ' 04, 05, 19 and 20 start at 0, positions 02, 03 and 21 start at False, and positions
            ' 06 to 18 start as empty text. The four groups that follow repeat this exact layout.
            M.Fields("LB001001").Value = 0
            M.Fields("LB001002").Value = False
            M.Fields("LB001003").Value = False
            M.Fields("LB001004").Value = 0
            M.Fields("LB001005").Value = 0
            M.Fields("LB001006").Value = ""
            M.Fields("LB001007").Value = ""
            ' LB001006 and LB001010 must start as empty strings, not Null, because the scan below
            ' appends each incoming chunk to their current value.
            M.Fields("LB001008").Value = ""
            M.Fields("LB001009").Value = ""
            M.Fields("LB001010").Value = ""
            M.Fields("LB001011").Value = ""
            M.Fields("LB001012").Value = ""
            M.Fields("LB001013").Value = ""
            M.Fields("LB001014").Value = ""
            M.Fields("LB001015").Value = ""
            M.Fields("LB001016").Value = ""
            M.Fields("LB001017").Value = ""
            M.Fields("LB001018").Value = ""
            M.Fields("LB001019").Value = 0
            M.Fields("LB001020").Value = 0
            M.Fields("LB001021").Value = False
            ' Second group, LB001101 to LB001121, with the same defaults by position as the first
            ' group.
            M.Fields("LB001101").Value = 0
            M.Fields("LB001102").Value = False
            M.Fields("LB001103").Value = False
            M.Fields("LB001104").Value = 0
            M.Fields("LB001105").Value = 0
            M.Fields("LB001106").Value = ""
            M.Fields("LB001107").Value = ""
            M.Fields("LB001108").Value = ""
            M.Fields("LB001109").Value = ""
            M.Fields("LB001110").Value = ""
            M.Fields("LB001111").Value = ""
            M.Fields("LB001112").Value = ""
            M.Fields("LB001113").Value = ""
            M.Fields("LB001114").Value = ""
            M.Fields("LB001115").Value = ""
            M.Fields("LB001116").Value = ""
            M.Fields("LB001117").Value = ""
            M.Fields("LB001118").Value = ""
            M.Fields("LB001119").Value = 0
            M.Fields("LB001120").Value = 0
            M.Fields("LB001121").Value = False
            ' Third group, LB001201 to LB001221, with the same defaults by position.
            M.Fields("LB001201").Value = 0
            M.Fields("LB001202").Value = False
            M.Fields("LB001203").Value = False
            M.Fields("LB001204").Value = 0
            M.Fields("LB001205").Value = 0
            M.Fields("LB001206").Value = ""
            M.Fields("LB001207").Value = ""
            M.Fields("LB001208").Value = ""
            M.Fields("LB001209").Value = ""
            M.Fields("LB001210").Value = ""
            M.Fields("LB001211").Value = ""
            M.Fields("LB001212").Value = ""
            M.Fields("LB001213").Value = ""
            M.Fields("LB001214").Value = ""
            M.Fields("LB001215").Value = ""
            M.Fields("LB001216").Value = ""
            M.Fields("LB001217").Value = ""
            M.Fields("LB001218").Value = ""
            M.Fields("LB001219").Value = 0
            M.Fields("LB001220").Value = 0
            M.Fields("LB001221").Value = False
            ' Fourth group, LB001301 to LB001321, with the same defaults by position.
            M.Fields("LB001301").Value = 0
            M.Fields("LB001302").Value = False
            M.Fields("LB001303").Value = False
            M.Fields("LB001304").Value = 0
            M.Fields("LB001305").Value = 0
            M.Fields("LB001306").Value = ""
            M.Fields("LB001307").Value = ""
            M.Fields("LB001308").Value = ""
            M.Fields("LB001309").Value = ""
            M.Fields("LB001310").Value = ""
            M.Fields("LB001311").Value = ""
            M.Fields("LB001312").Value = ""
            M.Fields("LB001313").Value = ""
            M.Fields("LB001314").Value = ""
            M.Fields("LB001315").Value = ""
            M.Fields("LB001316").Value = ""
            M.Fields("LB001317").Value = ""
            M.Fields("LB001318").Value = ""
            M.Fields("LB001319").Value = 0
            M.Fields("LB001320").Value = 0
            M.Fields("LB001321").Value = False
            ' Fifth and last group, LB001401 to LB001421. Five groups of 21 columns give 105 keyed
            ' columns, and the scan below tests each of those 105 keys.
            M.Fields("LB001401").Value = 0
            M.Fields("LB001402").Value = False
            M.Fields("LB001403").Value = False
            M.Fields("LB001404").Value = 0
            M.Fields("LB001405").Value = 0
            M.Fields("LB001406").Value = ""
            M.Fields("LB001407").Value = ""
            M.Fields("LB001408").Value = ""
            M.Fields("LB001409").Value = ""
            M.Fields("LB001410").Value = ""
            M.Fields("LB001411").Value = ""
            M.Fields("LB001412").Value = ""
            M.Fields("LB001413").Value = ""
            M.Fields("LB001414").Value = ""
            M.Fields("LB001415").Value = ""
            M.Fields("LB001416").Value = ""
            M.Fields("LB001417").Value = ""
            M.Fields("LB001418").Value = ""
            M.Fields("LB001419").Value = 0
            M.Fields("LB001420").Value = 0
            M.Fields("LB001421").Value = False
        End If

        'LETTURA PER RIGA
        Dim ChiaveLetta As String = ""
        ' The scan starts at index 1, so Dato(0) is never read, and it reads up to index 75, so
        ' Dato must have at least 76 elements. Every entry is compared with all 105 keys in turn.
        ' Because the keys are distinct, at most one column is written per entry. If the same key
        ' appears in several entries, a later entry overwrites an earlier one, except for the
        ' appending columns.
        For La = 1 To 75

            ' Mid(…,1,8) takes the key part and Trim removes padding. For example, the entry
            ' "LB001001" followed by "        12,50   " yields the key "LB001001" and the value
            ' "12,50". An entry shorter than 9 characters yields an empty value.
            ChiaveLetta = "LB001001"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                ' Positions 01, 05, 19 and 20 of every group go through csDbl, so a trimmed value
                ' such as "12,50" becomes a number before it is stored.
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001002"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                ' Positions 02, 03 and 21 hold flags. The value is converted with csLong and
                ' compared with zero, so "1" or "5" stores True and "0" stores False.
                M.Fields(ChiaveLetta).Value = CBool(csLong(Trim(Mid(Dato(La), 9, 16))) <> 0)
            End If
            ChiaveLetta = "LB001003"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = CBool(csLong(Trim(Mid(Dato(La), 9, 16))) <> 0)
            End If
            ChiaveLetta = "LB001004"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                ' Position 04 of every group goes through csLong, so it is stored as a whole
                ' number. A value of "   7" is trimmed to "7" and becomes 7.
                M.Fields(ChiaveLetta).Value = csLong(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001005"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001006"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                ' Positions 06 and 10 accumulate text across entries. Each trimmed chunk has its
                ' "+" characters removed and is appended to the column's current value, and the
                ' result is cut to its first 40 characters. For example, "ABC" plus the chunk
                ' "DEF+" gives "ABCDEF". On an existing row, the appending starts from the text
                ' already stored there.
                M.Fields(ChiaveLetta).Value = Mid(M.Fields(ChiaveLetta).Value + Replace(Trim(Mid(Dato(La), 9, 16)), "+", ""), 1, 40)
            End If
            ChiaveLetta = "LB001007"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                ' Positions 07 to 09 and 11 to 18 take the trimmed value as plain text. A new
                ' entry replaces the value outright, and with the 16-character slice the stored
                ' text never exceeds 16 characters.
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001008"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001009"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001010"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                ' Same appending rule as LB001006: the "+" characters are stripped, the chunk is
                ' appended, and the result is capped at 40 characters.
                M.Fields(ChiaveLetta).Value = Mid(M.Fields(ChiaveLetta).Value + Replace(Trim(Mid(Dato(La), 9, 16)), "+", ""), 1, 40)
            End If
            ChiaveLetta = "LB001011"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001012"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001013"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001014"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001015"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001016"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001017"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001018"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001019"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001020"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001021"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = CBool(csLong(Trim(Mid(Dato(La), 9, 16))) <> 0)
            End If
            ' The second group starts here. Its 21 keys follow the first group's conversions
            ' position by position: numbers at 01, 05, 19 and 20, flags at 02, 03 and 21, a whole
            ' number at 04, appended text at 06 and 10, and replaced text elsewhere.
            ChiaveLetta = "LB001101"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001102"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = CBool(csLong(Trim(Mid(Dato(La), 9, 16))) <> 0)
            End If
            ChiaveLetta = "LB001103"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = CBool(csLong(Trim(Mid(Dato(La), 9, 16))) <> 0)
            End If
            ChiaveLetta = "LB001104"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csLong(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001105"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001106"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                ' Appending column of the second group, cut to 40 characters like LB001006.
                M.Fields(ChiaveLetta).Value = Mid(M.Fields(ChiaveLetta).Value + Replace(Trim(Mid(Dato(La), 9, 16)), "+", ""), 1, 40)
            End If
            ChiaveLetta = "LB001107"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001108"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001109"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001110"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Mid(M.Fields(ChiaveLetta).Value + Replace(Trim(Mid(Dato(La), 9, 16)), "+", ""), 1, 40)
            End If
            ChiaveLetta = "LB001111"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001112"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001113"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001114"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001115"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001116"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001117"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001118"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001119"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001120"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001121"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = CBool(csLong(Trim(Mid(Dato(La), 9, 16))) <> 0)
            End If
            ' The third group repeats the same per-position conversions for LB0012xx.
            ChiaveLetta = "LB001201"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001202"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = CBool(csLong(Trim(Mid(Dato(La), 9, 16))) <> 0)
            End If
            ChiaveLetta = "LB001203"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = CBool(csLong(Trim(Mid(Dato(La), 9, 16))) <> 0)
            End If
            ChiaveLetta = "LB001204"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csLong(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001205"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001206"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                ' Appending column of the third group. Its current value is concatenated with the
                ' stripped chunk and truncated to 40 characters.
                M.Fields(ChiaveLetta).Value = Mid(M.Fields(ChiaveLetta).Value + Replace(Trim(Mid(Dato(La), 9, 16)), "+", ""), 1, 40)
            End If
            ChiaveLetta = "LB001207"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001208"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001209"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001210"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Mid(M.Fields(ChiaveLetta).Value + Replace(Trim(Mid(Dato(La), 9, 16)), "+", ""), 1, 40)
            End If
            ChiaveLetta = "LB001211"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001212"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001213"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001214"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001215"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001216"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001217"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001218"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001219"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001220"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001221"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = CBool(csLong(Trim(Mid(Dato(La), 9, 16))) <> 0)
            End If
            ' The fourth group repeats the same per-position conversions for LB0013xx.
            ChiaveLetta = "LB001301"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001302"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = CBool(csLong(Trim(Mid(Dato(La), 9, 16))) <> 0)
            End If
            ChiaveLetta = "LB001303"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = CBool(csLong(Trim(Mid(Dato(La), 9, 16))) <> 0)
            End If
            ChiaveLetta = "LB001304"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csLong(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001305"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001306"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                ' Appending column of the fourth group, under the same 40-character limit.
                M.Fields(ChiaveLetta).Value = Mid(M.Fields(ChiaveLetta).Value + Replace(Trim(Mid(Dato(La), 9, 16)), "+", ""), 1, 40)
            End If
            ChiaveLetta = "LB001307"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001308"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001309"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001310"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Mid(M.Fields(ChiaveLetta).Value + Replace(Trim(Mid(Dato(La), 9, 16)), "+", ""), 1, 40)
            End If
            ChiaveLetta = "LB001311"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001312"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001313"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001314"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001315"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001316"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001317"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001318"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001319"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001320"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001321"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = CBool(csLong(Trim(Mid(Dato(La), 9, 16))) <> 0)
            End If
            ' The fifth group repeats the same per-position conversions for LB0014xx. It is the
            ' last block tested for each entry.
            ChiaveLetta = "LB001401"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001402"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = CBool(csLong(Trim(Mid(Dato(La), 9, 16))) <> 0)
            End If
            ChiaveLetta = "LB001403"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = CBool(csLong(Trim(Mid(Dato(La), 9, 16))) <> 0)
            End If
            ChiaveLetta = "LB001404"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csLong(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001405"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001406"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                ' Appending column of the fifth group, under the same rule as the earlier groups.
                M.Fields(ChiaveLetta).Value = Mid(M.Fields(ChiaveLetta).Value + Replace(Trim(Mid(Dato(La), 9, 16)), "+", ""), 1, 40)
            End If
            ChiaveLetta = "LB001407"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001408"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001409"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001410"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Mid(M.Fields(ChiaveLetta).Value + Replace(Trim(Mid(Dato(La), 9, 16)), "+", ""), 1, 40)
            End If
            ChiaveLetta = "LB001411"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001412"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001413"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001414"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001415"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001416"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001417"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001418"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = Trim(Mid(Dato(La), 9, 16))
            End If
            ChiaveLetta = "LB001419"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001420"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                M.Fields(ChiaveLetta).Value = csDbl(Trim(Mid(Dato(La), 9, 16)))
            End If
            ChiaveLetta = "LB001421"
            If Trim(Mid(Dato(La), 1, 8)) = ChiaveLetta Then
                ' The last flag column. After it the loop moves on to the next entry, and a line
                ' whose key matched none of the 105 names leaves the row unchanged.
                M.Fields(ChiaveLetta).Value = CBool(csLong(Trim(Mid(Dato(La), 9, 16))) <> 0)
            End If

        Next

        ' A single Update writes either the newly added row or the edited existing row, with every
        ' column set during the scan. Closing and clearing the recordset frees its cursor before
        ' table D is opened.
        M.Update()
        M.Close()
        M = Nothing

        Dim D As New ADODB.Recordset
        ' D is filtered on ID and progressive number only, without the module number, so every L
        ' module written for the same ID and progressive number updates this same D row.
        D.Open("SELECT * FROM D WHERE ID=" & ID & " AND PROGRESSIVO=" & shProgressivo & "", basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        ' With no matching D row, nothing is changed there, but the L row has already been saved
        ' above.
        If Not D.EOF Then
            ' QUADROL is set to True and NMODULIL is raised by one on every pass that reaches this
            ' point, whether the L row was just created or already existed. For example, a stored
            ' count of 2 becomes 3 after the call.
            D.Fields("QUADROL").Value = True
            D.Fields("NMODULIL").Value = D.Fields("NMODULIL").Value + 1
            D.Update()
        End If
        D.Close()
        D = Nothing

        ' Exit Sub keeps normal execution from falling into the error block below.
        Exit Sub

Errore:
        ' GestioneERRORE receives the error number, the description and a label built from the
        ' form caption. Any return other than "N" resumes at the statement after the one that
        ' failed, so the rest of the method still runs. A return of "N" falls through to End,
        ' which stops the whole application.
        If GestioneERRORE(Err.Number, Err.Description, Text & " ScriviH", False) <> "N" Then Resume Next
        End
    End Sub
End Class

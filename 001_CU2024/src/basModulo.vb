''' <summary>
''' The program's shared state and helpers: the open archives, the current company, the payee's
''' data (Dato) and the field globals of the H, L and G sections that frmCU, frmModello, the imports
''' and the search forms pass between them, the tax-code and comune helpers, the company save and
''' the licence checks.
''' </summary>
Public Module basModulo
    ' The CU2024 archive (opened by the start code) and the Abaco accounting archive (ApriDBAbaco).
    Public Base As New ADODB.Connection
    Public BaseAbaco As ADODB.Connection
    ' The company in use: its CodiceAz in AB_AZIENDE ("" while none is saved) and whether it came from Abaco.
    Public CodAnaAzienda As String = ""
    Public AziendaAbaco As Boolean
    ' The archive file's path and the connection string handed to the print library.
    Public CartellaDtb As String = ""
    Public StringaConnessioneDB As String = ""
    ' Print choices made in frmFitroStampa.
    Public CampoDOrdinamentoStampa As String = ""
    Public CampoOrdinamentoDaStampare As String = ""
    Public StampaOrdinario As Boolean
    ' Answers of frmSceltaModello and frmRicerca.
    Public ModelloNuovo As Boolean
    Public RisultatoRicerca As String = ""
    ' The payee's D-row data by index (1 CF ... 38 FLAGCONFERMA, see frmModello.AggiungiRiga), texts,
    ' flags and counts as the callers store them (the Abaco import gives FLAGCONFERMA 0), and the
    ' module being written of each section.
    Public Dato(38) As Object
    Public NModuloQG, NModuloQH, NModuloQL As Long
    Public ANNOTAZIONI As String = ""

    ' Field globals, one per field of the H (AU), L (LB) and G (DB, DC, DF, DN) sections, typed from
    ' what frmCU's Salva stores in each.
    Public AU001004, AU001005, AU001007, AU001008, AU001009, AU001010, AU001011, AU001012, AU001013, AU001014, AU001015 As Decimal
    Public AU001016, AU001017, AU001018, AU001019, AU001020, AU001021, AU001022, AU001034, AU001035, AU001037, AU001038 As Decimal
    Public AU001039, AU001041, AU001042, AU001053, AU001054, AU001055, AU001056, AU001057, AU001058, AU001059, AU001060 As Decimal
    Public AU001061, AU001062, AU001102, AU001103, AU001104, AU001106, AU001107, AU001108, AU001131, AU001132, AU001133 As Decimal
    Public AU001134, AU001135, AU001136, AU001137, AU001138 As Decimal
    Public AU001003, AU001036 As Boolean
    Public AU001001 As String = "", AU001002 As String = "", AU001006 As String = "", AU001029 As String = "", AU001030 As String = "", AU001032 As String = ""
    Public AU001033 As String = "", AU001052 As String = "", AU001071 As String = "", AU001072 As String = "", AU001073 As String = "", AU001101 As String = ""
    Public AU001105 As String = ""
    Public LB001001, LB001005, LB001019, LB001020, LB001101, LB001105, LB001119, LB001120, LB001201, LB001205, LB001219 As Decimal
    Public LB001220, LB001301, LB001305, LB001319, LB001320, LB001401, LB001405, LB001419, LB001420 As Decimal
    Public LB001004, LB001104, LB001204, LB001304, LB001404 As Integer
    Public LB001002, LB001003, LB001021, LB001102, LB001103, LB001121, LB001202, LB001203, LB001221, LB001302, LB001303 As Boolean
    Public LB001321, LB001402, LB001403, LB001421 As Boolean
    Public LB001006 As String = "", LB001007 As String = "", LB001008 As String = "", LB001009 As String = "", LB001010 As String = "", LB001011 As String = ""
    Public LB001012 As String = "", LB001013 As String = "", LB001014 As String = "", LB001015 As String = "", LB001016 As String = "", LB001017 As String = ""
    Public LB001018 As String = "", LB001106 As String = "", LB001107 As String = "", LB001108 As String = "", LB001109 As String = "", LB001110 As String = ""
    Public LB001111 As String = "", LB001112 As String = "", LB001113 As String = "", LB001114 As String = "", LB001115 As String = "", LB001116 As String = ""
    Public LB001117 As String = "", LB001118 As String = "", LB001206 As String = "", LB001207 As String = "", LB001208 As String = "", LB001209 As String = ""
    Public LB001210 As String = "", LB001211 As String = "", LB001212 As String = "", LB001213 As String = "", LB001214 As String = "", LB001215 As String = ""
    Public LB001216 As String = "", LB001217 As String = "", LB001218 As String = "", LB001306 As String = "", LB001307 As String = "", LB001308 As String = ""
    Public LB001309 As String = "", LB001310 As String = "", LB001311 As String = "", LB001312 As String = "", LB001313 As String = "", LB001314 As String = ""
    Public LB001315 As String = "", LB001316 As String = "", LB001317 As String = "", LB001318 As String = "", LB001406 As String = "", LB001407 As String = ""
    Public LB001408 As String = "", LB001409 As String = "", LB001410 As String = "", LB001411 As String = "", LB001412 As String = "", LB001413 As String = ""
    Public LB001414 As String = "", LB001415 As String = "", LB001416 As String = "", LB001417 As String = "", LB001418 As String = ""
    Public DB001001, DB001002, DB001003, DB001004, DB001005, DB001006, DB001007, DB001012, DB001021, DB001022, DB001023 As Decimal
    Public DB001024, DB001025, DB001026, DB001027, DB001028, DB001029, DB001030, DB001031, DB001032, DB001033, DB001034 As Decimal
    Public DB001035, DB001036, DB001054, DB001055, DB001061, DB001062, DB001063, DB001064, DB001071, DB001072, DB001073 As Decimal
    Public DB001074, DB001075, DB001081, DB001082, DB001083, DB001084, DB001091, DB001092, DB001093, DB001094, DB001101 As Decimal
    Public DB001102, DB001111, DB001112, DB001121, DB001122, DB001124, DB001126, DB001127, DB001131, DB001132, DB001133 As Decimal
    Public DB001141, DB001142, DB001143, DB001151, DB001152, DB001153, DB001161, DB001162, DB001163, DB001164, DB001165 As Decimal
    Public DB001166, DB001261, DB001262, DB001263, DB001264, DB001271, DB001272, DB001273, DB001274, DB001275, DB001281 As Decimal
    Public DB001282, DB001283, DB001284, DB001291, DB001292, DB001293, DB001294, DB001301, DB001302, DB001311, DB001312 As Decimal
    Public DB001321, DB001322, DB001324, DB001326, DB001327, DB001331, DB001332, DB001333, DB001342, DB001344, DB001346 As Decimal
    Public DB001348, DB001350, DB001352, DB001361, DB001362, DB001367, DB001369, DB001370, DB001371, DB001372, DB001373 As Decimal
    Public DB001374, DB001375, DB001376, DB001379, DB001380, DB001381, DB001382, DB001383, DB001384, DB001385, DB001391 As Decimal
    Public DB001392, DB001393, DB001394, DB001395, DB001398, DB001399, DB001400, DB001412, DB001413, DB001416, DB001417 As Decimal
    Public DB001418, DB001419, DB001420, DB001421, DB001422, DB001423, DB001431, DB001433, DB001435, DB001437, DB001438 As Decimal
    Public DB001439, DB001440, DB001441, DB001442, DB001455, DB001456, DB001457, DB001458, DB001459, DB001461, DB001463 As Decimal
    Public DB001465, DB001467, DB001468, DB001469, DB001470, DB001471, DB001474, DB001475, DB001476, DB001477, DB001478 As Decimal
    Public DB001479, DB001481, DB001482, DB001483, DB001485, DB001487, DB001488, DB001490, DB001491, DB001492, DB001496 As Decimal
    Public DB001497, DB001498, DB001499, DB001500, DB001501, DB001511, DB001512, DB001513, DB001514, DB001515, DB001516 As Decimal
    Public DB001520, DB001521, DB001522, DB001523, DB001524, DB001531, DB001532, DB001533, DB001534, DB001535, DB001538 As Decimal
    Public DB001539, DB001540, DB001541, DB001542, DB001543, DB001544, DB001545, DB001546, DB001547, DB001548, DB001549 As Decimal
    Public DB001550, DB001552, DB001554, DB001561, DB001562, DB001563, DB001564, DB001565, DB001566, DB001572, DB001573 As Decimal
    Public DB001574, DB001575, DB001576, DB001577, DB001578, DB001579, DB001580, DB001581, DB001582, DB001583, DB001592 As Decimal
    Public DB001593, DB001594, DB001595, DB001596, DB001597, DB001598, DB001599, DB001600, DB001601, DB001602, DB001603 As Decimal
    Public DB001611, DB001612, DB001615, DB001616, DB001617, DB001618, DB001619, DB001620, DB001631, DB001632, DB001651 As Decimal
    Public DB001652, DB001653, DB001654, DB001655, DB001656, DB001657, DB001659, DB001660, DB001661, DB001662, DB001663 As Decimal
    Public DB001704, DB001711, DB001742, DB001744, DB001746, DB001761, DB001762, DB001763, DB001764, DB001765, DB001766 As Decimal
    Public DB001771, DB001772, DB001773, DB001774, DB001775, DB001781, DB001782, DB001783, DB001784, DB001785, DB001786 As Decimal
    Public DB001A89, DB001B89 As Decimal
    Public DB001011, DB001341, DB001343, DB001345, DB001347, DB001349, DB001351, DB001390, DB001397, DB001411, DB001432 As Integer
    Public DB001434, DB001436, DB001462, DB001464, DB001484, DB001537, DB001551, DB001553, DB001571, DB001591, DB001614 As Integer
    Public DB001702, DB001703, DB001709, DB001710, DB001741, DB001743, DB001745 As Integer
    Public DB001010, DB001052, DB001123, DB001128, DB001323, DB001328, DB001444, DB001472, DB001682, DB001683, DB001706 As Boolean
    Public DB001713 As Boolean
    Public DB001008 As String = "", DB001009 As String = "", DB001051 As String = "", DB001085 As String = "", DB001125 As String = "", DB001285 As String = ""
    Public DB001325 As String = "", DB001377 As String = "", DB001378 As String = "", DB001403 As String = "", DB001415 As String = "", DB001424 As String = ""
    Public DB001425 As String = "", DB001426 As String = "", DB001427 As String = "", DB001443 As String = "", DB001466 As String = "", DB001473 As String = ""
    Public DB001486 As String = "", DB001493 As String = "", DB001494 As String = "", DB001495 As String = "", DB001519 As String = "", DB001525 As String = ""
    Public DB001526 As String = "", DB001536 As String = "", DB001613 As String = "", DB001658 As String = "", DB001681 As String = "", DB001701 As String = ""
    Public DB001705 As String = "", DB001707 As String = "", DB001708 As String = "", DB001712 As String = ""
    Public DB601005 As Integer
    Public DB601001 As Boolean
    Public DB601004 As String = ""
    Public DB602A07 As Decimal
    Public DB602005, DB602010 As Integer
    Public DB602008 As Boolean
    Public DB602001 As String = "", DB602004 As String = "", DB602B07 As String = ""
    Public DB603A07 As Decimal
    Public DB603005, DB603010 As Integer
    Public DB603008 As Boolean
    Public DB603001 As String = "", DB603004 As String = "", DB603B07 As String = ""
    Public DB604A07 As Decimal
    Public DB604005, DB604010 As Integer
    Public DB604008 As Boolean
    Public DB604001 As String = "", DB604004 As String = "", DB604B07 As String = ""
    Public DB605A07 As Decimal
    Public DB605005, DB605010 As Integer
    Public DB605008 As Boolean
    Public DB605001 As String = "", DB605004 As String = "", DB605B07 As String = ""
    Public DB606A07 As Decimal
    Public DB606005, DB606010 As Integer
    Public DB606008 As Boolean
    Public DB606001 As String = "", DB606004 As String = "", DB606B07 As String = ""
    Public DB607A07 As Decimal
    Public DB607005, DB607010 As Integer
    Public DB607008 As Boolean
    Public DB607001 As String = "", DB607004 As String = "", DB607B07 As String = ""
    Public DB608A07 As Decimal
    Public DB608005, DB608010 As Integer
    Public DB608008 As Boolean
    Public DB608001 As String = "", DB608004 As String = "", DB608B07 As String = ""
    Public DB609A07 As Decimal
    Public DB609005, DB609010 As Integer
    Public DB609008 As Boolean
    Public DB609001 As String = "", DB609004 As String = "", DB609B07 As String = ""
    Public DC001004, DC001005, DC001006, DC001012, DC001014, DC001015, DC001016, DC001018, DC001019, DC001020, DC001021 As Decimal
    Public DC001022, DC001023, DC001024, DC001025, DC001026, DC001027, DC001028, DC001029, DC001030, DC001031, DC001032 As Decimal
    Public DC001033, DC001034, DC001035, DC001036, DC001042, DC001045, DC001046, DC001047, DC001048, DC001053, DC001054 As Decimal
    Public DC001055, DC001056, DC001057, DC001058, DC001063, DC001064, DC001065, DC001066, DC001067, DC001068, DC001076 As Decimal
    Public DC001081, DC001082, DC001083, DC001084, DC001086, DC001092, DC001A13, DC001B13 As Decimal
    Public DC001002, DC001003, DC001007, DC001037, DC001049, DC001059, DC001069, DC001071, DC001085, DC001096 As Boolean
    Public DC001001 As String = "", DC001008 As String = "", DC001009 As String = "", DC001010 As String = "", DC001011 As String = "", DC001017 As String = ""
    Public DC001038 As String = "", DC001039 As String = "", DC001040 As String = "", DC001041 As String = "", DC001043 As String = "", DC001044 As String = ""
    Public DC001050 As String = "", DC001051 As String = "", DC001052 As String = "", DC001060 As String = "", DC001061 As String = "", DC001062 As String = ""
    Public DC001070 As String = "", DC001072 As String = "", DC001073 As String = "", DC001074 As String = "", DC001075 As String = "", DC001077 As String = ""
    Public DC001078 As String = "", DC001079 As String = "", DC001080 As String = "", DC001091 As String = "", DC001093 As String = "", DC001094 As String = ""
    Public DC001095 As String = ""
    Public DF001801, DF001802, DF001803, DF001804, DF001805, DF001806, DF001807, DF001808, DF001809, DF001810, DF001811 As Decimal
    Public DF001812, DF001813, DF001816, DF001817, DF001823, DF001824, DF001826, DF001827, DF001828, DF001830, DF001832 As Decimal
    Public DF001838, DF001839, DF001840, DF001842, DF001843, DF001844, DF001846, DF001847, DF001848, DF001849, DF001851 As Decimal
    Public DF001860, DF001861, DF001862, DF001864, DF001865, DF001866, DF001868, DF001869, DF001871, DF001874, DF001876 As Decimal
    Public DF001878, DF001881, DF001882, DF001884, DF001886, DF001888, DF001890, DF001891, DF001892, DF001893, DF001894 As Decimal
    Public DF001898, DF001899, DF001900, DF001901, DF001902, DF001903, DF001904, DF001905, DF001906, DF001907, DF001908 As Decimal
    Public DF001909, DF001910, DF001911, DF001913, DF001914, DF001917, DF001920, DF001A20, DF001A21, DF001A22, DF001A35 As Decimal
    Public DF001A36, DF001A37, DF001A57, DF001A58, DF001A59, DF001A75, DF001A83, DF001A96, DF001A97, DF001B20, DF001B21 As Decimal
    Public DF001B22, DF001B35, DF001B36, DF001B37, DF001B57, DF001B58, DF001B59, DF001B75, DF001B83 As Decimal
    Public DF001818, DF001854, DF001855, DF001889, DF001895 As Boolean
    Public DF001814 As String = "", DF001815 As String = "", DF001819 As String = "", DF001825 As String = "", DF001829 As String = "", DF001831 As String = ""
    Public DF001833 As String = "", DF001834 As String = "", DF001841 As String = "", DF001845 As String = "", DF001850 As String = "", DF001852 As String = ""
    Public DF001853 As String = "", DF001856 As String = "", DF001863 As String = "", DF001867 As String = "", DF001870 As String = "", DF001872 As String = ""
    Public DF001873 As String = "", DF001877 As String = "", DF001879 As String = "", DF001880 As String = "", DF001885 As String = "", DF001887 As String = ""
    Public DF001912 As String = "", DF001915 As String = "", DF001916 As String = "", DF001B96 As String = "", DF001B97 As String = ""
    Public DN001001 As String = "", DN001002 As String = "", DN001003 As String = "", DN001004 As String = "", DN001005 As String = "", DN001006 As String = ""
    Public DN001007 As String = "", DN001008 As String = "", DN001009 As String = "", DN001010 As String = "", DN001011 As String = "", DN001012 As String = ""
    Public DN001013 As String = "", DN001014 As String = "", DN001015 As String = "", DN001016 As String = "", DN001017 As String = "", DN001018 As String = ""
    Public DN001019 As String = "", DN001020 As String = "", DN001021 As String = "", DN001022 As String = "", DN001023 As String = "", DN001024 As String = ""
    Public DN001025 As String = "", DN001026 As String = "", DN001027 As String = "", DN001028 As String = "", DN001029 As String = "", DN001030 As String = ""
    Public DN001031 As String = "", DN001032 As String = "", DN001033 As String = "", DN001034 As String = "", DN001035 As String = "", DN001036 As String = ""
    Public DN001037 As String = "", DN001038 As String = "", DN001039 As String = "", DN001040 As String = "", DN001041 As String = "", DN001042 As String = ""
    Public DN001043 As String = "", DN001044 As String = "", DN001045 As String = "", DN001046 As String = "", DN001047 As String = "", DN001048 As String = ""
    Public DN001049 As String = "", DN001050 As String = "", DN001051 As String = "", DN001052 As String = "", DN001053 As String = "", DN001054 As String = ""

    ''' <summary>
    ''' The field globals of the chosen sections: G the DB, DC, DF and DN fields and ANNOTAZIONI, H
    ''' the AU fields, L the LB fields.
    ''' </summary>
    Private Function CampiQuadri(ByVal G As Boolean, ByVal H As Boolean, ByVal L As Boolean) As List(Of Reflection.FieldInfo)
        CampiQuadri = New List(Of Reflection.FieldInfo)
        For Each Campo As Reflection.FieldInfo In GetType(basModulo).GetFields()
            If (G AndAlso (Campo.Name Like "D[BCFN]###*" OrElse Campo.Name = "ANNOTAZIONI")) OrElse (H AndAlso Campo.Name Like "AU###*") OrElse (L AndAlso Campo.Name Like "LB###*") Then CampiQuadri.Add(Campo)
        Next
    End Function

    ''' <summary>
    ''' Empties the field globals of the chosen sections (0, False or ""), and with Anagrafica the
    ''' payee's data in Dato.
    ''' </summary>
    Public Sub SvuotaDati(ByVal G As Boolean, ByVal H As Boolean, ByVal L As Boolean, ByVal Anagrafica As Boolean)
        For Each Campo As Reflection.FieldInfo In CampiQuadri(G, H, L)
            Campo.SetValue(Nothing, If(Campo.FieldType Is GetType(String), "", Activator.CreateInstance(Campo.FieldType)))
        Next
        If Anagrafica Then
            For i As Integer = 0 To UBound(Dato)
                Dato(i) = ""
            Next
            ' The flags (sections, anomaly, Schumacker, confirmation) and module counts are read as values.
            For Each i As Integer In {22, 23, 24, 32, 35, 38}
                Dato(i) = False
            Next
            Dato(26) = 0 : Dato(27) = 0 : Dato(36) = 0
        End If
    End Sub

    ''' <summary>
    ''' Loads the field globals of the chosen sections from frmModello's rows for the payee
    ''' Progressivo and module number nX of each section (H from dsH, G from dsG1 to dsG4, L from
    ''' dsL), the reverse of CreaRecordH/G1-G4/L. A module with no row leaves its fields empty.
    ''' </summary>
    Public Sub RiempiDatiHGL(ByVal Progressivo As Long, ByVal H As Boolean, ByVal nH As Long, ByVal G As Boolean, ByVal nG As Long, ByVal L As Boolean, ByVal nL As Long)
        Dim Moduli As New Dictionary(Of DataTable, Long)
        SvuotaDati(G, H, L, False)
        If H Then Moduli.Add(frmModello.dsH.Tables("H"), nH)
        If G Then
            Moduli.Add(frmModello.dsG1.Tables("G1"), nG)
            Moduli.Add(frmModello.dsG2.Tables("G2"), nG)
            Moduli.Add(frmModello.dsG3.Tables("G3"), nG)
            Moduli.Add(frmModello.dsG4.Tables("G4"), nG)
        End If
        If L Then Moduli.Add(frmModello.dsL.Tables("L"), nL)
        Dim Campi As List(Of Reflection.FieldInfo) = CampiQuadri(G, H, L)
        For Each Modulo As KeyValuePair(Of DataTable, Long) In Moduli
            For Each Riga As DataRow In Modulo.Key.Select("PROGRESSIVO=" & Progressivo & " AND MODULO=" & Modulo.Value)
                For Each Campo As Reflection.FieldInfo In Campi
                    If Modulo.Key.Columns.Contains(Campo.Name) AndAlso Not IsDBNull(Riga(Campo.Name)) Then Campo.SetValue(Nothing, CTypeDynamic(Riga(Campo.Name), Campo.FieldType))
                Next
            Next
        Next
    End Sub

    ''' <summary>
    ''' True for "X" (the Si/No fields of the CSV files), False for anything else.
    ''' </summary>
    Public Function DaXABoolean(ByVal Valore As String) As Boolean
        Return UCase(Trim(Valore)) = "X"
    End Function

    ''' <summary>
    ''' The start of a DELETE statement for the archive's server (setting CU2024\Costanti\TipoServer,
    ''' TipoServer when unset): "DELETE * FROM " for Access, "DELETE FROM " for SQL Server and SQLite.
    ''' </summary>
    Public Function strDELETE(ByVal TipoServer As String) As String
        If UCase(GetSetting("CU2024", "Costanti", "TipoServer", TipoServer)) = "ACCESS" Then Return "DELETE * FROM "
        Return "DELETE FROM "
    End Function

    ''' <summary>
    ''' A date literal for an SQL text on the given server, written in Formato whatever the culture:
    ''' #01/31/2023# for Access, '01/31/2023' for the others.
    ''' </summary>
    Public Function DQ(ByVal Data As Date, ByVal Formato As String, ByVal TipoServer As String) As String
        Dim Testo As String = Data.ToString(Formato, Globalization.CultureInfo.InvariantCulture)
        If UCase(TipoServer) = "ACCESS" Then Return "#" & Testo & "#"
        Return "'" & Testo & "'"
    End Function

    ''' <summary>
    ''' Opens a file or a web address with the program the desktop associates with it.
    ''' </summary>
    Public Sub ApriLink(ByVal Percorso As String)
        On Error GoTo Errore
        Percorso = Percorso.Replace("\"c, IO.Path.DirectorySeparatorChar)
        ' Mono's shell open never reaches the desktop's opener, so on Linux xdg-open is called by name.
        If Environment.OSVersion.Platform = PlatformID.Unix Then
            Process.Start(New ProcessStartInfo("xdg-open", """" & Percorso & """") With {.UseShellExecute = False})
        Else
            Process.Start(Percorso)
        End If
        Exit Sub
Errore:
        GestioneERRORE(Err.Number, Err.Description, "ApriLink", False)
    End Sub

    ''' <summary>
    ''' Opens BaseAbaco on the Abaco archive: the file Abaco.db in the program folder of AbacoUI or,
    ''' when AbacoUI is not installed, of AbaAziendale (setting Costanti\CartellaProgramma). False
    ''' when there is none or it does not open.
    ''' </summary>
    Public Function ApriDBAbaco() As Boolean
        On Error GoTo Errore
        Dim Programma As String = "AbaAziendale"
        If GetSetting("AbacoUI", "Costanti", "CartellaProgramma", "") <> "" Then Programma = "AbacoUI"
        Dim Cartella As String = GetSetting(Programma, "Costanti", "CartellaProgramma", "")
        If Cartella = "" OrElse Not IO.File.Exists(IO.Path.Combine(Cartella, "Abaco.db")) Then Return False
        BaseAbaco = New ADODB.Connection
        BaseAbaco.ConnectionString = "Data Source=" & IO.Path.Combine(Cartella, "Abaco.db")
        BaseAbaco.Open()
        Return True
Errore:
        Return False
    End Function

    ' Places 7, 8, 10, 11, 13, 14 and 15 of a tax code may hold these letters for the digits 0 to 9
    ' (omocodia).
    Private Const Omocodia As String = "LMNPQRSTUV"

    ''' <summary>
    ''' A 16-character tax code in capitals with the omocodia letters turned back into digits, or ""
    ''' for any other length.
    ''' </summary>
    Private Function CFSenzaOmocodia(ByVal CF As String) As String
        Dim c() As Char = UCase(Trim(CF)).ToCharArray()
        If c.Length <> 16 Then Return ""
        For Each i As Integer In {6, 7, 9, 10, 12, 13, 14}
            If InStr(Omocodia, c(i)) > 0 Then c(i) = ChrW(47 + InStr(Omocodia, c(i)))
        Next
        Return New String(c)
    End Function

    ''' <summary>
    ''' Checks an Italian tax code: a person's 16 characters (with omocodia letters allowed where
    ''' digits go) and their control letter, or a body's 11 digits, which follow the VAT rule.
    ''' </summary>
    Public Function CheckCodFiscale(ByVal CF As String) As Boolean
        CF = UCase(Trim(CF))
        If CF Like "###########" Then Return CheckPartitaIVA(CF, "IT")
        If Not CF Like "[A-Z][A-Z][A-Z][A-Z][A-Z][A-Z][0-9LMNPQRSTUV][0-9LMNPQRSTUV][ABCDEHLMPRST][0-9LMNPQRSTUV][0-9LMNPQRSTUV][A-Z][0-9LMNPQRSTUV][0-9LMNPQRSTUV][0-9LMNPQRSTUV][A-Z]" Then Return False
        ' Values of the characters in odd places, by letter (a digit counts as the letter in its
        ' place: 0 as A, 1 as B ...); in even places a character is worth its place (A or 0 is 0).
        Dim Dispari() As Integer = {1, 0, 5, 7, 9, 13, 15, 17, 19, 21, 2, 4, 18, 20, 11, 3, 6, 8, 12, 14, 16, 10, 22, 25, 24, 23}
        Dim Somma As Integer = 0
        For i As Integer = 0 To 14
            Dim k As Integer = If(Char.IsDigit(CF(i)), AscW(CF(i)) - 48, AscW(CF(i)) - 65)
            Somma += If(i Mod 2 = 0, Dispari(k), k)
        Next
        Return CF(15) = ChrW(65 + Somma Mod 26)
    End Function

    ''' <summary>
    ''' Checks an Italian VAT number: 11 digits, the last being the check digit of the first ten.
    ''' Paese is "IT" at every call; no other country's rule is known here.
    ''' </summary>
    Public Function CheckPartitaIVA(ByVal PIVA As String, ByVal Paese As String) As Boolean
        PIVA = Trim(PIVA)
        If Not PIVA Like "###########" Then Return False
        Dim Somma As Integer = 0
        For i As Integer = 0 To 9
            Dim c As Integer = AscW(PIVA(i)) - 48
            ' The digits in even places are doubled, less 9 when that passes 9.
            If i Mod 2 = 1 Then c = If(c * 2 > 9, c * 2 - 9, c * 2)
            Somma += c
        Next
        Return (10 - Somma Mod 10) Mod 10 = AscW(PIVA(10)) - 48
    End Function

    ''' <summary>
    ''' The birth date in a tax code as dd/MM/yyyy ("" when it holds none). The year has two
    ''' digits: one past the current year is taken from the last century.
    ''' </summary>
    Public Function DataNascitaDaCodiceFicale(ByVal CF As String) As String
        CF = CFSenzaOmocodia(CF)
        If Not CF Like "??????##[ABCDEHLMPRST]##*" Then Return ""
        Dim Anno As Integer = 2000 + CInt(Mid(CF, 7, 2))
        If Anno > Year(Today) Then Anno -= 100
        Dim Mese As Integer = InStr("ABCDEHLMPRST", Mid(CF, 9, 1))
        ' Women have 40 added to the day.
        Dim Giorno As Integer = CInt(Mid(CF, 10, 2)) Mod 40
        If Giorno < 1 OrElse Giorno > Date.DaysInMonth(Anno, Mese) Then Return ""
        Return Format(Giorno, "00") & "/" & Format(Mese, "00") & "/" & Anno
    End Function

    ''' <summary>
    ''' "F" when the tax code's day is over 40, "M" otherwise, "" for no tax code.
    ''' </summary>
    Public Function SessoDaCodiceFiscale(ByVal CF As String) As String
        CF = CFSenzaOmocodia(CF)
        If Not CF Like "?????????##*" Then Return ""
        Return If(CInt(Mid(CF, 10, 2)) > 40, "F", "M")
    End Function

    ''' <summary>
    ''' The place of birth in a tax code (places 12 to 15): the Italian comune with that cadastral
    ''' code, or for a Z code the foreign state; "" when unknown.
    ''' </summary>
    Public Function ComuneNascitaDaCodiceFiscale(ByVal CF As String) As String
        Dim Codice As String = Mid(CFSenzaOmocodia(CF), 12, 4)
        If Codice = "" Then Return ""
        If Left(Codice, 1) = "Z" Then Return NomeStatoEsteroDaCF(Codice)
        Return CercaComune("COMUNE", "CODICE", Codice)
    End Function

    ''' <summary>
    ''' The province (two letters) of a comune, "" when the name is not in the comuni table.
    ''' </summary>
    Public Function ProvinciaDaComune(ByVal Comune As String) As String
        Return CercaComune("PROVINCIA", "COMUNE", NomeComune(Comune))
    End Function

    ''' <summary>
    ''' The cadastral code of a comune (H501 for ROMA), "" when the name is not in the comuni table.
    ''' </summary>
    Public Function CodiceComuneDaComune(ByVal Comune As String) As String
        Return CercaComune("CODICE", "COMUNE", NomeComune(Comune))
    End Function

    ''' <summary>
    ''' A comune's name as the table holds it: in capitals, an accented vowel as the vowel and an
    ''' apostrophe (Forlì gives FORLI').
    ''' </summary>
    Private Function NomeComune(ByVal Nome As String) As String
        NomeComune = UCase(Trim(Nome))
        For Each Vocale As Char In "ÀÈÉÌÒÙ"
            NomeComune = Replace(NomeComune, Vocale, Mid("AEEIOU", InStr("ÀÈÉÌÒÙ", Vocale), 1) & "'")
        Next
    End Function

    ''' <summary>
    ''' Campo of the first row of the comuni table (_COMUNI in Base) whose Chiave is Valore.
    ''' </summary>
    Private Function CercaComune(ByVal Campo As String, ByVal Chiave As String, ByVal Valore As String) As String
        Dim rs As ADODB.Recordset = ApriTabella("SELECT " & Campo & " FROM _COMUNI WHERE " & Chiave & "=?", Valore)
        CercaComune = ""
        If Not rs.EOF Then CercaComune = rs.Fields(Campo).Value
        rs.Close()
    End Function

    ''' <summary>
    ''' A command on Base with Valori as its ? parameters in order.
    ''' </summary>
    Public Function Comando(ByVal Sql As String, ParamArray Valori() As Object) As ADODB.Command
        Dim cmd As New ADODB.Command
        cmd.ActiveConnection = Base
        cmd.CommandText = Sql
        For Each Valore As Object In Valori
            cmd.Parameters.Append(cmd.CreateParameter("p", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, Math.Max(1, Len(CStr(Valore))), Valore))
        Next
        Return cmd
    End Function

    Public Function ApriTabella(ByVal Sql As String, ParamArray Valori() As Object) As ADODB.Recordset
        Dim Rs As New ADODB.Recordset
        Rs.Open(Comando(Sql, Valori), , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Return Rs
    End Function

    ''' <summary>
    ''' Saves a company in AB_AZIENDE and leaves its CodiceAz in CodAnaAzienda. The company is the
    ''' open one (CodAnaAzienda), else an Abaco company by its Abaco code, which it keeps as its own
    ''' CodiceAz because its Abaco movements are read by it, else the non-Abaco company with the
    ''' same tax code; with none of these a new row is added, with the next free code CU00001,
    ''' CU00002 ... for a non-Abaco company.
    ''' </summary>
    Public Sub SalvaAB_AZIENDE(ByVal CF As String, ByVal Persona As Boolean, ByVal COGNOME As String, ByVal NOME As String, ByVal RS As String,
                               ByVal COMUNE As String, ByVal PR As String, ByVal CAP As String, ByVal INDIRIZZO As String, ByVal TEL_FAX As String,
                               ByVal EMAIL As String, ByVal CODICEATTIVITA As String, ByVal CODICESEDE As String, ByVal RCF As String,
                               ByVal RCODICECARICA As String, ByVal RCOGNOME As String, ByVal RNOME As String, ByVal RCFRS As String,
                               ByVal INTCF As String, ByVal RCASIPARTICOLARI As Boolean, ByVal CFSOSTSUBENTR As String, ByVal ABACO As Boolean,
                               ByVal CodiceAbaco As String)
        Dim Campi() As String = {"CF", "Persona", "COGNOME", "NOME", "RS", "COMUNE", "PR", "CAP", "INDIRIZZO", "TEL_FAX", "EMAIL", "CODICEATTIVITA",
                                 "CODICESEDE", "RCF", "RCODICECARICA", "RCOGNOME", "RNOME", "RCFRS", "INTCF", "RCASIPARTICOLARI", "CFSOSTSUBENTR", "ABACO"}
        Dim Valori() As Object = {CF, Persona, COGNOME, NOME, RS, COMUNE, PR, CAP, INDIRIZZO, TEL_FAX, EMAIL, CODICEATTIVITA,
                                  CODICESEDE, RCF, RCODICECARICA, RCOGNOME, RNOME, RCFRS, INTCF, RCASIPARTICOLARI, CFSOSTSUBENTR, ABACO}
        Dim rsAz As New ADODB.Recordset
        Dim CodiceAz As String = CodAnaAzienda

        If CodiceAz = "" AndAlso ABACO Then CodiceAz = CodiceAbaco
        If CodiceAz = "" AndAlso Trim(CF) <> "" Then
            rsAz.Open(Comando("SELECT * FROM AB_AZIENDE WHERE CF=? AND ABACO=0", CF), , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        Else
            rsAz.Open(Comando("SELECT * FROM AB_AZIENDE WHERE CodiceAz=?", CodiceAz), , ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        End If
        If rsAz.EOF Then
            If CodiceAz = "" Then CodiceAz = NuovoCodiceAz()
            rsAz.AddNew()
            rsAz.Fields("CodiceAz").Value = CodiceAz
        Else
            CodiceAz = rsAz.Fields("CodiceAz").Value
        End If
        For i As Integer = 0 To UBound(Campi)
            rsAz.Fields(Campi(i)).Value = Valori(i)
        Next
        rsAz.Update()
        rsAz.Close()
        CodAnaAzienda = CodiceAz
    End Sub

    ''' <summary>
    ''' The code after the highest CUnnnnn in AB_AZIENDE (CU00001 when there is none).
    ''' </summary>
    Private Function NuovoCodiceAz() As String
        Dim rs As New ADODB.Recordset
        Dim Ultimo As Long = 0
        rs.Open("SELECT CodiceAz FROM AB_AZIENDE", Base, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)
        Do While Not rs.EOF
            Dim Codice As String = rs.Fields("CodiceAz").Value & ""
            If Codice Like "CU#####" Then Ultimo = Math.Max(Ultimo, CLng(Mid(Codice, 3)))
            rs.MoveNext()
        Loop
        rs.Close()
        Return "CU" & Format(Ultimo + 1, "00000")
    End Function

    ''' <summary>
    ''' Sets up the print preview of a list: landscape pages when Orizzontale.
    ''' </summary>
    Public Sub ImpostaAnteprimaListe(ByVal ps As DevExpress.XtraPrinting.PrintingSystemBase, ByVal Orizzontale As Boolean)
        ps.PageSettings.Landscape = Orizzontale
    End Sub

    ''' <summary>
    ''' Asks the maker's update site for the latest release of CU2024 and tells when it is newer
    ''' than the one installed (setting CU2024\Costanti\Rel); unless SoloSeNuova, it also tells when
    ''' there is none.
    ''' </summary>
    Public Sub ControlloAggiornamentoSito(ByVal SoloSeNuova As Boolean)
        On Error GoTo Errore
        Dim Rel As String = GetSetting("CU2024", "Costanti", "Rel", "1.0.0")
        Dim Ultima As String = New ZallaFenAggiornamento.clsAggiornamento().UltimaRelease("CU2024", Rel)
        If New Version(Ultima) > New Version(Rel) Then
            MsgBox("È disponibile la release " & Ultima & " di CU2024 (installata: " & Rel & ").", MsgBoxStyle.Information, "Aggiornamento")
        ElseIf Not SoloSeNuova Then
            MsgBox("CU2024 è aggiornato: release " & Rel & ".", MsgBoxStyle.Information, "Aggiornamento")
        End If
        Exit Sub
Errore:
        GestioneERRORE(Err.Number, Err.Description, "ControlloAggiornamentoSito", False)
    End Sub

    ''' <summary>
    ''' The licence of this copy: the key read from the protection device, checked with the copy's
    ''' registration code.
    ''' </summary>
    Private Function Licenza() As SKeyLicenzaCU2024.SKeyLicenzaCU2024.clsControlloLicenza
        Return New SKeyLicenzaCU2024.SKeyLicenzaCU2024.clsControlloLicenza(SKeyLicenze.clsSKey.LeggiChiave("CU2024"), RegistrazioneCU2024.modRegistrazione.CodiceRegistrazione("CU2024"))
    End Function

    ''' <summary>
    ''' True for the demo version (no valid licence): the models are not printed.
    ''' </summary>
    Public Function VersioneDemo() As Boolean
        Return Not Licenza().LicenzaValida()
    End Function

    ''' <summary>
    ''' True when a valid licence covers more than one company.
    ''' </summary>
    Public Function VersioneMultiaziendale() As Boolean
        Dim Lic As SKeyLicenzaCU2024.SKeyLicenzaCU2024.clsControlloLicenza = Licenza()
        Return Lic.LicenzaValida() AndAlso Lic.Multiaziendale()
    End Function
End Module

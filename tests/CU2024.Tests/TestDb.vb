' Test helpers shared by the test classes: new archives made from the shipped scripts, rows and values of a query,
' the program's default forms and their members reached by name, and Dialoghi, which answers the dialogs the code opens.
Imports System.IO
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports System.Windows.Forms

Module TestDb
    Private Const Membri As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    ' The checkout's root: the first folder above the test assembly that holds CU2024.sln.
    Function RepoRoot() As String
        Dim d As New DirectoryInfo(Path.GetDirectoryName(GetType(TestDb).Assembly.Location))
        Do Until File.Exists(Path.Combine(d.FullName, "CU2024.sln"))
            d = d.Parent
        Loop
        Return d.FullName
    End Function

    ' Runs a script of the checkout on Cn, statement by statement (each ends with ";" at a line end).
    Sub EseguiScript(Cn As ADODB.Connection, ParamArray Percorso() As String)
        For Each Istruzione As String In Regex.Split(File.ReadAllText(Path.Combine(RepoRoot(), Path.Combine(Percorso))), ";[ \t\r]*$", RegexOptions.Multiline)
            If Istruzione.Trim() <> "" Then Cn.Execute(Istruzione)
        Next
    End Sub

    ' Creates a new database file in the temp folder from the program's Database/CU2024.sql and Comuni.sql and
    ' returns its path.
    Function CreateDatabase() As String
        Dim dbFile As String = Path.Combine(Path.GetTempPath(), "CU2024_" & Guid.NewGuid().ToString("N") & ".db")
        Dim cn As New ADODB.Connection With {.ConnectionString = ConnectionString(dbFile)}
        cn.Open()
        For Each Script As String In {"CU2024.sql", "Comuni.sql"}
            EseguiScript(cn, "001_CU2024", "src", "Database", Script)
        Next
        cn.Close()
        Return dbFile
    End Function

    Function ConnectionString(dbFile As String) As String
        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dbFile
    End Function

    ' Opens the database file as basModulo.Base.
    Sub ApriBase(dbFile As String)
        basModulo.Base = New ADODB.Connection With {.ConnectionString = ConnectionString(dbFile)}
        basModulo.Base.Open()
    End Sub

    ' An Abaco archive made from stubs/Abaco/Abaco.sql, Abaco.db in a new temp folder (Cartella), left open.
    Function ArchivioAbaco(ByRef Cartella As String) As ADODB.Connection
        Cartella = Path.Combine(Path.GetTempPath(), "CU2024_Abaco_" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Cartella)
        ArchivioAbaco = New ADODB.Connection With {.ConnectionString = ConnectionString(Path.Combine(Cartella, "Abaco.db"))}
        ArchivioAbaco.Open()
        EseguiScript(ArchivioAbaco, "stubs", "Abaco", "Abaco.sql")
    End Function

    ' Adds a row to Tabella from column name and value pairs.
    Sub Aggiungi(Cn As ADODB.Connection, Tabella As String, ParamArray Valori() As Object)
        Dim Rs As New ADODB.Recordset
        Rs.Open("SELECT * FROM " & Tabella, Cn, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockOptimistic)
        Rs.AddNew()
        For i As Integer = 0 To UBound(Valori) Step 2
            Rs.Fields(CStr(Valori(i))).Value = Valori(i + 1)
        Next
        Rs.Update()
        Rs.Close()
    End Sub

    ' The first column of a query on Base, as text, one value a row.
    Function Valori(Sql As String) As List(Of String)
        Dim Rs As New ADODB.Recordset
        Valori = New List(Of String)
        Rs.Open(Sql, basModulo.Base, ADODB.CursorTypeEnum.adOpenKeyset, ADODB.LockTypeEnum.adLockReadOnly)
        Do While Not Rs.EOF
            For Each Campo As ADODB.Field In Rs.Fields
                Valori.Add(Campo.Value & "")
                Exit For
            Next
            Rs.MoveNext()
        Loop
        Rs.Close()
    End Function

    ' The rows of one of frmModello's sections (dsD, dsH ...), by payee and module.
    Function Vive(ds As DataSet) As DataRow()
        Return ds.Tables(0).Select("", If(ds.Tables(0).Columns.Contains("MODULO"), "PROGRESSIVO, MODULO", "PROGRESSIVO"))
    End Function

    ' A property (a form's control) of an object, private ones too.
    Function Membro(Oggetto As Object, Nome As String) As Object
        Return Oggetto.GetType().GetProperty(Nome, Membri).GetValue(Oggetto)
    End Function

    ' Runs a method of an object, private ones too.
    Function Invoca(Oggetto As Object, Nome As String, ParamArray Argomenti() As Object) As Object
        Return Oggetto.GetType().GetMethod(Nome, Membri).Invoke(Oggetto, Argomenti)
    End Function

    ' The program's default instances (My.Forms).
    Function Forms() As Object
        Return GetType(frmModello).Assembly.GetType("CU2024.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
    End Function

    ReadOnly Property Modello As frmModello
        Get
            Return Forms().GetType().GetProperty("frmModello").GetValue(Forms())
        End Get
    End Property

    ' Disposes the default frmModello (without its save prompt) and the screens the model opens.
    Sub Chiudi()
        Dim Campo As FieldInfo = Forms().GetType().GetField("m_frmModello", Membri)
        If Campo IsNot Nothing AndAlso Campo.GetValue(Forms()) IsNot Nothing Then GetType(frmModello).GetField("ControllaUscita", Membri).SetValue(Modello, False)
        For Each Nome In {"frmModello", "frmGestioneModello", "frmInvioTelematico"}
            Forms().GetType().GetProperty(Nome).SetValue(Forms(), Nothing)
        Next
    End Sub

    ' Saves the open model with frmModello's own Salva and returns its ID.
    Function SalvaModello() As Long
        Invoca(Modello, "Salva")
        Return CLng(Membro(Modello, "lblID").Text)
    End Function

    ' Opens model id (0 = new) of type tipo in the default frmModello as frmGestioneModello does, and shows it.
    Function ApriModello(id As Long, Optional tipo As String = "0") As frmModello
        Chiudi()
        Modello.CreaColonne(tipo, 0)
        Modello.RichiamaModelloEsistente(id)
        Modello.Show()
        Application.DoEvents()
        Return Modello
    End Function
End Module

''' <summary>
''' A new archive, opened as basModulo.Base, for the tests of a class.
''' </summary>
Public Class ArchivioDiProva
    Implements IDisposable
    Private ReadOnly Archivio As String = CreateDatabase()

    Public Sub New()
        ApriBase(Archivio)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        basModulo.Base.Close()
        File.Delete(Archivio)
    End Sub
End Class

''' <summary>
''' Answers, from a timer on the test's thread, the dialogs the code opens while it lives: each message box is
''' noted ("title: text") and answered with the button Risposta gives for its text (Yes, or the first button where
''' there is none); any other modal form goes once to Altre.
''' </summary>
Public Class Dialoghi
    Implements IDisposable
    Public ReadOnly Messaggi As New List(Of String)
    Public Risposta As Func(Of String, String) = Function(Testo) "Yes"
    Public Altre As Action(Of Form)
    Private ReadOnly Visti As New HashSet(Of Form)
    Private WithEvents Orologio As New Timer With {.Interval = 50}

    Public Sub New(Optional Altre As Action(Of Form) = Nothing)
        Me.Altre = Altre
        Orologio.Start()
    End Sub

    Private Sub Orologio_Tick(sender As Object, e As EventArgs) Handles Orologio.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Not f.Visible Then Continue For
            Dim Testo As FieldInfo = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            If Testo IsNot Nothing Then
                Messaggi.Add(f.Text & ": " & CStr(Testo.GetValue(f)))
                Dim Pulsanti As List(Of Button) = Controlli(f).OfType(Of Button)().ToList()
                Dim Scelta As String = Risposta(CStr(Testo.GetValue(f)))
                Dim b As Button = Pulsanti.FirstOrDefault(Function(x) x.Text.Replace("&", "") = Scelta)
                If b Is Nothing Then b = Pulsanti(0)
                b.PerformClick()
            ElseIf Altre IsNot Nothing AndAlso f.Modal AndAlso Visti.Add(f) Then
                Altre(f)
            End If
        Next
    End Sub

    ' The answer to a file dialog: Percorso typed as the file name, then its Open or Save button.
    Public Shared Function ScegliFile(Percorso As String) As Action(Of Form)
        Return Sub(f)
                   Controlli(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = Percorso
                   Controlli(f).OfType(Of Button)().First(Function(b) {"Open", "Save"}.Contains(b.Text.Replace("&", ""))).PerformClick()
               End Sub
    End Function

    Public Shared Iterator Function Controlli(c As Control) As IEnumerable(Of Control)
        For Each Figlio As Control In c.Controls
            Yield Figlio
            For Each n In Controlli(Figlio)
                Yield n
            Next
        Next
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Orologio.Dispose()
    End Sub
End Class

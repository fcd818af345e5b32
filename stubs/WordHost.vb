' Stand-in for Microsoft Word and the VSTO runtime, which this machine lacks: Word's object model
' (only the members the add-in calls) and the Sub Main that plays Word. It opens the document named
' on the command line (a plain text file), starts the add-in and shows a window with the document's
' name, text, document variables and bookmarks, and the add-in's ribbon; an error that the add-in
' lets through shows as a message, and the window stays usable.

Namespace Microsoft.Office.Interop.Word

    Public Class Application
        Private ReadOnly _Werte As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Public ReadOnly Property Documents As New Documents(Me)
        Public Property ActiveDocument As Document

        ' The add-in's key/value store
        Public Property Item(ByVal Key As String) As Object
            Get
                If _Werte.ContainsKey(Key) Then Return _Werte(Key)
                Return Nothing
            End Get
            Set(ByVal value As Object)
                _Werte(Key) = value
            End Set
        End Property
    End Class

    Public Class Task
    End Class

    Public Class Documents
        Inherits List(Of Document)
        Private ReadOnly _Application As Application

        Public Sub New(ByVal app As Application)
            _Application = app
        End Sub

        Public Function Open(ByVal FileName As Object) As Document
            Dim doc As New Document()
            doc.FullName = System.IO.Path.GetFullPath(CStr(FileName))
            ' Open reads the file as plain text with ReadAllText, so the document's text is the
            ' file's raw characters, where Word would parse a .docx or other format.
            doc.Content.Text = System.IO.File.ReadAllText(doc.FullName)
            Add(doc)
            _Application.ActiveDocument = doc
            Return doc
        End Function
    End Class

    Public Class Document
        ''' <summary>
        ''' Word's Document object has no Changed event; this stub raises it after each change to
        ''' the text, a variable value or a bookmark, and the host window redraws on it.
        ''' </summary>
        Public Event Changed As EventHandler
        Public Property FullName As String = ""
        Public ReadOnly Property Content As Range
        Public ReadOnly Property Variables As Variables
        Public ReadOnly Property Bookmarks As Bookmarks

        Public Sub New()
            Content = New Range(Me)
            Variables = New Variables(Me)
            Bookmarks = New Bookmarks(Me)
        End Sub

        Public ReadOnly Property Name As String
            Get
                Return System.IO.Path.GetFileName(FullName)
            End Get
        End Property

        Public ReadOnly Property Path As String
            Get
                Return System.IO.Path.GetDirectoryName(FullName)
            End Get
        End Property

        Public Function Range(Optional ByVal Start As Object = Nothing, Optional ByVal [End] As Object = Nothing) As Range
            Dim r As New Range(Me)
            Dim s As Integer = If(Start Is Nothing, 0, CInt(Start))
            Dim en As Integer = If([End] Is Nothing, Content.Text.Length, Math.Min(CInt([End]), Content.Text.Length))
            r.Start = s
            r.End = en
            Return r
        End Function

        Friend Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class Range
        Private ReadOnly _Document As Document
        Private _Text As String = ""
        Public Property Start As Integer
        Public Property [End] As Integer = -1

        Public Sub New(ByVal doc As Document)
            _Document = doc
        End Sub

        Public Property Text As String
            Get
                If Me Is _Document.Content Then Return _Text
                Dim t As String = _Document.Content.Text
                Dim s As Integer = Math.Min(Start, t.Length)
                Return t.Substring(s, Math.Max(0, Math.Min([End], t.Length) - s))
            End Get
            Set(ByVal value As String)
                If Me Is _Document.Content Then
                    _Text = value
                Else
                    Dim t As String = _Document.Content.Text
                    Dim s As Integer = Math.Min(Start, t.Length)
                    Dim e As Integer = Math.Max(s, Math.Min([End], t.Length))
                    _Document.Content.Text = t.Substring(0, s) & value & t.Substring(e)
                    [End] = s + value.Length
                End If
                _Document.OnChanged()
            End Set
        End Property
    End Class

    Public Class Variable
        Private ReadOnly _Document As Document
        Private _Value As String
        Public Property Name As String

        Public Sub New(ByVal doc As Document)
            _Document = doc
        End Sub

        Public Property Value As String
            Get
                Return _Value
            End Get
            Set(ByVal value As String)
                _Value = value
                _Document.OnChanged()
            End Set
        End Property
    End Class

    Public Class Variables
        Inherits List(Of Variable)
        Private ReadOnly _Document As Document

        Public Sub New(ByVal doc As Document)
            _Document = doc
        End Sub

        Public Overloads Function Add(ByVal Name As String, Optional ByVal Value As Object = Nothing) As Variable
            Dim v As New Variable(_Document) With {.Name = Name}
            MyBase.Add(v)
            v.Value = CStr(Value)
            Return v
        End Function

        Default Public Overloads ReadOnly Property Item(ByVal Index As Object) As Variable
            Get
                If TypeOf Index Is String Then Return Find(Function(v) String.Equals(v.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
                Return MyBase.Item(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class Bookmark
        Public Property Name As String
        Public Property Range As Range
    End Class

    Public Class Bookmarks
        Inherits List(Of Bookmark)
        Private ReadOnly _Document As Document

        Public Sub New(ByVal doc As Document)
            _Document = doc
        End Sub

        Public Overloads Function Add(ByVal Name As String, Optional ByVal Range As Object = Nothing) As Bookmark
            Dim b As Bookmark = Item(Name)
            If b Is Nothing Then
                b = New Bookmark With {.Name = Name}
                MyBase.Add(b)
            End If
            b.Range = If(CType(Range, Range), _Document.Range(0, 0))
            _Document.OnChanged()
            Return b
        End Function

        Public Overloads Function Exists(ByVal Name As String) As Boolean
            Return Item(Name) IsNot Nothing
        End Function

        Default Public Overloads ReadOnly Property Item(ByVal Index As Object) As Bookmark
            Get
                ' A name with no bookmark gives Nothing in this stub, unlike Word, where asking
                ' Bookmarks for a missing name raises an error; Exists and Add here rely on that
                ' Nothing.
                If TypeOf Index Is String Then Return Find(Function(b) String.Equals(b.Name, CStr(Index), StringComparison.OrdinalIgnoreCase))
                Return MyBase.Item(CInt(Index) - 1)
            End Get
        End Property
    End Class

End Namespace

Public Module WordHost

    ' Plays Word: opens the document, starts the add-in and shows the window with its ribbon.
    <STAThread>
    Public Sub Main(ByVal args As String())
        System.Windows.Forms.Application.EnableVisualStyles()
        ' Word reports an error that an add-in lets through and goes on
        AddHandler System.Windows.Forms.Application.ThreadException, Sub(s, e) MessageBox.Show(e.Exception.Message, "Word")
        Dim Fenster As Form = Starten(If(args.Length > 0, args(0), Nothing))
        System.Windows.Forms.Application.Run(Fenster)
    End Sub

    Public Function Starten(ByVal Dateiname As String) As Form
        Dim Word As New Microsoft.Office.Interop.Word.Application()
        If Dateiname IsNot Nothing Then Word.Documents.Open(Dateiname)
        Dim AddIn As New ThisAddIn()
        AddIn.Application = Word
        AddIn.ThisAddIn_Startup(AddIn, EventArgs.Empty)
        Return New WordFenster(Word, Globals.Ribbons.QuerierRibbon)
    End Function

    Private Class WordFenster
        Inherits Form
        Private ReadOnly _Word As Microsoft.Office.Interop.Word.Application
        Private ReadOnly _Text As New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill, .ScrollBars = ScrollBars.Both}
        Private ReadOnly _Liste As New ListBox With {.Dock = DockStyle.Right, .Width = 320}

        Public Sub New(ByVal Word As Microsoft.Office.Interop.Word.Application, ByVal Ribbon As Control)
            _Word = Word
            Size = New Size(1000, 700)
            Controls.Add(_Text)
            Controls.Add(_Liste)
            Ribbon.Dock = DockStyle.Top
            Controls.Add(Ribbon)
            If Word.ActiveDocument IsNot Nothing Then AddHandler Word.ActiveDocument.Changed, Sub() Anzeigen()
            Anzeigen()
        End Sub

        Private Sub Anzeigen()
            Dim Doc As Microsoft.Office.Interop.Word.Document = _Word.ActiveDocument
            Text = If(Doc Is Nothing, "Word", Doc.Name & " - Word")
            _Liste.Items.Clear()
            If Doc Is Nothing Then Return
            _Text.Text = Doc.Content.Text
            _Liste.Items.Add("Dokumentvariablen:")
            For Each v As Microsoft.Office.Interop.Word.Variable In Doc.Variables
                _Liste.Items.Add("  " & v.Name & " = " & v.Value)
            Next
            _Liste.Items.Add("Textmarken:")
            For Each b As Microsoft.Office.Interop.Word.Bookmark In Doc.Bookmarks
                _Liste.Items.Add("  " & b.Name & " = " & b.Range.Text)
            Next
        End Sub
    End Class

End Module

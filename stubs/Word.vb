' Stand-in for Microsoft Word's interop assembly (Microsoft.Office.Interop.Word): Word can't run
' here. Documents.Add reads the template as plain text in which each bookmark is written as
' [name]; filling a bookmark puts the text in place of that mark. Each change writes the active
' document's text to temp/word-document.txt beside the program, where the report can be read;
' a bookmark not filled shows nothing there, as in Word.
Imports System.IO

Namespace Microsoft.Office.Interop.Word
    Public Class ApplicationClass
        Public Property Visible As Boolean
        Public ReadOnly Property Documents As Documents
        Public ReadOnly Property Selection As Selection
        Friend ActiveDocument As Document

        Public Sub New()
            Documents = New Documents(Me)
            Selection = New Selection(Me)
        End Sub
    End Class

    Public Class Documents
        Private ReadOnly Application As ApplicationClass

        Friend Sub New(ByVal Application As ApplicationClass)
            Me.Application = Application
        End Sub

        Public Function Add(Optional ByRef Template As Object = Nothing, Optional ByRef NewTemplate As Object = Nothing, Optional ByRef DocumentType As Object = Nothing, Optional ByRef Visible As Object = Nothing) As Document
            Dim Text As String = ""
            If TypeOf Template Is String Then Text = File.ReadAllText(CStr(Template))
            ' Add leaves ActiveDocument as it was, whereas Word makes the new document active at
            ' once; here Activate must be called first.
            Return New Document(Application, Text)
        End Function

        Public Function Open(ByRef FileName As Object, ParamArray Options() As Object) As Document
            Return New Document(Application, File.ReadAllText(CStr(FileName)))
        End Function
    End Class

    Public Class Document
        Private ReadOnly Application As ApplicationClass
        Friend Text As String
        Public ReadOnly Property Bookmarks As Bookmarks

        Friend Sub New(ByVal Application As ApplicationClass, ByVal Text As String)
            Me.Application = Application
            Me.Text = Text
            Bookmarks = New Bookmarks(Me)
        End Sub

        Public Sub Activate()
            Application.ActiveDocument = Me
            Write()
        End Sub

        Friend Sub Write()
            Dim Folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "temp")
            Directory.CreateDirectory(Folder)
            File.WriteAllText(Path.Combine(Folder, "word-document.txt"), System.Text.RegularExpressions.Regex.Replace(Text, "\[[^\[\]\r\n]+\]", ""))
        End Sub
    End Class

    Public Class Bookmarks
        Private ReadOnly Document As Document

        Friend Sub New(ByVal Document As Document)
            Me.Document = Document
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Object) As Bookmark
            Get
                If Not Document.Text.Contains("[" & CStr(Index) & "]") Then
                    Throw New ArgumentException("集合中所要求的成员不存在: " & CStr(Index))
                End If
                Return New Bookmark(Document, CStr(Index))
            End Get
        End Property
    End Class

    Public Class Bookmark
        Public ReadOnly Property Range As Range

        Friend Sub New(ByVal Document As Document, ByVal Name As String)
            Range = New Range(Document, Name)
        End Sub
    End Class

    Public Class Range
        Private ReadOnly Document As Document
        Private ReadOnly Name As String
        Private Content As String = ""

        Friend Sub New(ByVal Document As Document, ByVal Name As String)
            Me.Document = Document
            Me.Name = Name
        End Sub

        Public Property Text As String
            Get
                ' Gives only what was last set through this Range object, empty before that,
                ' whereas Word reads the bookmark's text from the document.
                Return Content
            End Get
            Set(ByVal value As String)
                Dim Mark As String = "[" & Name & "]"
                Dim At As Integer = Document.Text.IndexOf(Mark)
                Document.Text = Document.Text.Remove(At, Mark.Length).Insert(At, value)
                Content = value
                Document.Write()
            End Set
        End Property
    End Class

    Public Class Selection
        Private ReadOnly Application As ApplicationClass

        Friend Sub New(ByVal Application As ApplicationClass)
            Me.Application = Application
        End Sub

        Public Sub TypeText(ByVal Text As String)
            ' Always appends to the end of the active document, whereas Word types at the
            ' selection.
            Application.ActiveDocument.Text &= Text
            Application.ActiveDocument.Write()
        End Sub
    End Class

    Public Class Shape
    End Class
End Namespace

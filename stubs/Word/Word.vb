' Stand-in for Word's automation library (Microsoft.Office.Interop.Word): a plain stand-in for
' the host program Word, which this machine lacks, with only the members that Form1 calls.
' It does Word's work on plain text: a template holds each bookmark as its name in square
' brackets, e.g. [myname], and showing the application prints the active document.

Public Enum WdGoToItem
    wdGoToBookmark = -1
End Enum

Public Class Application
    Public ReadOnly Property Documents As Documents
    Public ReadOnly Property Selection As Selection
    Friend ActiveDocument As Document

    Public Sub New()
        Documents = New Documents(Me)
        Selection = New Selection(Me)
    End Sub

    ''' <summary>Setting it True shows the active document: its text goes to standard output.</summary>
    Public WriteOnly Property Visible As Boolean
        Set(value As Boolean)
            If value Then Console.Write(ActiveDocument.Text.ToString())
        End Set
    End Property

    ''' <summary>Ends this Word and drops its document; the stand-in saves nothing.</summary>
    Public Sub Quit(SaveChanges As Object)
        ActiveDocument = Nothing
    End Sub
End Class

Public Class Documents
    Private ReadOnly _application As Application

    Friend Sub New(application As Application)
        _application = application
    End Sub

    ''' <summary>
    ''' Makes a new document from the template, taking each [bookmark] marker out and keeping its
    ''' place, and makes the document the active one; the template file is left as it is. A path
    ''' on drive C: is read under the folder that DRIVE_C names.
    ''' </summary>
    Public Function Add(Template As String) As Document
        Dim onDisk As String = Template
        If onDisk.StartsWith("C:", StringComparison.OrdinalIgnoreCase) Then
            onDisk = Environment.GetEnvironmentVariable("DRIVE_C") & onDisk.Substring(2)
        End If
        Dim contents As String = File.ReadAllText(onDisk.Replace("\"c, Path.DirectorySeparatorChar))
        Dim document As New Document With {.Owner = _application}
        Dim copied As Integer = 0
        For Each marker As Match In Regex.Matches(contents, "\[(\w+)\]")
            document.Text.Append(contents, copied, marker.Index - copied)
            document.Bookmarks(marker.Groups(1).Value) = document.Text.Length
            copied = marker.Index + marker.Length
        Next
        document.Text.Append(contents, copied, contents.Length - copied)
        document.Activate()
        Return document
    End Function
End Class

Public Class Document
    Friend Owner As Application
    Friend ReadOnly Text As New StringBuilder()
    Friend ReadOnly Bookmarks As New Dictionary(Of String, Integer)()

    Friend Sub New()
    End Sub

    Public Sub Activate()
        Owner.ActiveDocument = Me
    End Sub
End Class

Public Class Selection
    Private ReadOnly _application As Application
    Private _start As Integer

    Friend Sub New(application As Application)
        _application = application
    End Sub

    ''' <summary>Puts the insertion point at the active document's bookmark; an unknown name throws.</summary>
    Public Sub [GoTo](What As WdGoToItem, Name As String)
        _start = _application.ActiveDocument.Bookmarks(Name)
    End Sub

    ''' <summary>Inserts the text at the insertion point and moves past it; later bookmarks shift.</summary>
    Public Sub TypeText(Text As String)
        Dim document As Document = _application.ActiveDocument
        document.Text.Insert(_start, Text)
        For Each name As String In document.Bookmarks.Keys.ToList()
            If document.Bookmarks(name) > _start Then document.Bookmarks(name) += Len(Text)
        Next
        _start += Len(Text)
    End Sub
End Class

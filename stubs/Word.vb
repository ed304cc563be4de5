' Stand-in for Microsoft Word's automation library (Microsoft.Office.Interop.Word), a host program
' that is not to be had here. Documents.Add reads the bookmarks of an RTF template; setting a
' bookmark's Range.Text records the value; while Visible, a window lists the template and each
' bookmark with its value.
Namespace Microsoft.Office.Interop.Word
    Public Enum WdWindowState
        wdWindowStateNormal = 0
        wdWindowStateMaximize = 1
        wdWindowStateMinimize = 2
    End Enum

    Public Class Range
        Friend Owner As Application
        Private value As String = ""
        Public Property Text As String
            Get
                Return value
            End Get
            Set(v As String)
                ' This only records the value, whereas real Word replaces the document's text in
                ' that range.
                value = v
                Owner.ShowWindow()
            End Set
        End Property
    End Class

    Public Class Bookmark
        Public Property Name As String
        Public ReadOnly Property Range As New Range
    End Class

    Public Class Document
        Public Property FullName As String
        Public ReadOnly Property Bookmarks As New List(Of Bookmark)
    End Class

    Public Class Documents
        Inherits List(Of Document)
        Friend Owner As Application

        ''' <summary>A new document from the RTF template, with its bookmarks.</summary>
        Public Overloads Function Add(ByVal Template As String) As Document
            Dim doc As New Document With {.FullName = Template}
            ' Bookmark names are read only from RTF text. The real Documents.Add creates a
            ' document from any Word template and takes Template as optional.
            For Each m As Match In Regex.Matches(IO.File.ReadAllText(Template), "\{\\\*\\bkmkstart ([^}]*)\}")
                Dim name = Regex.Replace(m.Groups(1).Value, "\\u(-?\d+)\??", Function(u) ChrW(CInt(u.Groups(1).Value) And &HFFFF))
                Dim b As New Bookmark With {.Name = name}
                b.Range.Owner = Owner
                doc.Bookmarks.Add(b)
            Next
            MyBase.Add(doc)
            Owner.ShowWindow()
            Return doc
        End Function
    End Class

    Public Class Application
        Public Property WindowState As WdWindowState
        Public ReadOnly Property Documents As New Documents With {.Owner = Me}
        Public ReadOnly Window As New Form With {.Text = "Word", .Size = New Drawing.Size(700, 500)}
        Private ReadOnly View As New TextBox With {.Multiline = True, .ReadOnly = True, .Dock = DockStyle.Fill, .ScrollBars = ScrollBars.Both}
        Private visibleValue As Boolean

        Public Sub New()
            Window.Controls.Add(View)
        End Sub

        Public ReadOnly Property ActiveDocument As Document
            Get
                Return Documents.LastOrDefault
            End Get
        End Property

        Public Property Visible As Boolean
            Get
                Return visibleValue
            End Get
            Set(value As Boolean)
                visibleValue = value
                ShowWindow()
            End Set
        End Property

        Friend Sub ShowWindow()
            If Not visibleValue Then Window.Hide() : Return
            Dim doc = ActiveDocument
            If doc IsNot Nothing Then View.Text = doc.FullName & vbCrLf & vbCrLf & String.Join(vbCrLf, doc.Bookmarks.Select(Function(b) b.Name & ": " & b.Range.Text))
            If WindowState = WdWindowState.wdWindowStateMaximize Then Window.WindowState = FormWindowState.Maximized
            Window.Show()
        End Sub
    End Class
End Namespace

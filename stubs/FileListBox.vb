' Stand-in for the FileListBox of the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6),
' which isn't to be had here: a ListBox that lists the files of the current directory matching Pattern.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class FileListBox
        Inherits System.Windows.Forms.ListBox

        Private _pattern As String

        Public Property Pattern As String
            Get
                Return _pattern
            End Get
            Set(value As String)
                _pattern = value
                Dim names = System.IO.Directory.GetFiles(System.IO.Directory.GetCurrentDirectory(), value)
                For i = 0 To names.Length - 1
                    names(i) = System.IO.Path.GetFileName(names(i))
                Next
                System.Array.Sort(names, System.StringComparer.OrdinalIgnoreCase)
                Items.Clear()
                Items.AddRange(names)
            End Set
        End Property
    End Class
End Namespace

' Stand-in for the VB6 compatibility library's FileListBox, which this machine lacks: a ListBox of
' the names of the files in Path that match Pattern (patterns separated by ";").
Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class FileListBox
        Inherits ListBox

        Private folder As String = Environment.CurrentDirectory
        Private patterns As String = "*.*"

        ''' <summary>
        ''' The folder, read back without a trailing separator.
        ''' </summary>
        Public Property Path As String
            Get
                Return folder
            End Get
            Set(ByVal value As String)
                folder = If(value.Length > 1, value.TrimEnd("\"c, "/"c), value)
                list_files()
            End Set
        End Property

        Public Property Pattern As String
            Get
                Return patterns
            End Get
            Set(ByVal value As String)
                patterns = value
                list_files()
            End Set
        End Property

        ''' <summary>
        ''' The selected name, "" when nothing is selected.
        ''' </summary>
        Public ReadOnly Property FileName As String
            Get
                Return If(SelectedItem, "").ToString()
            End Get
        End Property

        Private Sub list_files()
            Dim names As New List(Of String)
            For Each one_pattern In patterns.Split(";"c)
                For Each file In IO.Directory.GetFiles(folder, one_pattern)
                    names.Add(IO.Path.GetFileName(file))
                Next
            Next
            names.Sort()
            Items.Clear()
            Items.AddRange(names.ToArray())
        End Sub
    End Class
End Namespace

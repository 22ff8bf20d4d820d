' Stand-in for Microsoft.VisualBasic.Compatibility.VB6.FileListBox (the VB6 compatibility library is
' not to be had here): a ListBox listing the files in Path that match Pattern.
Imports System.Collections.Generic
Imports System.IO
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.Compatibility.VB6
    Public Class FileListBox
        Inherits ListBox

        Private _path As String = Directory.GetCurrentDirectory()
        Private _pattern As String = "*.*"

        Public Property Path As String
            Get
                Return _path
            End Get
            Set(value As String)
                _path = value
                Refresh()
            End Set
        End Property

        ' One or more patterns separated by ";", as in "*.bat;*.cmd".
        Public Property Pattern As String
            Get
                Return _pattern
            End Get
            Set(value As String)
                _pattern = value
                Refresh()
            End Set
        End Property

        ' The chosen file's name, without its folder; empty when none is chosen.
        Public Property FileName As String
            Get
                If SelectedIndex < 0 Then Return ""
                Return CStr(SelectedItem)
            End Get
            Set(value As String)
                SelectedIndex = Items.IndexOf(value)
            End Set
        End Property

        ' Lists the folder again.
        Public Overrides Sub Refresh()
            Items.Clear()
            If Directory.Exists(_path) Then
                Dim names As New List(Of String)
                For Each p In _pattern.Split(";"c)
                    For Each f In Directory.GetFiles(_path, p.Trim())
                        Dim name = System.IO.Path.GetFileName(f)
                        If Not names.Contains(name) Then names.Add(name)
                    Next
                Next
                names.Sort(StringComparer.OrdinalIgnoreCase)
                Items.AddRange(names.ToArray())
            End If
            MyBase.Refresh()
        End Sub
    End Class
End Namespace

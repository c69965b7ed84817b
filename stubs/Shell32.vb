' Stand-in for the Windows shell's COM object (Shell32.Shell), which cannot be had here. It keeps
' only what MenuUnZip_Click and ConverterOptionsClicked call: a zip opened as a folder lists its
' entries, and CopyHere extracts an entry, or all of them, into the target folder through
' System.IO.Compression.
Imports System.IO
Imports System.IO.Compression

Namespace Shell32

    Public Class Shell
        Public Function [NameSpace](ByVal vDir As Object) As Folder
            Return New Folder(CStr(vDir))
        End Function
    End Class

    Public Class Folder
        Private ReadOnly FolderPath As String

        Public Sub New(ByVal FolderPath As String)
            Me.FolderPath = FolderPath
        End Sub

        ''' <summary>The file entries of the zip that this folder stands for.</summary>
        Public Function Items() As FolderItems
            Dim Entries As New List(Of FolderItem)
            Using Archive As ZipArchive = ZipFile.OpenRead(FolderPath)
                For Each Entry As ZipArchiveEntry In Archive.Entries
                    If Entry.Name <> "" Then Entries.Add(New FolderItem(FolderPath, Entry.FullName))
                Next
            End Using
            Return New FolderItems(Entries)
        End Function

        ''' <summary>Extracts a FolderItem, or every item of a FolderItems, into this folder.</summary>
        Public Sub CopyHere(ByVal vItem As Object, Optional ByVal vOptions As Object = Nothing)
            Dim Source As IEnumerable(Of FolderItem)
            If TypeOf vItem Is FolderItems Then
                Source = DirectCast(vItem, FolderItems).All
            Else
                Source = {DirectCast(vItem, FolderItem)}
            End If
            For Each Item As FolderItem In Source
                Using Archive As ZipArchive = ZipFile.OpenRead(Item.ZipPath)
                    Dim Entry As ZipArchiveEntry = Archive.GetEntry(Item.EntryName)
                    Entry.ExtractToFile(Path.Combine(FolderPath, Entry.Name), True)
                End Using
            Next
        End Sub
    End Class

    Public Class FolderItems
        Friend ReadOnly All As List(Of FolderItem)

        Friend Sub New(ByVal All As List(Of FolderItem))
            Me.All = All
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return All.Count
            End Get
        End Property

        Public Function Item(ByVal index As Object) As FolderItem
            Return All(CInt(index))
        End Function
    End Class

    Public Class FolderItem
        Friend ReadOnly ZipPath As String
        Friend ReadOnly EntryName As String

        Friend Sub New(ByVal ZipPath As String, ByVal EntryName As String)
            Me.ZipPath = ZipPath
            Me.EntryName = EntryName
        End Sub

        ''' <summary>The entry as a path inside the zip, as the shell shows it.</summary>
        Public ReadOnly Property Path() As String
            Get
                Return ZipPath & "\" & EntryName
            End Get
        End Property
    End Class
End Namespace

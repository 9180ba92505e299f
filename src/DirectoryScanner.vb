' Collects files from a folder tree into one list that grows across calls. FindFiles walks the
' tree depth-first: it adds a folder's matching files, then calls itself for each subfolder, so a
' folder's files come before those of the folders below it. The constructors only store a start
' folder and two filters, while FindFiles takes its folder and pattern as arguments. Files hands
' out that same list.
Imports System.IO
Imports System.Collections

Public NotInheritable Class DirectoryScanner

#Region "Public Constructors"

    Public Sub New()
    End Sub

    Public Sub New(ByVal DirectoryInfo As DirectoryInfo, Optional ByVal FilterFileName As String = "*.*", Optional ByVal FilterFolderName As String = "*")

        _directoryInfo = DirectoryInfo
        _filterFileName = FilterFileName
        _filterFolderName = FilterFolderName

    End Sub

    ''' <summary>
    ''' Builds a DirectoryInfo from the path and passes it, with both filters, to the other
    ''' constructor.
    ''' </summary>
    Public Sub New(ByVal DirectoryPath As String, Optional ByVal FilterFileName As String = "*.*", Optional ByVal FilterFolderName As String = "*")
        Me.New(New IO.DirectoryInfo(DirectoryPath), FilterFileName, FilterFolderName)
    End Sub

#End Region

#Region "Public Properties"

    ''' <summary>
    ''' The files that FindFiles has found.
    ''' </summary>
    Public ReadOnly Property Files() As ArrayList
        Get
            ' The list itself is returned, so a caller holding it sees files added by later
            ' searches.
            Return _files
        End Get
    End Property

#End Region

#Region "Public Instance Methods"

    ''' <summary>
    ''' Adds every file of the folder and its subfolders whose name matches "*" &amp; pattern.
    ''' When status isn't Nothing, it shows the folder being searched.
    ''' </summary>
    Public Sub FindFiles(ByVal directory As DirectoryInfo, ByVal pattern As String, ByVal status As Label)
        ' The label is updated and messages are pumped so the form can repaint during a long walk.
        If status IsNot Nothing Then
            status.Text = directory.FullName
            Application.DoEvents()
        End If
        ' The pattern gets a leading asterisk, so ".txt" becomes the search "*.txt".
        _files.AddRange(directory.GetFiles("*" & pattern))
        For Each subDirectory As DirectoryInfo In directory.GetDirectories()
            FindFiles(subDirectory, pattern, status)
        Next
    End Sub

#End Region

#Region "Private Instance Fields"

    Private _directoryInfo As DirectoryInfo
    Private _filterFolderName As String
    Private _filterFileName As String
    Private _directories As New ArrayList
    ''' <summary>
    ''' Nothing in this class clears it, so each FindFiles call appends to what earlier calls found.
    ''' </summary>
    Private _files As New ArrayList

#End Region

End Class

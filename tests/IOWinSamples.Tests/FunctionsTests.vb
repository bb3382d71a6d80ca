''' <summary>The helpers that answer, called directly on one small tree.</summary>
Public Class FunctionsTests
    Inherits TempFolderTest

    ''' <summary>
    ''' Field initialisers run after the base constructor, so Root is already set and its folder
    ''' exists.
    ''' </summary>
    Private ReadOnly TopFile As String = Path.Combine(Root, "top.txt")
    Private ReadOnly SubDir As String = Path.Combine(Root, "sub")
    Private ReadOnly InnerFile As String = Path.Combine(SubDir, "inner.txt")
    Private ReadOnly NestedDir As String = Path.Combine(SubDir, "nested")
    Private ReadOnly Missing As String = Path.Combine(Root, "missing")

    ''' <summary>
    ''' The tree is Root holding top.txt and sub, and sub holding inner.txt and nested;
    ''' CreateDirectory on NestedDir makes sub as well.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(NestedDir)
        File.WriteAllText(TopFile, "")
        File.WriteAllText(InnerFile, "")
    End Sub

    ''' <summary>
    ''' Listing order is not fixed, so both sides are sorted before comparing; the array passed in
    ''' is sorted in place.
    ''' </summary>
    Private Shared Function Sorted(ParamArray paths() As String) As String()
        Array.Sort(paths)
        Return paths
    End Function

    <Fact>
    Public Sub GetFilesListsOnlyTheFilesDirectlyInTheFolder()
        ' A single exact match shows that inner.txt, one level down, is left out.
        Assert.Equal({TopFile}, GetFiles_Win32(Root))
    End Sub

    <Fact>
    Public Sub GetDirsListsOnlyTheFoldersDirectlyInTheFolder()
        Assert.Equal({SubDir}, GetDirs_Win32(Root))
    End Sub

    <Fact>
    Public Sub GetFilesIncludeSubDirsListsEveryFileAtAnyDepth()
        Assert.Equal(Sorted(TopFile, InnerFile), Sorted(GetFilesIncludeSubDirs_Win32(Root)))
    End Sub

    <Fact>
    Public Sub GetDirsIncludeSubDirsListsEveryFolderAtAnyDepth()
        Assert.Equal(Sorted(SubDir, NestedDir), Sorted(GetDirsIncludeSubDirs_Win32(Root)))
    End Sub

    <Fact>
    Public Sub FileExistsIsTrueForAFileOnly()
        Assert.True(FileExists_Win32(TopFile))
        ' A folder path must not count as a file.
        Assert.False(FileExists_Win32(SubDir))
        Assert.False(FileExists_Win32(Missing))
    End Sub

    <Fact>
    Public Sub DirExistsIsTrueForAFolderOnly()
        Assert.True(DirExists_Win32(SubDir))
        Assert.False(DirExists_Win32(TopFile))
        Assert.False(DirExists_Win32(Missing))
    End Sub
End Class

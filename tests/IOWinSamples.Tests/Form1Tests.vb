''' <summary>
''' The jobs that change the disk, run through Form1's buttons as the program shows them. Every test
''' that opens Form1 stays in this class, so that they run one at a time.
''' </summary>
Public Class Form1Tests
    Inherits TempFolderTest

    ' Opens Form1, sets each named box to the text after it, and clicks the button.
    Private Shared Sub Click(button As String, ParamArray boxesAndTexts() As String)
        ' A new form is made and disposed for each call, so no box text carries over between
        ' clicks; PerformClick raises Click only on a control that can be selected, which needs
        ' the form to be shown first.
        Using form As New IOWin_Samples.Form1
            form.Show()
            ' The arguments alternate name and text, so i steps by two: ("TextBox1", source,
            ' "TextBox2", dest) sets two boxes at i = 0 and 2. Controls finds only direct children
            ' of the form by name, and an odd count would index past the end.
            For i As Integer = 0 To boxesAndTexts.Length - 1 Step 2
                form.Controls(boxesAndTexts(i)).Text = boxesAndTexts(i + 1)
            Next
            CType(form.Controls(button), Button).PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub CopyFileCopiesAFileWithAUnicodeName()
        Dim source As String = Path.Combine(Root, "Ünïcødé 文件.txt")
        Dim dest As String = Path.Combine(Root, "копия.txt")
        File.WriteAllText(source, "content")

        ' The asserts read the disk rather than the form, so they check what the button's handler
        ' did.
        Click("Button1", "TextBox1", source, "TextBox2", dest)

        Assert.Equal("content", File.ReadAllText(dest))
        ' A copy must leave the source in place.
        Assert.True(File.Exists(source))
    End Sub

    <Fact>
    Public Sub DeleteFileDeletesTheFile()
        Dim target As String = Path.Combine(Root, "gone.txt")
        File.WriteAllText(target, "")

        Click("Button2", "TextBox3", target)

        Assert.False(File.Exists(target))
    End Sub

    <Fact>
    Public Sub CreateDirCreatesMissingParents()
        Dim nested As String = Path.Combine(Root, "a", "b", "c")

        Click("Button3", "TextBox4", nested)

        Assert.True(Directory.Exists(nested))
    End Sub

    <Fact>
    Public Sub CopyDirCopiesTheWholeTreeFromLeftBoxToRightBox()
        Dim source As String = Path.Combine(Root, "source")
        Dim dest As String = Path.Combine(Root, "dest")
        Directory.CreateDirectory(Path.Combine(source, "sub"))
        File.WriteAllText(Path.Combine(source, "top.txt"), "top")
        File.WriteAllText(Path.Combine(source, "sub", "inner.txt"), "inner")

        ' TextBox6 is the source box and TextBox5 the destination, against their numbering.
        Click("Button4", "TextBox6", source, "TextBox5", dest)

        Assert.Equal("top", File.ReadAllText(Path.Combine(dest, "top.txt")))
        Assert.Equal("inner", File.ReadAllText(Path.Combine(dest, "sub", "inner.txt")))
    End Sub

    <Fact>
    Public Sub DeleteDirDeletesTheFolderWithItsContent()
        Dim target As String = Path.Combine(Root, "full")
        Directory.CreateDirectory(Path.Combine(target, "sub"))
        File.WriteAllText(Path.Combine(target, "sub", "inner.txt"), "")

        Click("Button11", "TextBox13", target)

        Assert.False(Directory.Exists(target))
    End Sub

    <Fact>
    Public Sub FailuresAreReportedByTheResultAndLeaveNothingBehind()
        Dim missing As String = Path.Combine(Root, "missing")
        Dim dest As String = Path.Combine(Root, "dest")

        ' Nothing named "missing" is made, so each call meets an absent path.
        Assert.False(CopyFile_Win32(missing, dest))
        Assert.False(CopyDir_Win32(missing, dest))
        ' CopyDir_Win32 returns before creating dest when the source is missing, and File.Copy
        ' fails before writing, so dest must not exist as either kind.
        Assert.False(File.Exists(dest) OrElse Directory.Exists(dest))
        Assert.False(DeleteFile_Win32(missing))
        Assert.False(DeleteDir_Win32(missing))
        ' List catches the failure on a missing folder and returns an empty array.
        Assert.Empty(GetFiles_Win32(missing))

        ' The boxes keep their placeholder texts, "Source" and "Dest".
        Click("Button1")
    End Sub
End Class

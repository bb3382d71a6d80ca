' Each button click handler takes the raw text of one or two text boxes and passes it, without any
' checks, to the matching routine imported from IOWin32.UnicodeWin32.Functions; the form never
' reads or shows anything those calls return.
Imports IOWin32.UnicodeWin32.Functions

Public Class Form1

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' TextBox1 is passed as the first argument and TextBox2 as the second, so swapping the
        ' boxes swaps the roles of the two paths.
        CopyFile_Win32(TextBox1.Text, TextBox2.Text)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        DeleteFile_Win32(TextBox3.Text)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        CreateDir_Win32(TextBox4.Text)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The argument order is reversed against the box numbering: TextBox6 is passed first and
        ' TextBox5 second.
        CopyDir_Win32(TextBox6.Text, TextBox5.Text)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        ' The handler discards anything this call returns, so no listing appears on the form.
        GetFilesIncludeSubDirs_Win32(TextBox7.Text)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        GetDirsIncludeSubDirs_Win32(TextBox8.Text)
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        GetDirs_Win32(TextBox9.Text)
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        GetFiles_Win32(TextBox10.Text)
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        FileExists_Win32(TextBox11.Text)
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        DirExists_Win32(TextBox12.Text)
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        DeleteDir_Win32(TextBox13.Text)
    End Sub
End Class

Namespace UnicodeWin32

    ''' <summary>
    ''' File and folder helpers named after the Win32 calls that they stand for, done with System.IO so
    ''' that any Unicode name works. Like those calls they report failure by their result and throw
    ''' nothing: False, or an empty listing.
    ''' </summary>
    Public Module Functions

        ''' <summary>Copies the file, overwriting dest.</summary>
        Public Function CopyFile_Win32(source As String, dest As String) As Boolean
            Try
                File.Copy(source, dest, True)
                Return True
            Catch
                Return False
            End Try
        End Function

        ''' <summary>Deletes the file; False when there is no such file.</summary>
        Public Function DeleteFile_Win32(path As String) As Boolean
            If Not FileExists_Win32(path) Then Return False
            Try
                File.Delete(path)
                Return True
            Catch
                Return False
            End Try
        End Function

        ''' <summary>Creates the folder, missing parents included.</summary>
        Public Function CreateDir_Win32(path As String) As Boolean
            Try
                Directory.CreateDirectory(path)
                Return True
            Catch
                Return False
            End Try
        End Function

        ''' <summary>Copies the folder with all that it holds, at any depth, to dest, creating dest.</summary>
        Public Function CopyDir_Win32(source As String, dest As String) As Boolean
            If Not DirExists_Win32(source) Then Return False
            Try
                Directory.CreateDirectory(dest)
                For Each sourceFile As String In Directory.GetFiles(source)
                    File.Copy(sourceFile, Path.Combine(dest, Path.GetFileName(sourceFile)), True)
                Next
                For Each sourceDir As String In Directory.GetDirectories(source)
                    If Not CopyDir_Win32(sourceDir, Path.Combine(dest, Path.GetFileName(sourceDir))) Then Return False
                Next
                Return True
            Catch
                Return False
            End Try
        End Function

        ''' <summary>Deletes the folder with all that it holds.</summary>
        Public Function DeleteDir_Win32(path As String) As Boolean
            If Not DirExists_Win32(path) Then Return False
            Try
                Directory.Delete(path, True)
                Return True
            Catch
                Return False
            End Try
        End Function

        ''' <summary>Full paths of the files directly in dir.</summary>
        Public Function GetFiles_Win32(dir As String) As String()
            Return List(dir, True, SearchOption.TopDirectoryOnly)
        End Function

        ''' <summary>Full paths of the folders directly in dir.</summary>
        Public Function GetDirs_Win32(dir As String) As String()
            Return List(dir, False, SearchOption.TopDirectoryOnly)
        End Function

        ''' <summary>Full paths of every file under dir, at any depth.</summary>
        Public Function GetFilesIncludeSubDirs_Win32(dir As String) As String()
            Return List(dir, True, SearchOption.AllDirectories)
        End Function

        ''' <summary>Full paths of every folder under dir, at any depth.</summary>
        Public Function GetDirsIncludeSubDirs_Win32(dir As String) As String()
            Return List(dir, False, SearchOption.AllDirectories)
        End Function

        ''' <summary>True for an existing file only, not for a folder.</summary>
        Public Function FileExists_Win32(path As String) As Boolean
            Return File.Exists(path)
        End Function

        ''' <summary>True for an existing folder only, not for a file.</summary>
        Public Function DirExists_Win32(path As String) As Boolean
            Return Directory.Exists(path)
        End Function

        Private Function List(dir As String, files As Boolean, depth As SearchOption) As String()
            Try
                Dim fullDir As String = Path.GetFullPath(dir)
                If files Then Return Directory.GetFiles(fullDir, "*", depth)
                Return Directory.GetDirectories(fullDir, "*", depth)
            Catch
                Return New String() {}
            End Try
        End Function
    End Module
End Namespace

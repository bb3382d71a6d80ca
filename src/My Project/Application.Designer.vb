Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.IOWin_Samples.Form1
        End Sub
    End Class
End Namespace

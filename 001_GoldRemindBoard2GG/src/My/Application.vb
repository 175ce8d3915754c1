Namespace My
    ' Starts the desktop widget with its window, Form1.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Gold_RemindBoard_2_GG.Form1
        End Sub
    End Class
End Namespace

Namespace My
    ' Starts the program with its main window, Home.
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Gold_RemindBoard.Home
        End Sub
    End Class
End Namespace

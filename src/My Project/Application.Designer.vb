Namespace My
    Partial Friend Class MyApplication
        'Starts the program on the main window
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CPT212Test3.frmMain
        End Sub
    End Class
End Namespace

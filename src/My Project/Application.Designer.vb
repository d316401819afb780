Namespace My
    ''' <summary>
    ''' The start: frmMain's default instance, the one Module1's arrays point into, is the main window.
    ''' </summary>
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            MainForm = frmMain
        End Sub
    End Class
End Namespace

Namespace My
    ''' <summary>
    ''' The program's start: Form1's default instance is the main window.
    ''' </summary>
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DalveLin.Form1
        End Sub
    End Class
End Namespace

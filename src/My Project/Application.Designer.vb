Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The application framework's start: the form Main is the main form.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Windows_7_Taskbar_Thumbnail_Tweaker.Main
        End Sub
    End Class
End Namespace

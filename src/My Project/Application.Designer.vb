Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' Makes the My.Forms default instance of MainForm the program's main form.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SaveGameEditor.MainForm
        End Sub
    End Class
End Namespace

Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The window that My.Application.Run opens when the program starts.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.QuabeTro.Form1
        End Sub
    End Class
End Namespace

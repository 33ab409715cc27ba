Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApp1.filename
        End Sub

    End Class

End Namespace

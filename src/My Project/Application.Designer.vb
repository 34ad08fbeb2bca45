Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.RhApp_w00.MainForm
        End Sub

    End Class

End Namespace

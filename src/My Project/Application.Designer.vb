Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.BraviNo.FormBraviNo
        End Sub

    End Class

End Namespace

Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Hendese.CarpimTablosu
        End Sub
    End Class
End Namespace

''' <summary>
''' On load, the label shows "Sürüm" followed by the assembly's version number.
''' </summary>
Public Class About

    Private Sub About_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        SurumLabel.Text = "Sürüm " & My.Application.Info.Version.ToString
    End Sub
End Class

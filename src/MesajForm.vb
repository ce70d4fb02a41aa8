''' <summary>
''' Form whose background colour turns see-through on load, through TransparencyKey.
''' </summary>
Public Class MesajForm

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub MesajForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        TransparencyKey = Me.BackColor
    End Sub
End Class

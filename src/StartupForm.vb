''' <summary>
''' On load, shows a new Main form, then closes this startup form.
''' </summary>
Public Class StartupForm

    Private Sub Bond_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim frmMain As New Main
        frmMain.Show()
        Me.Close()
    End Sub
End Class

''' <summary>
''' Shows a StartupForm, then requires it to be hidden and exactly one visible Main open, closing
''' that Main afterward.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartupFormOpensMainAndCloses()
        Dim startup As New StartupForm
        startup.Show()
        Assert.False(startup.Visible)
        Dim frmMain = Application.OpenForms.OfType(Of Main).Single()
        Assert.True(frmMain.Visible)
        frmMain.Close()
    End Sub
End Class

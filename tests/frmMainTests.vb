' The jobs of frmMain, driven as a user drives the window: the form shown, its controls found by
' name, the buttons clicked. Labels are read in the invariant culture.
Public Class frmMainTests

    Private Shared Function Shown() As frmMain
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim f As New frmMain
        f.Show()
        Return f
    End Function

    Private Shared Function Find(ByVal f As Form, ByVal name As String) As Control
        Return f.Controls.Find(name, True)(0)
    End Function

    <Fact>
    Public Sub StartShowsTheDefaultsAndNoResults()
        Using f As frmMain = Shown()
            Assert.Equal("S400", Find(f, "cmbfyk").Text)
            Assert.Equal("c30/35", Find(f, "cmbfck").Text)
            Assert.Equal("16", Find(f, "cmbdiam").Text)
            Assert.False(Find(f, "GroupBox1").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindow()
        Dim f As frmMain = Shown()
        DirectCast(Find(f, "Button1"), Button).PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

End Class

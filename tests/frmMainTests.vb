' The jobs of frmMain, driven as a user drives the window: the form shown, its controls found by
' name, the buttons clicked. Labels are read in the invariant culture.
Public Class frmMainTests

    Private Shared Function Shown() As frmMain
        ' Set before the form is built, so numbers the form formats use "." as the decimal mark,
        ' which the expected label strings below rely on.
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        Dim f As New frmMain
        f.Show()
        Return f
    End Function

    Private Shared Function Find(ByVal f As Form, ByVal name As String) As Control
        ' Searching all children reaches controls inside containers such as GroupBox1. A name that
        ' matches nothing gives an empty array, so index 0 throws and the test fails.
        Return f.Controls.Find(name, True)(0)
    End Function

    ' Fills the inputs that differ from the defaults, picks the combo items by index and presses «Υπολογισμός».
    Private Shared Function Computed(Optional ByVal msd As String = "200", Optional ByVal nsd As String = "0",
                                     Optional ByVal fyk As Integer = 1, Optional ByVal fck As Integer = 3,
                                     Optional ByVal diam As Integer = 2) As frmMain
        Dim f As frmMain = Shown()
        Find(f, "txtMsd").Text = msd
        Find(f, "txtNsd").Text = nsd
        ' Items are picked by index, not text; index 2 of cmbdiam is Φ16 and index 5 is Φ22, as
        ' the bar labels below show.
        DirectCast(Find(f, "cmbfyk"), ComboBox).SelectedIndex = fyk
        DirectCast(Find(f, "cmbfck"), ComboBox).SelectedIndex = fck
        DirectCast(Find(f, "cmbdiam"), ComboBox).SelectedIndex = diam
        DirectCast(Find(f, "Button2"), Button).PerformClick()
        Return f
    End Function

    ' Presses «Υπολογισμός» and tells whether it showed a message box, which a timer closes.
    Private Shared Function ShowsMessage(ByVal f As frmMain) As Boolean
        Dim shown As Boolean = False
        ' PerformClick only returns once a modal message box is gone, and that box's message loop
        ' is what lets this WinForms timer tick. With no box, the click returns and the Using
        ' disposes the timer before any tick is handled, so shown stays False.
        Using t As New Timer With {.Interval = 100}
            AddHandler t.Tick, Sub()
                                   For Each o As Form In Application.OpenForms
                                       ' Any open form other than f counts as the message. The
                                       ' loop exits right after closing it because closing changes
                                       ' the OpenForms collection being enumerated.
                                       If o IsNot f Then shown = True : o.Close() : Exit For
                                   Next
                               End Sub
            t.Start()
            DirectCast(Find(f, "Button2"), Button).PerformClick()
        End Using
        Return shown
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
        ' There is no Using here: the assert itself shows that the click disposed the form.
        Dim f As frmMain = Shown()
        DirectCast(Find(f, "Button1"), Button).PerformClick()
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub ComputeWithTheDefaultsShowsTensionSteelOnly()
        Using f As frmMain = Computed()
            ' The bar count is the fewest bars whose area reaches As1: one Φ16 is π·1.6²/4 ≈ 2.01
            ' cm², so 11.61/2.01 ≈ 5.8, giving 6 bars and 12.06 cm².
            Assert.Equal("μ = 0.13223", Find(f, "lblm").Text)
            Assert.Equal("ω1 = 0.1468", Find(f, "lblomega1").Text)
            Assert.EndsWith("As1 = 11.61 cm2", Find(f, "lblas1").Text)
            Assert.Equal("6Φ16 = (12.06 cm2)", Find(f, "lblas1req").Text)
            Assert.False(Find(f, "lblas2").Visible)
            Assert.False(Find(f, "lblas2req").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TensileAxialLoadAddsToAs1()
        Using f As frmMain = Computed(nsd:="100")
            ' The tensile axial force lowers μ yet raises As1 to 13.01, so 7 bars are needed (7 ×
            ' 2.01 = 14.07).
            Assert.Equal("μ = 0.1157", Find(f, "lblm").Text)
            Assert.EndsWith("As1 = 13.01 cm2", Find(f, "lblas1").Text)
            Assert.Equal("7Φ16 = (14.07 cm2)", Find(f, "lblas1req").Text)
        End Using
    End Sub

    <Fact>
    Public Sub MuFromPoint33NeedsCompressionSteel()
        Using f As frmMain = Computed(msd:="600")
            ' Tripling Msd at Nsd 0 triples μ (3 × 0.13223 = 0.39669), crossing 0.33. As2 then
            ' needs 5.88/2.01 ≈ 2.9, so 3 bars.
            Assert.Equal("μ = 0.39669", Find(f, "lblm").Text)
            Assert.EndsWith("As1 = 41.85 cm2", Find(f, "lblas1").Text)
            Assert.EndsWith("As2 = 5.88 cm2", Find(f, "lblas2").Text)
            Assert.True(Find(f, "lblas2").Visible)
            Assert.Equal("3Φ16 = (6.03 cm2)", Find(f, "lblas2req").Text)
        End Using
    End Sub

    <Fact>
    Public Sub GradesAndBarComeFromTheComboBoxes()
        Using f As frmMain = Computed(msd:="600", fyk:=2, fck:=0, diam:=5)
            Assert.Equal("μ = 0.7438", Find(f, "lblm").Text)
            ' One Φ22 is 3.80 cm², so 8 bars show as 30.4 and 5 bars as 19, with trailing zeros
            ' dropped.
            Assert.Equal("8Φ22 = (30.4 cm2)", Find(f, "lblas1req").Text)
            Assert.Equal("5Φ22 = (19 cm2)", Find(f, "lblas2req").Text)
        End Using
    End Sub

    ' μ ≥ 0.33 with d2/d above the last band (h 20: 5/15), and As1 above As1,max (S220: 76.1 > 55),
    ' each after a run that showed results.
    <Fact>
    Public Sub ComputeStopsWithAMessageWhereNoDesignIsFound()
        Using f As frmMain = Computed()
            Find(f, "txtMsd").Text = "40"
            Find(f, "txtheight").Text = "20"
            Assert.True(ShowsMessage(f))
            Assert.False(Find(f, "GroupBox1").Visible)
        End Using
        Using f As frmMain = Computed()
            Find(f, "txtMsd").Text = "600"
            DirectCast(Find(f, "cmbfyk"), ComboBox).SelectedIndex = 0
            Assert.True(ShowsMessage(f))
            Assert.False(Find(f, "GroupBox1").Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyMomentGivesAs1Min()
        Using f As frmMain = Computed(msd:="", fyk:=2, fck:=0, diam:=5)
            ' An empty Msd counts as zero moment, so As1 falls to its floor of 3 cm², which one
            ' Φ22 of 3.8 cm² covers.
            Assert.Equal("μ = 0", Find(f, "lblm").Text)
            Assert.EndsWith("As1 = 3 cm2", Find(f, "lblas1").Text)
            Assert.Equal("1Φ22 = (3.8 cm2)", Find(f, "lblas1req").Text)
        End Using
    End Sub

End Class

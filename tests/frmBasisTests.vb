''' <summary>
''' Drives the real frmBasis as the program shows it: one test a job.
''' </summary>
Public Class frmBasisTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own form, because xUnit builds a new instance of the class for every
    ''' test, which the constructor and Dispose wrap.
    ''' </summary>
    Private ReadOnly frm As frmBasis

    Public Sub New()
        'Feste Kultur, damit "8.33" nicht von der Maschine abhängt
        Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        ' The culture is set before the form is created, so anything the form formats afterwards
        ' on this thread uses it.
        frm = New frmBasis
        frm.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub Open_ShowsDefaultsTooltipsAndIcon()
        Assert.Equal("1000", frm.txtMaxLager.Text)
        Assert.Equal("100", frm.txtMomentLager.Text)
        Assert.Equal("100", frm.txtTwelfHours.Text)
        Assert.Equal("Willkommen!", frm.lblWarning.Text)
        Assert.False(frm.txtVerbrauch.Visible)
        Assert.False(frm.chkVerbrauch.Visible)
        Assert.Contains("maximalen Lagerbestand", frm.ToolTip1.GetToolTip(frm.lblMaxLager))
        Assert.Contains("Mit Verbrauch berechnen", frm.ToolTip1.GetToolTip(frm.lblVerbrauchT))
        Assert.Equal(New Drawing.Size(16, 16), frm.Icon.Size)
    End Sub

    <Fact>
    Public Sub Rechnen_ShowsMissingRateAndDuration()
        frm.btnRechnen.PerformClick()

        ' With the defaults, 1000 maximum minus 100 current gives 900, and 100 per 12 hours gives
        ' 8.33 per hour.
        Assert.Equal("900", frm.lblDiffAusgabe.Text)
        Assert.Equal("8.33", frm.lblProdStd.Text)
        ' 900 / 8.33 = 108.04, so the duration is computed from the rounded rate; the exact rate
        ' would give 108.00.
        Assert.Equal("108.04", frm.lblDauer.Text)
        ' 108.04 hours splits into 4 days (96 h), 12 hours, and 0.04 h × 60 = 2.4 minutes, shown
        ' as 2.
        Assert.Equal({"4", "12", "2"}, {frm.lblTageAusg.Text, frm.lblStdAusg.Text, frm.lblMinAusg.Text})
        Assert.True(frm.chkVerbrauch.Visible)
    End Sub

    <Theory>
    <InlineData("txtMaxLager", "", "1000", "Maximaler Lagerbestand")>
    <InlineData("txtMomentLager", "abc", "10", "Momentaner Lagerbestand")>
    <InlineData("txtTwelfHours", "x", "10", "Produktion in 12 Std")>
    <InlineData("txtTwelfHours", "0", "10", "Produktion in 12 Std")>
    <InlineData("txtVerbrauch", "", "100", "Tagesverbrauch")>
    Public Sub WrongInput_SetsFieldBackAndNamesIt(field As String, input As String, setBack As String, named As String)
        ' The first calculation makes chkVerbrauch visible, so the second click runs with
        ' consumption switched on.
        frm.btnRechnen.PerformClick()
        frm.chkVerbrauch.Checked = True
        frm.txtVerbrauch.Text = "0" 'kein Verbrauch, der die Warnung überschreibt
        ' Controls(name) searches only the form's direct children, so each field named in
        ' InlineData must sit directly on the form.
        Dim box = frm.Controls(field)
        box.Text = input

        frm.btnRechnen.PerformClick()

        Assert.Equal(setBack, box.Text)
        Assert.Equal("Hinweis!", frm.lblWarning.Text)
        Assert.Contains(named, frm.lblWarningT.Text)
    End Sub

    <Fact>
    Public Sub Verbrauch_AddsHalfADayAndWarnsAboveProduction()
        frm.btnRechnen.PerformClick()
        frm.chkVerbrauch.Checked = True
        Assert.True(frm.txtVerbrauch.Visible)
        Assert.Equal("100", frm.txtVerbrauch.Text)
        Assert.Equal("Rechnen(V)", frm.btnRechnen.Text)

        frm.btnRechnen.PerformClick()
        ' 950 is 900 plus 50, which is half of the daily consumption of 100.
        Assert.Equal("950", frm.lblDiffAusgabe.Text)
        Assert.Equal("Willkommen!", frm.lblWarning.Text)

        frm.txtVerbrauch.Text = "300"
        frm.btnRechnen.PerformClick()
        ' A consumption of 300 a day exceeds the 200 a day that 100 per 12 hours produces.
        Assert.Equal("Warnung!", frm.lblWarning.Text)
    End Sub

    <Fact>
    Public Sub Reset_RestoresDefaultsAndHidesVerbrauch()
        frm.txtMaxLager.Text = "5000"
        frm.btnRechnen.PerformClick()
        frm.chkVerbrauch.Checked = True

        frm.btnReset.PerformClick()

        Assert.Equal("1000", frm.txtMaxLager.Text)
        ' The difference shows 900, which comes from the restored defaults and not from the 5000
        ' entered before.
        Assert.Equal("900", frm.lblDiffAusgabe.Text)
        Assert.Equal({"0", "0", "0"}, {frm.lblTageAusg.Text, frm.lblStdAusg.Text, frm.lblMinAusg.Text})
        Assert.False(frm.chkVerbrauch.Checked)
        Assert.False(frm.chkVerbrauch.Visible)
        Assert.False(frm.txtVerbrauch.Visible)
        Assert.Equal("Rechnen", frm.btnRechnen.Text)
    End Sub

    <Fact>
    Public Sub Beenden_ClosesTheForm()
        frm.btnEnde.PerformClick()

        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub Focus_SelectsAllText()
        frm.txtTwelfHours.Text = "250"
        ' Clearing the selection first means the assert only passes if the focus itself selects
        ' the text.
        frm.txtTwelfHours.SelectionLength = 0

        frm.txtTwelfHours.Focus()

        Assert.Equal("250", frm.txtTwelfHours.SelectedText)
    End Sub
End Class

''' <summary>
''' Estimates how long production needs to refill stock from the current level to the maximum, and
''' shows the result as hours and as days, hours and minutes. Load and Reset fill the inputs and
''' result labels with default values. Rechnen checks each input box, replaces bad input with a
''' fallback value and a notice, then derives the shortfall, the hourly output and the duration. The
''' consumption checkbox appears only after the first calculation. Ticking it reveals the
''' consumption box, whose value is then added to the shortfall and checked against production.
''' </summary>
Public Class frmBasis

    Private Sub frmBasis_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'Vorbelegung
        txtMaxLager.Text = "1000"
        txtMomentLager.Text = "100"
        lblDauer.Text = "1"
        lblDiffAusgabe.Text = "900"
        lblProdStd.Text = "0"
        lblTageAusg.Text = "0"
        txtTwelfHours.Text = "100"
        lblWarning.Text = "Willkommen!"
        lblWarningT.Text = "Gib Deine Werte ein!"
        chkVerbrauch.Checked = False
        chkVerbrauch.Visible = False
    End Sub

    Private Sub btnEnde_Click(sender As Object, e As EventArgs) Handles btnEnde.Click

        Me.Close()

    End Sub

    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click

        Call ResetVar()

        'Vorbelegung
        txtMaxLager.Text = "1000"
        txtMomentLager.Text = "100"
        lblDauer.Text = "1"
        lblDiffAusgabe.Text = "900"
        lblProdStd.Text = "0"
        lblTageAusg.Text = "0"
        lblStdAusg.Text = "0"
        lblMinAusg.Text = "0"
        txtTwelfHours.Text = "100"
        ' Unlike Load, Reset blanks the notice labels. It also hides and refills the consumption
        ' box and restores the plain button caption.
        lblWarning.Text = ""
        lblWarningT.Text = ""
        chkVerbrauch.Checked = False
        chkVerbrauch.Visible = False
        txtVerbrauch.Visible = False
        txtVerbrauch.Text = "100"
        btnRechnen.Text = "Rechnen"

    End Sub

    Private Sub btnRechnen_Click(sender As Object, e As EventArgs) Handles btnRechnen.Click
        'Textfeldprüfung

        'Maximaler Bestand
        Dim iMaxLager As Integer
        ' Or and OrElse share one precedence level and are read left to right. Non-numeric text
        ' therefore makes the left part True, and CDbl is never reached. The range check keeps the
        ' later implicit Integer conversion from overflowing.
        If Not (IsNumeric(txtMaxLager.Text)) Or txtMaxLager.Text.Length = 0 OrElse Math.Abs(CDbl(txtMaxLager.Text)) > Integer.MaxValue Then
            iMaxLager = 1000
            txtMaxLager.Text = "1000"
            lblWarning.Text = "Hinweis!"
            lblWarningT.Text = "Ungültige Eingabe" & vbNewLine & "im Feld Maximaler Lagerbestand!" & vbNewLine & "Text oder leer."
        Else
            ' The text is converted implicitly; decimals are rounded.
            iMaxLager = txtMaxLager.Text
        End If

        'Momentaner Bestand
        Dim iMomLager As Integer

        If Not (IsNumeric(txtMomentLager.Text)) Or txtMomentLager.Text.Length = 0 OrElse Math.Abs(CDbl(txtMomentLager.Text)) > Integer.MaxValue Then
            iMomLager = 10
            txtMomentLager.Text = "10"
            lblWarning.Text = "Hinweis!"
            lblWarningT.Text = "Ungültige Eingabe" & vbNewLine & "im Feld Momentaner Lagerbestand!" & vbNewLine & "Text oder leer."
        Else
            iMomLager = txtMomentLager.Text
        End If

        'Produktion in 12 Stunden
        Dim iProd12 As Integer

        ' Zero is rejected because this value becomes a divisor. CInt rounds first, so input such
        ' as 0.4 also counts as zero and falls back to 10.
        If Not (IsNumeric(txtTwelfHours.Text)) Or txtTwelfHours.Text.Length = 0 OrElse Math.Abs(CDbl(txtTwelfHours.Text)) > Integer.MaxValue OrElse CInt(txtTwelfHours.Text) = 0 Then
            iProd12 = 10 'Verhindert Rechnen in der Formel mit 0
            txtTwelfHours.Text = "10"
            lblWarning.Text = "Hinweis!"
            lblWarningT.Text = "Ungültige Eingabe" & vbNewLine & "im Feld Produktion in 12 Std!" & vbNewLine & "Text, leer oder 0."
        Else
            iProd12 = txtTwelfHours.Text
        End If

        'Geschätzter Tagesverbrauch
        Dim iDiffAusg, iVerbrauch As Integer

        'Differenz mit Verbrauch, wenn CheckBox gesetzt = True, sonst ohne!
        If chkVerbrauch.Checked = True Then
            If Not (IsNumeric(txtVerbrauch.Text)) Or txtVerbrauch.Text.Length = 0 OrElse Math.Abs(CDbl(txtVerbrauch.Text)) > Integer.MaxValue Then
                iVerbrauch = 100
                txtVerbrauch.Text = "100"
                lblWarning.Text = "Hinweis!"
                lblWarningT.Text = "Ungültige Eingabe" & vbNewLine & "im Feld Tagesverbrauch!" & vbNewLine & "Text oder leer."
            Else
                iVerbrauch = txtVerbrauch.Text
            End If

            'Differenzausgabe
            iDiffAusg = iMaxLager - iMomLager + ((iVerbrauch / 24) * 12)
            lblDiffAusgabe.Text = iDiffAusg
        Else
            'Differenzausgabe
            iDiffAusg = iMaxLager - iMomLager
            lblDiffAusgabe.Text = iDiffAusg
        End If


        'Berechnung
        Dim fProdStd, fDauer, fTage, fStunden, fMinuten As Single
        'Rechnen
        fProdStd = iProd12 / 12
        fProdStd = Math.Round(fProdStd, 2) 'Ausgabe auf 2 Stellen nach dem Komma beschneiden
        lblProdStd.Text = fProdStd
        '----
        fDauer = iDiffAusg / fProdStd
        fDauer = Math.Round(fDauer, 2)
        lblDauer.Text = fDauer
        '----
        fTage = fDauer / 24
        ' Fix truncates toward zero, so only whole days are kept. Hours and minutes are taken from
        ' what remains.
        fTage = CInt(Fix(fTage))
        lblTageAusg.Text = fTage
        '----
        fStunden = fDauer - (fTage * 24)
        fStunden = CInt(Fix(fStunden))
        lblStdAusg.Text = fStunden
        '----
        fMinuten = (fDauer - (fTage * 24) - fStunden) * 60
        fMinuten = CInt(Fix(fMinuten))
        lblMinAusg.Text = fMinuten

        'Verbrauch-Prüfung
        If (iVerbrauch / 24) * 12 > iProd12 Then 'Berücksichtigt nur die Produktion.
            lblWarning.Text = "Warnung!"
            lblWarningT.Text = "Dein Verbrauch liegt höher" & vbNewLine & "als die mögliche Produktion!"
        End If

        'CheckBox nach der ersten Berechnung anzeigen
        chkVerbrauch.Visible = True

    End Sub

    ''' <summary>
    ''' Only ticking is handled. Unticking leaves the box visible and the caption "Rechnen(V)", but
    ''' Rechnen then ignores the consumption value. Each new tick resets the value to 100.
    ''' </summary>
    Private Sub chkVerbrauch_CheckedChanged(sender As Object, e As EventArgs) Handles chkVerbrauch.CheckedChanged
        'Textbox freischalten, wenn Haken gesetzt.
        If chkVerbrauch.Checked = True Then
            txtVerbrauch.Visible = True
            txtVerbrauch.Text = "100"
            btnRechnen.Text = "Rechnen(V)"
        End If
    End Sub

    Public Function ResetVar()

        Dim iTotalMaxLager As Integer = 1000
        Dim iTotalMomLager As Integer = 100
        Dim iTotalProd12 As Integer = 100
        Dim iTotalDiffAus As Integer = 900

        Dim iTotalVerbrauch As Integer = 100

        Dim fTotalProdStd As Single = 1
        Dim fTotalDauer As Single = 1
        Dim fTotalTage As Single = 1
        Dim fTotalStd As Short = 0
        Dim fTotalMin As Single = 0
        Dim fTotalRest As Single = 0

        ResetVar = Nothing
    End Function

    ''' <summary>
    ''' Shared GotFocus handler for the four input boxes. SelectAll is called late-bound on sender,
    ''' so typing replaces the whole value.
    ''' </summary>
    Private Sub AllSelect(sender As Object, e As EventArgs) Handles txtMaxLager.GotFocus, txtMomentLager.GotFocus, txtTwelfHours.GotFocus, txtVerbrauch.GotFocus
        sender.SelectAll()
    End Sub

    Private Sub MenuStrip1_ItemClicked(sender As Object, e As ToolStripItemClickedEventArgs)

    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmBasis
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBasis))
        Me.lblMaxLager = New System.Windows.Forms.Label()
        Me.lblMomentLager = New System.Windows.Forms.Label()
        Me.txtMaxLager = New System.Windows.Forms.TextBox()
        Me.txtMomentLager = New System.Windows.Forms.TextBox()
        Me.btnRechnen = New System.Windows.Forms.Button()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.btnEnde = New System.Windows.Forms.Button()
        Me.lblDiffAusgT = New System.Windows.Forms.Label()
        Me.lblDiffAusgabe = New System.Windows.Forms.Label()
        Me.lblTwelfHours = New System.Windows.Forms.Label()
        Me.txtTwelfHours = New System.Windows.Forms.TextBox()
        Me.lblDauerT = New System.Windows.Forms.Label()
        Me.lblDauer = New System.Windows.Forms.Label()
        Me.lblProdStdT = New System.Windows.Forms.Label()
        Me.lblProdStd = New System.Windows.Forms.Label()
        Me.lblTageT = New System.Windows.Forms.Label()
        Me.lblTageAusg = New System.Windows.Forms.Label()
        Me.lblStdAusg = New System.Windows.Forms.Label()
        Me.lblStdT = New System.Windows.Forms.Label()
        Me.lblMinT = New System.Windows.Forms.Label()
        Me.lblWarning = New System.Windows.Forms.Label()
        Me.lblWarningT = New System.Windows.Forms.Label()
        Me.lblVerbrauchT = New System.Windows.Forms.Label()
        Me.txtVerbrauch = New System.Windows.Forms.TextBox()
        Me.chkVerbrauch = New System.Windows.Forms.CheckBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblMinAusg = New System.Windows.Forms.Label()
        Me.lblCopyright = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblMaxLager
        '
        Me.lblMaxLager.AutoSize = True
        Me.lblMaxLager.Location = New System.Drawing.Point(12, 11)
        Me.lblMaxLager.MinimumSize = New System.Drawing.Size(80, 5)
        Me.lblMaxLager.Name = "lblMaxLager"
        Me.lblMaxLager.Size = New System.Drawing.Size(122, 13)
        Me.lblMaxLager.TabIndex = 0
        Me.lblMaxLager.Text = "Maximaler Lagerbestand"
        Me.ToolTip1.SetToolTip(Me.lblMaxLager, resources.GetString("lblMaxLager.ToolTip"))
        '
        'lblMomentLager
        '
        Me.lblMomentLager.AutoSize = True
        Me.lblMomentLager.Location = New System.Drawing.Point(187, 10)
        Me.lblMomentLager.Name = "lblMomentLager"
        Me.lblMomentLager.Size = New System.Drawing.Size(134, 13)
        Me.lblMomentLager.TabIndex = 1
        Me.lblMomentLager.Text = "Momentaner Lagerbestand"
        Me.ToolTip1.SetToolTip(Me.lblMomentLager, "Den momentanen Lagerbestand für jede Ware," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "findest du im Rathaus, wenn " &
        "Du mit dem Mauszeiger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "über die entsprechende Ware gehst:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Momentaner" &
        " Bestand/Maximal möglicher Bestand)")
        '
        'txtMaxLager
        '
        Me.txtMaxLager.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtMaxLager.Location = New System.Drawing.Point(12, 30)
        Me.txtMaxLager.Name = "txtMaxLager"
        Me.txtMaxLager.Size = New System.Drawing.Size(150, 20)
        Me.txtMaxLager.TabIndex = 0
        '
        'txtMomentLager
        '
        Me.txtMomentLager.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtMomentLager.Location = New System.Drawing.Point(188, 30)
        Me.txtMomentLager.Name = "txtMomentLager"
        Me.txtMomentLager.Size = New System.Drawing.Size(150, 20)
        Me.txtMomentLager.TabIndex = 1
        '
        'btnRechnen
        '
        Me.btnRechnen.Location = New System.Drawing.Point(10, 273)
        Me.btnRechnen.Name = "btnRechnen"
        Me.btnRechnen.Size = New System.Drawing.Size(75, 23)
        Me.btnRechnen.TabIndex = 6
        Me.btnRechnen.Text = "Rechnen"
        Me.ToolTip1.SetToolTip(Me.btnRechnen, "Startet die Berechnung. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Das Rechnen mit Tagesverbrauch wird erst möglich" &
        ", " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wenn eine erste Berechnung vollständig durchgeführt " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "wurd" &
        "e!")
        Me.btnRechnen.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Location = New System.Drawing.Point(91, 273)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 23)
        Me.btnReset.TabIndex = 7
        Me.btnReset.Text = "Reset"
        Me.ToolTip1.SetToolTip(Me.btnReset, "Setzt den Rechner wieder auf die Startwerte.")
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnEnde
        '
        Me.btnEnde.Location = New System.Drawing.Point(263, 273)
        Me.btnEnde.Name = "btnEnde"
        Me.btnEnde.Size = New System.Drawing.Size(75, 23)
        Me.btnEnde.TabIndex = 8
        Me.btnEnde.Text = "Beenden"
        Me.ToolTip1.SetToolTip(Me.btnEnde, "Beendet den Rechner.")
        Me.btnEnde.UseVisualStyleBackColor = True
        '
        'lblDiffAusgT
        '
        Me.lblDiffAusgT.AutoSize = True
        Me.lblDiffAusgT.Location = New System.Drawing.Point(10, 60)
        Me.lblDiffAusgT.Name = "lblDiffAusgT"
        Me.lblDiffAusgT.Size = New System.Drawing.Size(100, 13)
        Me.lblDiffAusgT.TabIndex = 7
        Me.lblDiffAusgT.Text = "Fehlende Rohstoffe"
        '
        'lblDiffAusgabe
        '
        Me.lblDiffAusgabe.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDiffAusgabe.Location = New System.Drawing.Point(12, 80)
        Me.lblDiffAusgabe.Name = "lblDiffAusgabe"
        Me.lblDiffAusgabe.Size = New System.Drawing.Size(150, 20)
        Me.lblDiffAusgabe.TabIndex = 8
        '
        'lblTwelfHours
        '
        Me.lblTwelfHours.AutoSize = True
        Me.lblTwelfHours.Location = New System.Drawing.Point(10, 110)
        Me.lblTwelfHours.Name = "lblTwelfHours"
        Me.lblTwelfHours.Size = New System.Drawing.Size(138, 13)
        Me.lblTwelfHours.TabIndex = 9
        Me.lblTwelfHours.Text = "Produktion aller 12 Stunden"
        Me.ToolTip1.SetToolTip(Me.lblTwelfHours, "Die Produktion aller 12 Stunden findest Du" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "in der Wirtschaftsübersicht, wenn Du die" &
        Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "jeweilige Ware wählst und mit dem Mauszeiger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " im rechten Fen" &
        "ster über die Ware gehst.")
        '
        'txtTwelfHours
        '
        Me.txtTwelfHours.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtTwelfHours.Location = New System.Drawing.Point(12, 130)
        Me.txtTwelfHours.Name = "txtTwelfHours"
        Me.txtTwelfHours.Size = New System.Drawing.Size(150, 20)
        Me.txtTwelfHours.TabIndex = 2
        '
        'lblDauerT
        '
        Me.lblDauerT.AutoSize = True
        Me.lblDauerT.Location = New System.Drawing.Point(187, 60)
        Me.lblDauerT.Name = "lblDauerT"
        Me.lblDauerT.Size = New System.Drawing.Size(90, 13)
        Me.lblDauerT.TabIndex = 11
        Me.lblDauerT.Text = "Dauer in Stunden"
        '
        'lblDauer
        '
        Me.lblDauer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDauer.Location = New System.Drawing.Point(190, 80)
        Me.lblDauer.Name = "lblDauer"
        Me.lblDauer.Size = New System.Drawing.Size(150, 20)
        Me.lblDauer.TabIndex = 12
        '
        'lblProdStdT
        '
        Me.lblProdStdT.AutoSize = True
        Me.lblProdStdT.Location = New System.Drawing.Point(10, 160)
        Me.lblProdStdT.Name = "lblProdStdT"
        Me.lblProdStdT.Size = New System.Drawing.Size(113, 13)
        Me.lblProdStdT.TabIndex = 13
        Me.lblProdStdT.Text = "Produktion pro Stunde"
        '
        'lblProdStd
        '
        Me.lblProdStd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblProdStd.Location = New System.Drawing.Point(12, 180)
        Me.lblProdStd.MinimumSize = New System.Drawing.Size(150, 20)
        Me.lblProdStd.Name = "lblProdStd"
        Me.lblProdStd.Size = New System.Drawing.Size(150, 23)
        Me.lblProdStd.TabIndex = 14
        '
        'lblTageT
        '
        Me.lblTageT.AutoSize = True
        Me.lblTageT.Location = New System.Drawing.Point(187, 110)
        Me.lblTageT.Name = "lblTageT"
        Me.lblTageT.Size = New System.Drawing.Size(32, 13)
        Me.lblTageT.TabIndex = 15
        Me.lblTageT.Text = "Tage"
        '
        'lblTageAusg
        '
        Me.lblTageAusg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTageAusg.Location = New System.Drawing.Point(190, 132)
        Me.lblTageAusg.Name = "lblTageAusg"
        Me.lblTageAusg.Size = New System.Drawing.Size(30, 20)
        Me.lblTageAusg.TabIndex = 16
        '
        'lblStdAusg
        '
        Me.lblStdAusg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblStdAusg.Location = New System.Drawing.Point(247, 132)
        Me.lblStdAusg.Name = "lblStdAusg"
        Me.lblStdAusg.Size = New System.Drawing.Size(30, 20)
        Me.lblStdAusg.TabIndex = 17
        '
        'lblStdT
        '
        Me.lblStdT.AutoSize = True
        Me.lblStdT.Location = New System.Drawing.Point(244, 110)
        Me.lblStdT.Name = "lblStdT"
        Me.lblStdT.Size = New System.Drawing.Size(47, 13)
        Me.lblStdT.TabIndex = 19
        Me.lblStdT.Text = "Stunden"
        '
        'lblMinT
        '
        Me.lblMinT.AutoSize = True
        Me.lblMinT.Location = New System.Drawing.Point(307, 110)
        Me.lblMinT.Name = "lblMinT"
        Me.lblMinT.Size = New System.Drawing.Size(45, 13)
        Me.lblMinT.TabIndex = 20
        Me.lblMinT.Text = "Minuten"
        '
        'lblWarning
        '
        Me.lblWarning.AutoSize = True
        Me.lblWarning.Location = New System.Drawing.Point(190, 160)
        Me.lblWarning.Name = "lblWarning"
        Me.lblWarning.Size = New System.Drawing.Size(0, 13)
        Me.lblWarning.TabIndex = 21
        '
        'lblWarningT
        '
        Me.lblWarningT.AutoSize = True
        Me.lblWarningT.Location = New System.Drawing.Point(190, 180)
        Me.lblWarningT.Name = "lblWarningT"
        Me.lblWarningT.Size = New System.Drawing.Size(0, 13)
        Me.lblWarningT.TabIndex = 22
        '
        'lblVerbrauchT
        '
        Me.lblVerbrauchT.AutoSize = True
        Me.lblVerbrauchT.Location = New System.Drawing.Point(10, 210)
        Me.lblVerbrauchT.Name = "lblVerbrauchT"
        Me.lblVerbrauchT.Size = New System.Drawing.Size(145, 13)
        Me.lblVerbrauchT.TabIndex = 24
        Me.lblVerbrauchT.Text = "Geschätzter Tagesverbrauch"
        Me.ToolTip1.SetToolTip(Me.lblVerbrauchT, resources.GetString("lblVerbrauchT.ToolTip"))
        '
        'txtVerbrauch
        '
        Me.txtVerbrauch.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.txtVerbrauch.Location = New System.Drawing.Point(10, 230)
        Me.txtVerbrauch.Name = "txtVerbrauch"
        Me.txtVerbrauch.Size = New System.Drawing.Size(150, 20)
        Me.txtVerbrauch.TabIndex = 4
        Me.txtVerbrauch.Visible = False
        '
        'chkVerbrauch
        '
        Me.chkVerbrauch.AutoSize = True
        Me.chkVerbrauch.Location = New System.Drawing.Point(166, 230)
        Me.chkVerbrauch.Name = "chkVerbrauch"
        Me.chkVerbrauch.Size = New System.Drawing.Size(146, 17)
        Me.chkVerbrauch.TabIndex = 5
        Me.chkVerbrauch.Text = "Mit Verbrauch berechnen"
        Me.ToolTip1.SetToolTip(Me.chkVerbrauch, "Ist dieser Haken gesetzt, wird der Eintrag in die" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Berechnung mit einbezogen. Das" &
        " Feld darf nicht leer sein!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Klicke ""Reset"", um zum Normalmodus zurück zukehren!")
        Me.chkVerbrauch.UseVisualStyleBackColor = True
        '
        'lblMinAusg
        '
        Me.lblMinAusg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMinAusg.Location = New System.Drawing.Point(310, 132)
        Me.lblMinAusg.Name = "lblMinAusg"
        Me.lblMinAusg.Size = New System.Drawing.Size(30, 20)
        Me.lblMinAusg.TabIndex = 25
        '
        'lblCopyright
        '
        Me.lblCopyright.AutoSize = True
        Me.lblCopyright.Font = New System.Drawing.Font("Monotype Corsiva", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopyright.Location = New System.Drawing.Point(262, 296)
        Me.lblCopyright.Name = "lblCopyright"
        Me.lblCopyright.Size = New System.Drawing.Size(95, 13)
        Me.lblCopyright.TabIndex = 26
        Me.lblCopyright.Text = "(C) by SyraTo 2015"
        '
        'frmBasis
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Info
        Me.ClientSize = New System.Drawing.Size(359, 320)
        Me.Controls.Add(Me.lblCopyright)
        Me.Controls.Add(Me.lblMinAusg)
        Me.Controls.Add(Me.chkVerbrauch)
        Me.Controls.Add(Me.txtVerbrauch)
        Me.Controls.Add(Me.lblVerbrauchT)
        Me.Controls.Add(Me.lblWarningT)
        Me.Controls.Add(Me.lblWarning)
        Me.Controls.Add(Me.lblMinT)
        Me.Controls.Add(Me.lblStdT)
        Me.Controls.Add(Me.lblStdAusg)
        Me.Controls.Add(Me.lblTageAusg)
        Me.Controls.Add(Me.lblTageT)
        Me.Controls.Add(Me.lblProdStd)
        Me.Controls.Add(Me.lblProdStdT)
        Me.Controls.Add(Me.lblDauer)
        Me.Controls.Add(Me.lblDauerT)
        Me.Controls.Add(Me.txtTwelfHours)
        Me.Controls.Add(Me.lblTwelfHours)
        Me.Controls.Add(Me.lblDiffAusgabe)
        Me.Controls.Add(Me.lblDiffAusgT)
        Me.Controls.Add(Me.btnEnde)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnRechnen)
        Me.Controls.Add(Me.txtMomentLager)
        Me.Controls.Add(Me.txtMaxLager)
        Me.Controls.Add(Me.lblMomentLager)
        Me.Controls.Add(Me.lblMaxLager)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBasis"
        Me.Text = "DSO Wartezeitenrechner"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents lblMaxLager As Label
    Friend WithEvents lblMomentLager As Label
    Friend WithEvents txtMaxLager As TextBox
    Friend WithEvents txtMomentLager As TextBox
    Friend WithEvents btnRechnen As Button
    Friend WithEvents btnReset As Button
    Friend WithEvents btnEnde As Button
    Friend WithEvents lblDiffAusgT As Label
    Friend WithEvents lblDiffAusgabe As Label
    Friend WithEvents lblTwelfHours As Label
    Friend WithEvents txtTwelfHours As TextBox
    Friend WithEvents lblDauerT As Label
    Friend WithEvents lblDauer As Label
    Friend WithEvents lblProdStdT As Label
    Friend WithEvents lblProdStd As Label
    Friend WithEvents lblTageT As Label
    Friend WithEvents lblTageAusg As Label
    Friend WithEvents lblStdAusg As Label
    Friend WithEvents lblStdT As Label
    Friend WithEvents lblMinT As Label
    Friend WithEvents lblWarning As Label
    Friend WithEvents lblWarningT As Label
    Friend WithEvents lblVerbrauchT As Label
    Friend WithEvents txtVerbrauch As TextBox
    Friend WithEvents chkVerbrauch As CheckBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents lblMinAusg As Label
    Friend WithEvents lblCopyright As Label
End Class

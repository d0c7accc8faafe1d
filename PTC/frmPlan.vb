' Builds a year grid of buttons, with month headers down the left, day numbers across the top, and
' one button per data row placed at its month row and day column. Each day button keeps its date
' as text in Tag and is collected in Plantage, so the refresh can refill an Arbeitstag from that
' date and redraw it through ButtonText. Clicking a day moves frmDokument's calendar to that date
' and clicks its edit button. frmDokument.MyDoc must be loaded before this form opens.
Imports Functions.Allgemein
Imports Database
Imports Objects

Public Class frmPlan

    ''' <summary>
    ''' Points only at the most recently created day button; each button gets its click handler
    ''' through AddHandler in Tageswert.
    ''' </summary>
    Private WithEvents btnWert As Button
    ''' <summary>
    ''' Holds every day button created in Tageswert, added without a key, for btnRefresh_Click to
    ''' walk.
    ''' </summary>
    Private Plantage As New Collection
    ''' <summary>One font for every marked day, so refreshing creates no new fonts.</summary>
    Private Fettschrift As New Font("Microsoft Sans Serif", 12, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))

    Private Sub frmPlan_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim MeinTag As New Arbeitstag

        Me.Cursor = Windows.Forms.Cursors.WaitCursor

        ' Month i sits at y = 30 * i + 3, so January is at 33 and December at 363, leaving y = 3
        ' free for the day header row.
        For i = 1 To 12
            Dim Monat As New Button
            Monat.Text = Monatsbezeichnung(i)
            Monat.TextAlign = ContentAlignment.MiddleCenter
            Monat.FlatStyle = FlatStyle.Flat
            Monat.BackColor = Color.FromArgb(255, 255, 255, 200)
            Monat.Height = 30
            Monat.Width = 70
            Monat.Location = New Point(3, 30 * i + 3)
            Monat.TabStop = False
            Me.ContentPanel.Controls.Add(Monat)
            Monat.Show()
        Next

        ' Day t sits at x = 30 * t + 43, so day 1 starts at 73, just right of the 70-wide month
        ' column that starts at x = 3.
        For t = 1 To 31

            Dim Zeile As New Button
            Zeile.Text = t
            Zeile.TextAlign = ContentAlignment.MiddleCenter
            Zeile.FlatStyle = FlatStyle.Flat
            Zeile.BackColor = Color.FromArgb(255, 255, 255, 200)
            Zeile.Height = 30
            Zeile.Width = 30
            Zeile.Location = New Point(30 * t + 43, 3)
            Zeile.TabStop = False
            Me.ContentPanel.Controls.Add(Zeile)
            Zeile.Show()
        Next


        ' One Arbeitstag is refilled for each row; Tageswert copies what it needs into a new
        ' button before the next Fill.
        For Each MeinTagesFrame As DataRow In frmDokument.MyDoc.Daten.Daten

            MeinTag.Fill(frmDokument.MyDoc.Daten, DateFilter(CDate(MeinTagesFrame("Datum")), False), frmDokument.MyDoc.Standardwoche)
            Tageswert(MeinTag)

        Next

        StandardToolTip.Active = frmDokument.MeineOptionen.ToolTip

        Me.Cursor = Windows.Forms.Cursors.Default

    End Sub

    Private Sub Tageswert(ByVal Tag As Arbeitstag)

        Dim Monat As Integer = Tag.Datum.Month
        Dim Tageszahl As Integer = Tag.Datum.Day

        btnWert = New Button
        Plantage.Add(btnWert, Nothing, Nothing, Nothing)

        btnWert.Name = "Wert" & Tag.Datum.Day & Tag.Datum.Month & Tag.Datum.Year
        ' The date is stored as a culture-formatted string, which CDate in btnRefresh_Click and
        ' SetDate in TagClick read back.
        btnWert.Tag = Tag.Datum.Date.ToString
        btnWert.TextAlign = ContentAlignment.MiddleCenter
        btnWert.FlatStyle = FlatStyle.Flat
        btnWert.BackColor = Color.White

        ButtonText(btnWert, Tag)

        btnWert.Height = 30
        btnWert.Width = 30
        ' Example: 15 March gives x = 30 * 15 + 43 = 493 and y = 30 * 3 + 3 = 93, matching the
        ' day-15 header and the March header.
        btnWert.Location = New Point(30 * Tageszahl + 43, 30 * Monat + 3)
        btnWert.TabStop = False
        AddHandler btnWert.Click, AddressOf TagClick
        Me.ContentPanel.Controls.Add(btnWert)
        btnWert.Show()

    End Sub

    Private Sub btnEnde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnde.Click

        Me.Close()

    End Sub

    Private Sub TagClick(ByVal sender As Object, ByVal e As EventArgs)

        ' The late-bound Tag string selects the day, and the edit button then opens it in
        ' frmDokument.
        frmDokument.ProCalendar.SetDate(sender.tag)
        frmDokument.btnBearbeiten.PerformClick()

    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click

        Dim Tag As New Arbeitstag
        Me.Cursor = Windows.Forms.Cursors.WaitCursor

        ' Only the buttons made at load are refreshed; days added to the data since then get no
        ' button until the form is reopened.
        For Each MeinButton As Button In Plantage
            With frmDokument.MyDoc
                Tag.Fill(.Daten, DateFilter(CDate(MeinButton.Tag), False), .Standardwoche)
            End With

            ButtonText(MeinButton, Tag)

        Next

        Me.Cursor = Windows.Forms.Cursors.Default

    End Sub

    Private Sub ButtonText(ByRef MeinButton As Button, ByVal MeinTag As Arbeitstag)

        Dim ToolTipText As String

        ToolTipText = MeinTag.Datum.Date.ToString("dddd") & ", " & MeinTag.Datum.Date.ToString("dd.MM.yyyy") & vbNewLine
        ' The refresh reuses buttons, so colour and font are reset first. Otherwise a day whose
        ' kind was removed would keep its old look.
        MeinButton.BackColor = Color.White
        MeinButton.ResetFont()

        ' With Sunday as first day, 1 is Sunday and 7 is Saturday, so weekends turn orange.
        If Weekday(MeinTag.Datum, FirstDayOfWeek.Sunday) = 1 Or Weekday(MeinTag.Datum, FirstDayOfWeek.Sunday) = 7 Then
            MeinButton.BackColor = Color.FromArgb(255, 255, 192, 128)
        End If

        ' Each code below replaces the weekend colour, sets the bold font and adds its description
        ' to the tooltip.
        If MeinTag.Funktion = "F" Then

            ToolTipText &= GetFunktion(MeinTag.Funktion)

            MeinButton.Font = Fettschrift
            MeinButton.BackColor = Color.FromArgb(255, 255, 192, 128)
        End If

        If MeinTag.Funktion = "U" Then

            ToolTipText &= GetFunktion(MeinTag.Funktion)

            MeinButton.Font = Fettschrift
            MeinButton.BackColor = Color.LimeGreen
        End If

        If MeinTag.Funktion = "Ü" Then

            ToolTipText &= GetFunktion(MeinTag.Funktion)

            MeinButton.Font = Fettschrift
            MeinButton.BackColor = Color.LawnGreen
        End If

        If MeinTag.Funktion = "K" Then

            ToolTipText &= GetFunktion(MeinTag.Funktion)

            MeinButton.Font = Fettschrift
            MeinButton.BackColor = Color.Red
        End If

        If MeinTag.Funktion = "W" Then

            ToolTipText &= GetFunktion(MeinTag.Funktion)

            MeinButton.Font = Fettschrift
            MeinButton.BackColor = Color.LightBlue
        End If


        ' Plain days show actual and standard times in the tooltip and keep the regular font.
        If MeinTag.Funktion = "-" Then
            ToolTipText &= "Istarbeitszeit: " & MeinTag.Beginn & " - " & MeinTag.Ende & vbNewLine
            ToolTipText &= "Sollarbeitszeit: " & MeinTag.Standardwerte.Beginn & " - " & MeinTag.Standardwerte.Ende
        End If

        ' The code itself becomes the button text.
        MeinButton.Text = MeinTag.Funktion
        TagToolTip.SetToolTip(MeinButton, ToolTipText)

    End Sub
End Class

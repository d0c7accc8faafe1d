' Checks the daily time entries of the form and gathers the resulting messages. One Validating
' handler serves the start, end, target and break boxes of all seven weekdays. It maps the
' sender's name to that day's four text boxes, then sets or clears error-provider messages on the
' day's start and end boxes only. ErrorCheck later reads those messages back from three containers
' and joins them into one report, so it reflects only boxes that have already been validated. The
' handler never sets e.Cancel, so focus can leave a box that has an error.
Partial Public Class frmNeu
    Inherits System.Windows.Forms.Form

    'Prüfen der Uhrzeiten 
    Private Sub Uhrzeitfelder_Validating(ByVal sender As System.Object, _
                                         ByVal e As System.ComponentModel.CancelEventArgs) Handles txtMontagSoll.Validating, txtMontagPause.Validating, _
                                         txtDienstagSoll.Validating, txtDienstagPause.Validating, txtMittwochSoll.Validating, _
                                         txtMittwochPause.Validating, txtDonnerstagSoll.Validating, txtDonnerstagPause.Validating, _
                                         txtFreitagSoll.Validating, txtFreitagPause.Validating, txtSamstagSoll.Validating, _
                                         txtSamstagPause.Validating, txtSonntagSoll.Validating, txtSonntagPause.Validating, _
                                         txtMontagBeginn.Validating, txtMontagEnde.Validating, _
                                         txtDienstagBeginn.Validating, txtDienstagEnde.Validating, txtMittwochBeginn.Validating, _
                                         txtMittwochEnde.Validating, txtDonnerstagBeginn.Validating, txtDonnerstagEnde.Validating, _
                                         txtFreitagBeginn.Validating, txtFreitagEnde.Validating, txtSamstagBeginn.Validating, _
                                         txtSamstagEnde.Validating, txtSonntagBeginn.Validating, txtSonntagEnde.Validating

        ' Declared as Object so the late-bound .Text and .text calls below resolve at run time on
        ' whichever TextBox is assigned; this relies on Option Strict being off.
        Dim objtxtbeginn As Object
        Dim objtxtende As Object
        'Soll als Textbox Steuerelement als Object
        Dim objtxtsoll As Object
        'Pause als Textbox Steuerelement Object
        Dim objtxtpause As Object

        'Als Date für den Vergleich der Sollarbeitszeit
        Dim datebeginn As Date = New Date
        Dim dateende As Date = New Date

        'SWITCH um die richtigen Textboxen einzutragen
        Select Case sender.name
            ' Each day's Beginn, Soll and Pause boxes share one case, while the day's Ende box has
            ' its own case further down that assigns the same four boxes, so both routes give
            ' identical results.
            Case "txtDienstagBeginn", "txtDienstagSoll", "txtDienstagPause"
                objtxtbeginn = txtDienstagBeginn
                objtxtende = txtDienstagEnde
                objtxtsoll = txtDienstagSoll
                objtxtpause = txtDienstagPause
            Case "txtMittwochBeginn", "txtMittwochSoll", "txtMittwochPause"
                objtxtbeginn = txtMittwochBeginn
                objtxtende = txtMittwochEnde
                objtxtsoll = txtMittwochSoll
                objtxtpause = txtMittwochPause
            Case "txtDonnerstagBeginn", "txtDonnerstagSoll", "txtDonnerstagPause"
                objtxtbeginn = txtDonnerstagBeginn
                objtxtende = txtDonnerstagEnde
                objtxtsoll = txtDonnerstagSoll
                objtxtpause = txtDonnerstagPause
            Case "txtFreitagBeginn", "txtFreitagSoll", "txtFreitagPause"
                objtxtbeginn = txtFreitagBeginn
                objtxtende = txtFreitagEnde
                objtxtsoll = txtFreitagSoll
                objtxtpause = txtFreitagPause
            Case "txtSamstagBeginn", "txtSamstagSoll", "txtSamstagPause"
                objtxtbeginn = txtSamstagBeginn
                objtxtende = txtSamstagEnde
                objtxtsoll = txtSamstagSoll
                objtxtpause = txtSamstagPause
            Case "txtSonntagBeginn", "txtSonntagSoll", "txtSonntagPause"
                objtxtbeginn = txtSonntagBeginn
                objtxtende = txtSonntagEnde
                objtxtsoll = txtSonntagSoll
                objtxtpause = txtSonntagPause
            Case "txtMontagEnde"
                objtxtende = txtMontagEnde
                objtxtbeginn = txtMontagBeginn
                objtxtsoll = txtMontagSoll
                objtxtpause = txtMontagPause
            Case "txtDienstagEnde"
                objtxtende = txtDienstagEnde
                objtxtbeginn = txtDienstagBeginn
                objtxtsoll = txtDienstagSoll
                objtxtpause = txtDienstagPause
            Case "txtMittwochEnde"
                objtxtende = txtMittwochEnde
                objtxtbeginn = txtMittwochBeginn
                objtxtsoll = txtMittwochSoll
                objtxtpause = txtMittwochPause
            Case "txtDonnerstagEnde"
                objtxtende = txtDonnerstagEnde
                objtxtbeginn = txtDonnerstagBeginn
                objtxtsoll = txtDonnerstagSoll
                objtxtpause = txtDonnerstagPause
            Case "txtFreitagEnde"
                objtxtende = txtFreitagEnde
                objtxtbeginn = txtFreitagBeginn
                objtxtsoll = txtFreitagSoll
                objtxtpause = txtFreitagPause
            Case "txtSamstagEnde"
                objtxtende = txtSamstagEnde
                objtxtbeginn = txtSamstagBeginn
                objtxtsoll = txtSamstagSoll
                objtxtpause = txtSamstagPause
            Case "txtSonntagEnde"
                objtxtende = txtSonntagEnde
                objtxtbeginn = txtSonntagBeginn
                objtxtsoll = txtSonntagSoll
                objtxtpause = txtSonntagPause
            ' Case Else stands for Monday's Beginn, Soll and Pause boxes, the only handled senders
            ' not listed above; any other sender name would also land here and validate Monday.
            Case Else
                objtxtbeginn = txtMontagBeginn
                objtxtende = txtMontagEnde
                objtxtsoll = txtMontagSoll
                objtxtpause = txtMontagPause
        End Select

        ' A negative padding of 20 pixels draws the error icon over the right part of the text box
        ' instead of beside it.
        MyErrorProvider.SetIconPadding(objtxtbeginn, -20)
        MyErrorProvider.SetIconPadding(objtxtende, -20)

        Try


            ' In VB a string compared with Nothing is also equal when it is empty, so this branch
            ' needs text in both start and end; And evaluates both sides.
            If Not objtxtbeginn.Text = Nothing And Not objtxtende.Text = Nothing Then

                'Erfasste Starzuit in ein Dateformat umwandeln
                datebeginn = DateTime.Parse(Now.Date.ToShortDateString & " " & objtxtbeginn.Text)
                ' Both times are joined to today's date in the current culture's short format, so
                ' the comparison below looks only at the clock time, and text that cannot be
                ' parsed raises the FormatException caught at the end. Example: 08:00 and 16:30
                ' give 510 minutes and pass, 17:00 and 08:00 give -540 and are flagged, and equal
                ' times give 0 and pass.
                dateende = DateTime.Parse(Now.Date.ToShortDateString & " " & objtxtende.Text)

                'Prüfen ob die Startzeit vor der Endzeit liegt
                If DateDiff(DateInterval.Minute, datebeginn, dateende) < 0 Then
                    ' Both boxes get an error so the problem shows next to either field, whichever
                    ' one the user edits next.
                    MyErrorProvider.SetError(objtxtbeginn, "Die Uhrzeit für den Arbeitsbeginn muss vor dem Arbeitsende liegen.")
                    MyErrorProvider.SetError(objtxtende, "Die Uhrzeit für den Arbeitsende muss nach dem Arbeitsbeginn liegen.")
                    'Prüfen ob die Sollarbeitszeit mit der Gemachten für den tag übereinstimmt


                Else
                    'Prüfen ob Soll und Pause ausgefültl
                    If objtxtsoll.text = Nothing Then
                        ' An empty target or break is written back into the box as 0, so the user
                        ' sees the value and Sollcheck always receives a non-empty string.
                        objtxtsoll.text = "0"
                    End If

                    If objtxtpause.text = Nothing Then
                        objtxtpause.text = "0"
                    End If

                    ' When Sollcheck returns False for the four box texts, both start and end are
                    ' marked; a True result clears both.
                    If Not Functions.Allgemein.Sollcheck(objtxtbeginn.Text, objtxtende.Text, objtxtsoll.Text, objtxtpause.Text) Then
                        MyErrorProvider.SetError(objtxtbeginn, "Die für diesen Tag hinterlegten Arbeitszeiten stimmen nicht mit der Sollarbeitszeit und Pause überein.")
                        MyErrorProvider.SetError(objtxtende, "Die für diesen Tag hinterlegten Arbeitszeiten stimmen nicht mit der Sollarbeitszeit und Pause überein.")

                    Else
                        ' An empty message removes the icon, and ErrorCheck then skips these
                        ' boxes.
                        MyErrorProvider.SetError(objtxtbeginn, "")
                        MyErrorProvider.SetError(objtxtende, "")

                    End If
                End If

            ElseIf objtxtsoll.text = Nothing Or objtxtsoll.text = "0" Then
                ' Start, end or both are empty here and no target time is set (empty or 0), so any
                ' earlier error is cleared, even if only one of the two times is filled.
                MyErrorProvider.SetError(objtxtbeginn, "")
                MyErrorProvider.SetError(objtxtende, "")
            Else
                ' An empty start or end counts as an error only when a target time other than 0
                ' was entered.
                MyErrorProvider.SetError(objtxtbeginn, "Wenn eine Sollarbeitzeit erfasst wurde, darf dieses Feld nicht leer sein.")
                MyErrorProvider.SetError(objtxtende, "Wenn eine Sollarbeitzeit erfasst wurde, darf dieses Feld nicht leer sein.")

            End If
        Catch ex As FormatException
            ' Only this exception type is handled here; both boxes get the same message because
            ' the code does not tell which of the two parses failed.
            MyErrorProvider.SetError(objtxtbeginn, "Eine der beiden eingegebene Uhrzeiten ist ungültig.")
            MyErrorProvider.SetError(objtxtende, "Eine der beiden eingegebene Uhrzeiten ist ungültig.")

        End Try

    End Sub

    'Rückgabe der gemachten Fehler
    Private Function ErrorCheck() As String
        'Fehler als boolen
        Dim Fehler As Boolean = False
        'Die gemachten Fehler als String
        Dim strFehler As String = "Ergebnis der Eingabeüberprüfung:" & vbNewLine

        'Prüfen auf Fehler in allen Bereichen
        ' Über Kopien: unter Mono fügt GetError dem Panel je Feld ein Symbol-Steuerelement an.
        For Each ctrl As Windows.Forms.Control In New ArrayList(Me.MyContentPanel1.Controls)
            ' GetError returns an empty string for a control without an error, which the
            ' comparison with Nothing treats as no error; only direct children of the panel are
            ' checked, not controls nested inside them.
            If Me.MyErrorProvider.GetError(ctrl) <> Nothing Then
                ' Each error becomes one line of the form "Tag - message", so the control's Tag
                ' supplies the label, and a control without a Tag yields a line starting with " -
                ' ".
                strFehler = strFehler & ctrl.Tag & " - " & MyErrorProvider.GetError(ctrl) & vbNewLine
                Fehler = True
            End If
        Next

        ' Same scan for the second panel; a control with an error that sits in none of the three
        ' containers is never reported.
        For Each ctrl As Windows.Forms.Control In New ArrayList(Me.MyContentPanel3.Controls)
            If Me.MyErrorProvider.GetError(ctrl) <> Nothing Then
                strFehler = strFehler & ctrl.Tag & " - " & MyErrorProvider.GetError(ctrl) & vbNewLine
                Fehler = True
            End If
        Next

        For Each ctrl As Windows.Forms.Control In New ArrayList(Me.TableLayoutPanel2.Controls)
            If Me.MyErrorProvider.GetError(ctrl) <> Nothing Then
                strFehler = strFehler & ctrl.Tag & " - " & MyErrorProvider.GetError(ctrl) & vbNewLine
                Fehler = True
            End If
        Next

        ' Fehler is set only when at least one message was appended, so the header line alone is
        ' never returned.
        If Fehler = True Then
            Return strFehler
        Else
            ' An error-free form is signalled by this fixed text rather than by an empty string.
            Return "keine Fehler"
        End If
    End Function
End Class

''' <summary>
''' Filters key presses for a text control passed as sender: digits, backspace and minus pass, and
''' Typ allows one comma or one colon; other keys are suppressed.
''' </summary>
Public Module Eingabe

    ''' <summary>Nur Ziffern oder Tatsatur-Input erlauben</summary>
    Public Function KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs, Optional ByVal Typ As String = "Ganzzahl") As Boolean

        With sender

            Select Case Asc(e.KeyChar)

                ' The case value is 44 when Typ is "Dezimalzahl" and 0 otherwise, because 44 And
                ' True is 44, so for other types a comma falls to Case Else.
                Case 44 And (Typ = "Dezimalzahl")

                    If InStr(.Text, ",") < 1 Then

                        ' An empty or fully selected field gets "0," and the typed key is
                        ' suppressed; otherwise the comma is typed normally.
                        If ((.TextLength = 0) Or (.SelectionLength = .TextLength)) Then

                            If .SelectionLength > 0 Then
                                .Text = ""
                            End If

                            .AppendText("0,")

                            e.Handled = True

                        End If

                    Else

                        e.Handled = True

                    End If

                ' Colon works the same way, giving 58 or 0.
                Case 58 And (Typ = "Uhrzeit")

                    If InStr(.Text, ":") < 1 Then

                        If ((.TextLength = 0) Or (.SelectionLength = .TextLength)) Then

                            If .SelectionLength > 0 Then
                                .Text = ""
                            End If

                            .AppendText("0:")

                            e.Handled = True

                        End If

                    Else

                        e.Handled = True

                    End If

                Case 48 To 57, 8, 45
                    'Nur Ziffern, Backspace und Minus erlauben

                Case Else

                    'KeyPress Unterdruecken
                    e.Handled = True

            End Select

        End With

    End Function

End Module

' Restricts seven text boxes on the form so that typed input can only be the sixteen DTMF keypad
' symbols 0–9, *, # and A–D, plus backspace for editing. Each box has its own KeyPress handler
' with the same test. An accepted key has any lowercase a–d changed to uppercase and is let
' through. Every other key is marked handled and never reaches the box. The handlers share no
' state and need no particular call order.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

     
    Private Sub TextBox_ANIID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_ANIID.KeyPress

        ' Backspace is the only control character accepted, so keys such as Enter are swallowed
        ' too. Char.IsDigit also accepts other Unicode decimal digits, such as full-width ones,
        ' not only ASCII 0–9.
        If (Char.IsDigit(e.KeyChar) Or (e.KeyChar = "#") Or (e.KeyChar = "*") Or (e.KeyChar = "A") Or (e.KeyChar = "B") _
        Or (e.KeyChar = "C") Or (e.KeyChar = "D") Or (e.KeyChar = ControlChars.Back) Or (e.KeyChar = "a") Or (e.KeyChar = "b") Or (e.KeyChar = "c") Or (e.KeyChar = "d")) Then

            ' Rewriting e.KeyChar changes the character the box inserts, so typing "b" stores "B".
            ' Digits, symbols and backspace are not lowercase and pass through unchanged.
            If Char.IsLower(e.KeyChar) Then e.KeyChar = Char.ToUpper(e.KeyChar)

            ' False lets the TextBox insert the possibly uppercased character in the normal way.
            e.Handled = False

        Else

            ' True cancels the keystroke, so typing "E" or "+" leaves the box's text unchanged.
            e.Handled = True

        End If

    End Sub

    Private Sub TextBoxPTTID_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPTTID.KeyPress
        ' This is the same filter as the one above. Any change to the allowed set has to be
        ' repeated in all seven handlers to keep the boxes accepting the same keys.
        If (Char.IsDigit(e.KeyChar) Or (e.KeyChar = "#") Or (e.KeyChar = "*") Or (e.KeyChar = "A") Or (e.KeyChar = "B") _
        Or (e.KeyChar = "C") Or (e.KeyChar = "D") Or (e.KeyChar = ControlChars.Back) Or (e.KeyChar = "a") Or (e.KeyChar = "b") Or (e.KeyChar = "c") Or (e.KeyChar = "d")) Then

            If Char.IsLower(e.KeyChar) Then e.KeyChar = Char.ToUpper(e.KeyChar)

            e.Handled = False

        Else

            e.Handled = True

        End If
    End Sub

    Private Sub TextBox_ANI_EndTx_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_ANI_EndTx.KeyPress

        If (Char.IsDigit(e.KeyChar) Or (e.KeyChar = "#") Or (e.KeyChar = "*") Or (e.KeyChar = "A") Or (e.KeyChar = "B") _
        Or (e.KeyChar = "C") Or (e.KeyChar = "D") Or (e.KeyChar = ControlChars.Back) Or (e.KeyChar = "a") Or (e.KeyChar = "b") Or (e.KeyChar = "c") Or (e.KeyChar = "d")) Then

            If Char.IsLower(e.KeyChar) Then e.KeyChar = Char.ToUpper(e.KeyChar)

            e.Handled = False

        Else

            e.Handled = True

        End If
    End Sub

    Private Sub TextBox遥晕_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox遥晕.KeyPress

        If (Char.IsDigit(e.KeyChar) Or (e.KeyChar = "#") Or (e.KeyChar = "*") Or (e.KeyChar = "A") Or (e.KeyChar = "B") _
        Or (e.KeyChar = "C") Or (e.KeyChar = "D") Or (e.KeyChar = ControlChars.Back) Or (e.KeyChar = "a") Or (e.KeyChar = "b") Or (e.KeyChar = "c") Or (e.KeyChar = "d")) Then

            If Char.IsLower(e.KeyChar) Then e.KeyChar = Char.ToUpper(e.KeyChar)

            e.Handled = False

        Else

            e.Handled = True

        End If

    End Sub

    Private Sub TextBox遥毙_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox遥毙.KeyPress


        If (Char.IsDigit(e.KeyChar) Or (e.KeyChar = "#") Or (e.KeyChar = "*") Or (e.KeyChar = "A") Or (e.KeyChar = "B") _
        Or (e.KeyChar = "C") Or (e.KeyChar = "D") Or (e.KeyChar = ControlChars.Back) Or (e.KeyChar = "a") Or (e.KeyChar = "b") Or (e.KeyChar = "c") Or (e.KeyChar = "d")) Then

            If Char.IsLower(e.KeyChar) Then e.KeyChar = Char.ToUpper(e.KeyChar)

            e.Handled = False

        Else

            e.Handled = True

        End If
    End Sub

    Private Sub TextBox激活_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox激活.KeyPress


        If (Char.IsDigit(e.KeyChar) Or (e.KeyChar = "#") Or (e.KeyChar = "*") Or (e.KeyChar = "A") Or (e.KeyChar = "B") _
        Or (e.KeyChar = "C") Or (e.KeyChar = "D") Or (e.KeyChar = ControlChars.Back) Or (e.KeyChar = "a") Or (e.KeyChar = "b") Or (e.KeyChar = "c") Or (e.KeyChar = "d")) Then

            If Char.IsLower(e.KeyChar) Then e.KeyChar = Char.ToUpper(e.KeyChar)

            e.Handled = False

        Else

            e.Handled = True

        End If

    End Sub

    Private Sub TextBox_紧急报警码_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox_紧急报警码.KeyPress

        If (Char.IsDigit(e.KeyChar) Or (e.KeyChar = "#") Or (e.KeyChar = "*") Or (e.KeyChar = "A") Or (e.KeyChar = "B") _
        Or (e.KeyChar = "C") Or (e.KeyChar = "D") Or (e.KeyChar = ControlChars.Back) Or (e.KeyChar = "a") Or (e.KeyChar = "b") Or (e.KeyChar = "c") Or (e.KeyChar = "d")) Then

            If Char.IsLower(e.KeyChar) Then e.KeyChar = Char.ToUpper(e.KeyChar)

            e.Handled = False

        Else

            ' A rejected key here likewise leaves the box's content exactly as it was.
            e.Handled = True

        End If
    End Sub

End Class

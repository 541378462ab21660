''' <summary>
''' A four-function calculator. Each operator works out the sum so far, so 2 + 3 * 4 = gives 20.
''' Typed keys press the button with the same caption, and Enter presses "=".
''' </summary>
Public Class calc

    Dim total As Double
    ' The operator waiting for its second number; "" after "=" or "C".
    Dim pending As String = ""
    ' True when the next digit starts a new number in the display.
    Dim fresh As Boolean = True

    Private Sub Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button0.Click, Button1.Click, Button2.Click, Button3.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, ButtonPoint.Click, ButtonPlus.Click, ButtonMinus.Click, ButtonTimes.Click, ButtonDivide.Click, ButtonEquals.Click, ButtonClear.Click
        Dim key As String = sender.Text
        Select Case key
            Case "C"
                clear()
            Case "+", "-", "*", "/", "="
                Dim entry As Double = display.Text
                If pending = "" Then
                    total = entry
                ElseIf Not fresh Then
                    ' A second operator in a row only replaces the first.
                    Select Case pending
                        Case "+" : total = total + entry
                        Case "-" : total = total - entry
                        Case "*" : total = total * entry
                        Case "/"
                            If entry = 0 Then
                                MessageBox.Show("Cannot divide by zero")
                                clear()
                                Exit Sub
                            End If
                            total = total / entry
                    End Select
                End If
                If key = "=" Then pending = "" Else pending = key
                display.Text = total
                fresh = True
            Case "."
                If fresh Then
                    display.Text = "0."
                    fresh = False
                ElseIf Not display.Text.Contains(".") Then
                    display.Text = display.Text & "."
                End If
            Case Else
                If fresh Or display.Text = "0" Then display.Text = key Else display.Text = display.Text & key
                fresh = False
        End Select
    End Sub

    Private Sub clear()
        total = 0
        pending = ""
        fresh = True
        display.Text = "0"
    End Sub

    Private Sub calc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        For Each b As Control In DoubleBufferedTableLayoutPanel1.Controls
            If TypeOf b Is Button And b.Text = Char.ToUpper(e.KeyChar) Then
                CType(b, Button).PerformClick()
                e.Handled = True
            End If
        Next
    End Sub

End Class

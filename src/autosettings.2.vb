' Keeps two pairs of numeric up-down controls, min/max and min2/max2, ordered so that each minimum
' stays below its maximum. Each ValueChanged handler pushes a crossing value back one step away
' from its partner, then sets its own Increment through getincrement.
Partial Public Class autosettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Picks a step size that grows with the value. For example, 25 gives 1, 3.5 gives 0.05 and 150
    ''' gives 10. Below 1 no band matches, so the inc passed in is returned unchanged.
    ''' </summary>
    Function getincrement(ByVal odds As Decimal, ByVal inc As Decimal)
        If odds >= 100 Then
            inc = 10
        ElseIf odds >= 50 Then
            inc = 5
        ElseIf odds >= 30 Then
            inc = 2
        ElseIf odds >= 20 Then
            inc = 1
        ElseIf odds >= 10 Then
            inc = 0.5D
        ElseIf odds >= 6 Then
            inc = 0.2D
        ElseIf odds >= 4 Then
            inc = 0.1D
        ElseIf odds >= 3 Then
            inc = 0.05D
        ElseIf odds >= 2 Then
            inc = 0.02D
        ElseIf odds >= 1 Then
            inc = 0.01D
        End If
        Return inc
    End Function
    Private Sub min_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles min.ValueChanged
        Dim myint = Convert.ToDouble(min.Value)
        If myint >= Convert.ToDouble(max.Value) Then
            ' Example: with max at 20, a min of 20 first becomes 19.99, which gets a step of 0.5,
            ' so min ends at 19.5. Setting Value here raises ValueChanged again, and that second
            ' call only refreshes the step.
            min.Value = Convert.ToDouble(max.Value) - 0.01
            min.Increment = getincrement(min.Value, min.Increment)
            min.Value = max.Value - min.Increment
        End If
        min.Increment = getincrement(min.Value, min.Increment)
    End Sub
    Private Sub max_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles max.ValueChanged
        Dim myint = Convert.ToDouble(max.Value)
        If myint <= Convert.ToDouble(min.Value) Then
            ' Example: with min at 20, a max of 20 becomes 20.01, which gets a step of 1, so max
            ' ends at 21.
            max.Value = Convert.ToDouble(min.Value) + 0.01
            max.Increment = getincrement(max.Value, max.Increment)
            max.Value = min.Value + max.Increment
        End If
        max.Increment = getincrement(max.Value, max.Increment)
    End Sub

    ''' <summary>
    ''' Same ordering rule as max, applied to the min2/max2 pair.
    ''' </summary>
    Private Sub max2_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles max2.ValueChanged
        Dim myint = Convert.ToDouble(max2.Value)
        If myint <= Convert.ToDouble(min2.Value) Then
            max2.Value = Convert.ToDouble(min2.Value) + 0.01
            max2.Increment = getincrement(max2.Value, max2.Increment)
            max2.Value = min2.Value + max2.Increment
        End If
        max2.Increment = getincrement(max2.Value, max2.Increment)
    End Sub

    Private Sub min2_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles min2.ValueChanged
        Dim myint = Convert.ToDouble(min2.Value)
        If myint >= Convert.ToDouble(max2.Value) Then
            ' Same ordering rule as min, applied to the min2/max2 pair.
            min2.Value = Convert.ToDouble(max2.Value) - 0.01
            min2.Increment = getincrement(min2.Value, min2.Increment)
            min2.Value = max2.Value - min2.Increment
        End If
        min2.Increment = getincrement(min2.Value, min2.Increment)
    End Sub
End Class

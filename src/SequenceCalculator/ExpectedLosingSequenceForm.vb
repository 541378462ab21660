' Takes a percentage from the evalue control and, for a fixed ladder of counts from 100 to 500000,
' fills a label per count with the number of trials n for which (1 - p/100)^n falls to 1/count.
' Each result is rounded to one decimal place. The Load handler supplies a starting percentage of
' 25 when the control holds 1, and every later change recomputes all the labels together.
Imports RENTELIO
Namespace Global.SequenceCalculator
Public Class ExpectedLosingSequenceForm

    Private Sub ExpectedLosingSequenceForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Only the exact value 1 is replaced, so any other value already set on the control is
        ' kept as it is.
        If evalue.Value = 1 Then
            evalue.Value = 25
        End If
    End Sub

    ''' <summary>
    ''' Solves (1 - p/100)^n = 1/N for n, giving n = ln N / -ln(1 - p/100), where p is evalue.Value.
    ''' For example, with p = 25: ln 100 ≈ 4.605 and -ln 0.75 ≈ 0.2877, so n ≈ 16.008, which shows
    ''' as 16.
    ''' </summary>
    Private Sub evalue_ValueChanged(sender As Object, e As EventArgs) Handles evalue.ValueChanged
        ' Math.Log(x, Math.E) is the natural logarithm. The value is rounded to one decimal as a
        ' Double, narrowed by CSng, and then implicitly converted to text when it is assigned to
        ' the label.
        Result100Label.Text = CSng(Math.Round(Math.Log(100, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result200Label.Text = CSng(Math.Round(Math.Log(200, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result300Label.Text = CSng(Math.Round(Math.Log(300, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result400Label.Text = CSng(Math.Round(Math.Log(400, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result500Label.Text = CSng(Math.Round(Math.Log(500, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result600Label.Text = CSng(Math.Round(Math.Log(600, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result700Label.Text = CSng(Math.Round(Math.Log(700, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result800Label.Text = CSng(Math.Round(Math.Log(800, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result900Label.Text = CSng(Math.Round(Math.Log(900, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        ' Each line differs only in the constant N and its target label, so a new row needs a
        ' matching label and this same expression with its N.
        Result1000Label.Text = CSng(Math.Round(Math.Log(1000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result1500Label.Text = CSng(Math.Round(Math.Log(1500, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result2000Label.Text = CSng(Math.Round(Math.Log(2000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result2500Label.Text = CSng(Math.Round(Math.Log(2500, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result3000Label.Text = CSng(Math.Round(Math.Log(3000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result3500Label.Text = CSng(Math.Round(Math.Log(3500, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result4000Label.Text = CSng(Math.Round(Math.Log(4000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result4500Label.Text = CSng(Math.Round(Math.Log(4500, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result5000Label.Text = CSng(Math.Round(Math.Log(5000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result6000Label.Text = CSng(Math.Round(Math.Log(6000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result8000Label.Text = CSng(Math.Round(Math.Log(8000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result10000Label.Text = CSng(Math.Round(Math.Log(10000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result15000Label.Text = CSng(Math.Round(Math.Log(15000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result20000Label.Text = CSng(Math.Round(Math.Log(20000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result25000Label.Text = CSng(Math.Round(Math.Log(25000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result30000Label.Text = CSng(Math.Round(Math.Log(30000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result40000Label.Text = CSng(Math.Round(Math.Log(40000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result60000Label.Text = CSng(Math.Round(Math.Log(60000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result80000Label.Text = CSng(Math.Round(Math.Log(80000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        Result100000Label.Text = CSng(Math.Round(Math.Log(100000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
        ' Because n grows with ln N, the larger counts differ only a little. With p = 25, N =
        ' 500000 gives about 13.12 / 0.2877 ≈ 45.6.
        Result500000Label.Text = CSng(Math.Round(Math.Log(500000, Math.E) / -Math.Log((1 - (evalue.Value / 100)), Math.E), 1))
    End Sub

    ''' <summary>
    ''' The body is empty, so clicking this label has no effect.
    ''' </summary>
    Private Sub Label38_Click(sender As Object, e As EventArgs) Handles Label38.Click

    End Sub

    ''' <summary>
    ''' The body is empty, so no custom drawing happens for this panel.
    ''' </summary>
    Private Sub DoubleBufferedTableLayoutPanel3_Paint(sender As Object, e As PaintEventArgs) Handles DoubleBufferedTableLayoutPanel3.Paint

    End Sub
End Class
End Namespace

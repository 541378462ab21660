' Offers three choices, and each one stores 0, 1 or 2 in the shared variable w and then closes the
' form. Load first sets w to 0, so closing the window any other way leaves 0.
Imports System.Windows.Forms
Public Class memory


    Private Sub memory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        w = 0

    End Sub

    ''' <summary>
    ''' This stores the same 0 that Load sets, so it matches closing the window directly.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        w = 0
        Me.Close()


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        w = 1
        Me.Close()

    End Sub

    ''' <summary>
    ''' Stores the highest value, 2, before closing.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        w = 2
        Me.Close()

    End Sub

    Private Sub DoubleBufferedTableLayoutPanel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles DoubleBufferedTableLayoutPanel1.Paint

    End Sub

    Private Sub Label1_Click(sender As System.Object, e As System.EventArgs) Handles Label1.Click

    End Sub
End Class

''' <summary>
''' Enables its timer on load, widens the bar one pixel per tick, then hides itself and shows Form1
''' at width 200.
''' </summary>
Public Class entrada
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        barra.Width += 1
        If barra.Width = 200 Then
            Me.Hide()
            Form1.Show()
        End If
    End Sub

    Private Sub entrada_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Timer1.Enabled = True
    End Sub
End Class

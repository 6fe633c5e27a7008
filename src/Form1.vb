''' <summary>
''' Closes the entrada form's default instance whenever this main window closes.
''' </summary>
Public Class Form1
    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        entrada.Close()
    End Sub
End Class

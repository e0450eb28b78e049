Imports System.IO

Public Class Ventana3
    Private Sub Ventana3_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Cancelling the user's close and hiding instead keeps this instance alive, so it can be shown
        ' again with its state intact; any other close (shutdown, logoff, application exit) goes ahead.
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub

    Private Sub Leyenda_Click(sender As Object, e As EventArgs) Handles Leyenda.Click
        Dim leyendaPath As String = Path.Combine(Application.StartupPath, "Leyenda.txt")

        If File.Exists(leyendaPath) Then
            ' Opens the file with whatever program is associated with .txt files.
            Process.Start(leyendaPath)
        Else
            MessageBox.Show("El archivo Leyenda.txt no se encontró.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class

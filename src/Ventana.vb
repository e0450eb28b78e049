Public Class Ventana
    Public botonClickeado As Button
    Dim form3 As New Ventana3

    Private Sub Tecla_Click(sender As Object, e As EventArgs) Handles Tecla1.Click, Tecla2.Click, Tecla3.Click, Tecla4.Click
        botonClickeado = CType(sender, Button)
        Dim form2 As New Ventana2(botonClickeado.Text)
        form2.ShowDialog()
    End Sub

    Private Sub Ayuda_Click(sender As Object, e As EventArgs) Handles Ayuda.Click
        form3.Show()
    End Sub
End Class

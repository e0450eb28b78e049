Public Class Ventana
    Public botonClickeado As Button
    Dim form3 As New Ventana3

    Private Sub Ventana_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Conectar(My.Application.CommandLineArgs.FirstOrDefault())
    End Sub

    ''' <summary>
    ''' Opens the keypad's serial port; when it cannot be opened the window stays usable without it.
    ''' </summary>
    Friend Sub Conectar(puerto As String)
        Try
            SerialPort1.PortName = puerto
            SerialPort1.Open()
        Catch ex As Exception
            MessageBox.Show("No se pudo abrir el puerto serie " & puerto & ": " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Tecla_Click(sender As Object, e As EventArgs) Handles Tecla1.Click, Tecla2.Click, Tecla3.Click, Tecla4.Click
        botonClickeado = CType(sender, Button)
        Dim form2 As New Ventana2(botonClickeado.Text)
        form2.ShowDialog()
    End Sub

    Private Sub Ayuda_Click(sender As Object, e As EventArgs) Handles Ayuda.Click
        form3.Show()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Mono raises no DataReceived event, so the device's lines are read here, on the window's thread.
        Do While SerialPort1.IsOpen AndAlso SerialPort1.BytesToRead > 0
            Select Case SerialPort1.ReadLine().Trim()
                Case "SUBIR" : VolumeControl.VolumeUp()
                Case "BAJAR" : VolumeControl.VolumeDown()
                Case "SILENCIO" : VolumeControl.MuteVolume()
                Case "1" : SendKeys.SendWait(Tecla1.Text)
                Case "2" : SendKeys.SendWait(Tecla2.Text)
                Case "3" : SendKeys.SendWait(Tecla3.Text)
                Case "4" : SendKeys.SendWait(Tecla4.Text)
            End Select
        Loop
    End Sub
End Class

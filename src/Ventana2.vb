Public Class Ventana2
    Dim form1 As Ventana
    Dim form3 As New Ventana3
    Dim buttonText As String = ""


    ''' <summary>
    ''' With this constructor form1 stays Nothing; with the other one, buttonText stays empty.
    ''' </summary>
    Public Sub New(Optional btnText As String = "")
        InitializeComponent()
        buttonText = btnText
    End Sub

    Private Sub Ventana2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Set the text of Combinacion TextBox to the text of the clicked button
        Combinacion.Text = buttonText

        ' Move the cursor to the end of the text
        Combinacion.SelectionStart = Combinacion.TextLength
        Combinacion.SelectionLength = 0

        ' Select all the text in Combinacion
        Combinacion.SelectAll()

        ' Set focus to the Combinacion TextBox
        Combinacion.Focus()

    End Sub

    Public Sub New(ByRef f1 As Ventana)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        form1 = f1
    End Sub

    Private Sub Cancelar_Click(sender As Object, e As EventArgs) Handles Cancelar.Click
        Me.Close()
    End Sub

    Private Sub Cerrar_Click(sender As Object, e As EventArgs) Handles Cerrar.Click
        Me.Close()
    End Sub

    Private Sub Combinacion_KeyDown(sender As Object, e As KeyEventArgs) Handles Combinacion.KeyDown
        If e.KeyCode = Keys.Enter Then
            Aceptar_Click(sender, e)
            ' Suppressing the key stops the single-line box from handling Enter or Escape itself.
            e.SuppressKeyPress = True
        ElseIf e.KeyCode = Keys.Escape Then
            Cancelar_Click(sender, e)
            e.SuppressKeyPress = True
        End If
    End Sub

    Private Sub Aceptar_Click(sender As Object, e As EventArgs) Handles Aceptar.Click
        ' Writes to Ventana.botonClickeado rather than through form1, so the result does not
        ' depend on which constructor built this dialog. An empty box gives an empty text.
        Ventana.botonClickeado.Text = Combinacion.Text
        Me.Close()
    End Sub

End Class

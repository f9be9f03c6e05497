''' <summary>
''' Shows the characters of a fixed ten-character string one at a time, together with their index,
''' using a shared counter that starts at 0 on load and that two buttons move forward or back.
''' </summary>
Public Class Form1

    Dim s As String = "Hola mundo"
    Dim chars = s.ToCharArray
    Dim ctr As Integer

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load

        txt_entrada.Text = s

        ctr = 0
        txt_cadena.Text = chars(ctr)
        Label1.Text = ctr

    End Sub


    Public Sub btn_converter_Click(sender As Object, e As EventArgs) Handles btn_converter.Click
        txt_entrada.Text = s

        ' Only 0 to 8 may increment, so the counter tops out at 9, the last character's index.
        If ctr >= 0 And ctr < 9 Then
            ctr = ctr + 1
            txt_cadena.Text = chars(ctr)
            Label1.Text = ctr
        Else
            If ctr = 9 Then
                ctr = 9
            End If
        End If
    End Sub

    Private Sub btn_converter2_Click(sender As Object, e As EventArgs) Handles btn_converter2.Click
        txt_entrada.Text = s

        ' Only 1 to 9 may decrement, so the counter never drops below 0.
        If ctr <= 9 And ctr > 0 Then
            ctr = ctr - 1
            txt_cadena.Text = chars(ctr)
            Label1.Text = ctr
        Else
            If ctr = 0 Then
                ctr = 0
            End If
        End If
    End Sub
End Class

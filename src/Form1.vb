''' <summary>
''' Toggles the form between a narrow 288-pixel width and a wide 789-pixel width, using the button's
''' caption to track which state it is in.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The caption is the only state flag, so this literal must match the one set below
        ' exactly.
        If Button1.Text = "Entradas del dia en Privitix RSS" Then
            Me.Width = 789
            Button1.Text = "Cerrar"
        Else
            Me.Width = 288
            Button1.Text = "Entradas del dia en Privitix RSS"
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Width = 288
    End Sub
End Class

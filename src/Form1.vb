''' <summary>
''' Runs a loading screen: each timer tick advances the progress bar and its percentage label, and
''' once the bar reaches 100 it hides this form, opens Form3 and shows release notes.
''' </summary>
Public Class Form1
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If (ProgressBar1.Value < 100) Then
            ' Starting from 0, steps of 2 reach exactly 100 after 50 ticks, so the next tick takes
            ' the Else branch.
            ProgressBar1.Value = ProgressBar1.Value + 2
            Label2.Text = "Cargando: " & ProgressBar1.Value & " %"
        Else
            ' Stop first so no later tick reopens Form3.
            Timer1.Enabled = False
            Me.Hide()
            Form3.Show()
            MsgBox("***************NOTAS DE VERSIÓN**************" + vbCr + "Sólo se encuentran habilitados los Hosts B, C, H y G" + vbCr + "DESARROLLADO POR:" + vbCr + "Pérez Ruiz Juan Carlos -----> Diseño y Programación" + vbCr + "López Núñez Ana María-----> Programación")
        End If
    End Sub
End Class

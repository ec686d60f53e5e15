Public Class Form1




    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        'il bottone Inizio diventa invisibile dopo che viene premuto. per farvi ricomparire le pareti e il bottone della rete. -vedi private button2_click -
        Button1.Hide()
        Label5.Hide()






    End Sub

    ''' <summary>
    ''' Fires when the pointer moves off the path onto the background; a hidden Button1 means a run
    ''' is active.
    ''' </summary>
    Private Sub livello1_MouseEnter(sender As Object, e As EventArgs) Handles livello1.MouseEnter
        'una volta che tocco le pareti esterne si genera questa funzione.


        If Button1.Visible = False Then
            MsgBox("hai fallito", MsgBoxStyle.Critical)
            ' Showing Button1 ends the run, so further touches are ignored.
            Button1.Visible = True
            Panel31.Hide()
            Panel32.Hide()
            Button2.Show()
        End If
    End Sub


    Private Sub Panel33_MouseEnter(sender As Object, e As EventArgs) Handles Panel33.MouseEnter
        'la uscita.

        If Button1.Visible = False Then
            MsgBox("Hai Completato il livello.", MsgBoxStyle.Information)
            Button1.Show()
            livello1.Hide()
            livello2.Show()
            Panel31.Hide()
            Panel32.Hide()
            Button2.Show()
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'il bottone col quadrato serve per far comparire e scomparire la rete
        If Button1.Visible = False Then

            ' Button2 hides so the extra walls stay until the run fails or ends.
            Panel31.Show()
            Panel32.Show()
            Button2.Hide()
        End If

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'il secondo livello hai la possibilita di tornare al primo.
        livello2.Hide()
        ' Button1 is already visible, so play needs a new start.
        livello1.Show()
    End Sub
End Class

''' <summary>
''' Simulates sending a message as three packets across a drawn network, moving them with number
''' keys toward a chosen destination host. Button1's click checks that a message and a one-letter
''' destination (H, G, B or C) were entered, then places the three packet pictures at the start and
''' shows them. While Button1 has focus, its KeyDown handler moves the packets one step per key
''' press along that destination's route, with keys 1 to 5 each covering one leg. Button2 hides the
''' packets and announces the message as received, and Button3 ends the program. The handlers keep
''' no fields of their own; they share state through the packets' positions and visibility and the
''' two text boxes.
''' </summary>
Public Class Form3


    ''' <summary>
    ''' Checks the input before a send starts. The message test comes first, so a blank message
    ''' always gets its prompt and never places packets, whatever the destination box holds.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MsgBox("Introduzca el mensaje que desea enviar")
            ' With the message also empty, the destination prompt follows. With a message present,
            ' a destination other than H, G, B or C gets the same prompt below and no packets.
            If TextBox2.Text = "" Then
                MsgBox("Introduzca una letra de un destino válido")
            End If
        ElseIf Not TextBox2.Text Like "[HGBC]" Then
            MsgBox("Introduzca una letra de un destino válido")
        Else
            ' Each message starts the three packets stacked at the same point (53, 119) over host
            ' A, where the designer places them hidden. Because they were added to Controls before
            ' the other pictures, they draw on top of the network images.
            PictureBox32.Location = New System.Drawing.Point(53, 119)
            PictureBox33.Location = New System.Drawing.Point(53, 119)
            PictureBox34.Location = New System.Drawing.Point(53, 119)
            PictureBox32.Visible = True
            PictureBox33.Visible = True
            PictureBox34.Visible = True
            ' Only instructions are shown here and nothing moves yet. Clicking Button1 normally
            ' leaves it focused, which is why later key presses reach Button1_KeyDown.
            MsgBox("Para que los paquetes comienzen a moverse Se utilizan las teclas de la siguiente manera: " & vbCr & "pulse repetidamente los botones para que los paquetes viajen através de los nodos hasta su destino!" & vbCr & "**********Cómo hacerlo***********" & vbCr & "La tecla 1 mueve los paquetes al primer nodo" & vbCr & "Cuando ya no se mueva continue con la tecla siguiente y así susecivamente hasta el destinatario" & vbCr & "Cuando los paquetes lleguen al destino de click en el botón de reordenar mensaje para recibirlo.")
        End If
    End Sub

    ''' <summary>
    ''' Moves the packets one step per KeyDown, so holding a key down repeats the step. The
    ''' destination letter selects a route block, and D1 to D5 select a leg within it. While a
    ''' packet's Left is within that leg's limit, it moves 3 px sideways and, if its own Top limit
    ''' also passes, 1 or 2 px vertically. Once Left crosses the limit the key has no further
    ''' effect, which is when the instructions say to go on to the next key. No stage counter
    ''' exists, so a key pressed out of turn acts on the packets' current position.
    ''' </summary>
    Private Sub Button1_KeyDown(sender As Object, e As KeyEventArgs) Handles Button1.KeyDown

        ' The four letter blocks are separate Ifs, but the text can equal only one letter, so at
        ' most one block runs per key press. Destination H uses all five keys.
        If TextBox2.Text = "H" Then
            ' Worked example from the start at (53, 119): each press adds 3 to Left while Left is
            ' at most 240, so 63 presses take Left to 242. Top gains 1 per press and never reaches
            ' its 190 limit in that time, so all three packets end together near (242, 182).
            If e.KeyCode = Keys.D1 Then
                If PictureBox32.Left <= 240 Then
                    PictureBox32.Left = PictureBox32.Left + 3
                    ' The vertical step sits inside the horizontal test, so a packet moves up or
                    ' down only while it is still moving sideways.
                    If PictureBox32.Top <= 190 Then
                        PictureBox32.Top = PictureBox32.Top + 1
                    End If
                End If
                If PictureBox33.Left <= 240 Then
                    PictureBox33.Left = PictureBox33.Left + 3
                    If PictureBox33.Top <= 190 Then
                        PictureBox33.Top = PictureBox33.Top + 1
                    End If
                End If
                If PictureBox34.Left <= 240 Then
                    PictureBox34.Left = PictureBox34.Left + 3
                    If PictureBox34.Top <= 190 Then
                        PictureBox34.Top = PictureBox34.Top + 1
                    End If
                End If
            End If
            ' Continuing from (242, 182), 53 presses bring Left to 401 and Top to 288. All three
            ' packets share the same limits on this leg, so they still move as one stack.
            If e.KeyCode = Keys.D2 Then
                If PictureBox32.Left <= 399 Then
                    PictureBox32.Left = PictureBox32.Left + 3
                    If PictureBox32.Top <= 322 Then
                        PictureBox32.Top = PictureBox32.Top + 2
                    End If
                End If
                If PictureBox33.Left <= 399 Then
                    PictureBox33.Left = PictureBox33.Left + 3
                    If PictureBox33.Top <= 322 Then
                        PictureBox33.Top = PictureBox33.Top + 2
                    End If
                End If
                If PictureBox34.Left <= 399 Then
                    PictureBox34.Left = PictureBox34.Left + 3
                    If PictureBox34.Top <= 322 Then
                        PictureBox34.Top = PictureBox34.Top + 2
                    End If
                End If
            End If
            ' The packets split here and follow different links. From (401, 288), 32 climbs while
            ' Top is at least 236 and ends near (593, 234). 33 descends to about (599, 320), and
            ' 34 descends to about (593, 416).
            If e.KeyCode = Keys.D3 Then
                If PictureBox32.Left <= 591 Then
                    PictureBox32.Left = PictureBox32.Left + 3
                    If PictureBox32.Top >= 236 Then
                        PictureBox32.Top = PictureBox32.Top - 2
                    End If
                End If
                ' 33's Left limit is 598 rather than 591, so it takes 66 presses instead of 64 and
                ' ends 6 px further right than the others.
                If PictureBox33.Left <= 598 Then
                    PictureBox33.Left = PictureBox33.Left + 3
                    If PictureBox33.Top <= 318 Then
                        PictureBox33.Top = PictureBox33.Top + 2
                    End If
                End If
                If PictureBox34.Left <= 591 Then
                    PictureBox34.Left = PictureBox34.Left + 3
                    If PictureBox34.Top <= 433 Then
                        PictureBox34.Top = PictureBox34.Top + 2
                    End If
                End If
            End If
            ' The packets regather on this leg. All three reach Left 806 (71 presses for 32 and
            ' 34, 69 for 33). 32 moves down 1 per press to Top 305, and 33 stops at Top 332 after
            ' six 2 px steps.
            If e.KeyCode = Keys.D4 Then
                If PictureBox32.Left <= 804 Then
                    PictureBox32.Left = PictureBox32.Left + 3
                    If PictureBox32.Top <= 331 Then
                        PictureBox32.Top = PictureBox32.Top + 1
                    End If
                End If
                If PictureBox33.Left <= 804 Then
                    PictureBox33.Left = PictureBox33.Left + 3
                    If PictureBox33.Top <= 331 Then
                        PictureBox33.Top = PictureBox33.Top + 2
                    End If
                End If
                If PictureBox34.Left <= 804 Then
                    PictureBox34.Left = PictureBox34.Left + 3
                    ' For 34 the test is >= and the step is negative, so it climbs back from its
                    ' lower link. Starting at Top 416, it stops at 330 after 43 presses.
                    If PictureBox34.Top >= 331 Then
                        PictureBox34.Top = PictureBox34.Top - 2
                    End If
                End If
            End If
            ' On the final leg to H, 54 presses take Left from 806 to 968. Each Top rises 2 per
            ' press until it passes 420, so the packets end with Tops between about 413 and 422.
            If e.KeyCode = Keys.D5 Then
                If PictureBox32.Left <= 967 Then
                    PictureBox32.Left = PictureBox32.Left + 3
                    If PictureBox32.Top <= 420 Then
                        PictureBox32.Top = PictureBox32.Top + 2
                    End If
                End If
                If PictureBox33.Left <= 967 Then
                    PictureBox33.Left = PictureBox33.Left + 3
                    If PictureBox33.Top <= 420 Then
                        PictureBox33.Top = PictureBox33.Top + 2
                    End If
                End If
                If PictureBox34.Left <= 967 Then
                    PictureBox34.Left = PictureBox34.Left + 3
                    If PictureBox34.Top <= 420 Then
                        PictureBox34.Top = PictureBox34.Top + 2
                    End If
                End If
            End If
        End If
        ' G shares H's first four legs, so keys 1 to 4 produce the same positions for either
        ' letter. Only D5 differs.
        If TextBox2.Text = "G" Then
            If e.KeyCode = Keys.D1 Then
                If PictureBox32.Left <= 240 Then
                    PictureBox32.Left = PictureBox32.Left + 3
                    If PictureBox32.Top <= 190 Then
                        PictureBox32.Top = PictureBox32.Top + 1
                    End If
                End If
                If PictureBox33.Left <= 240 Then
                    PictureBox33.Left = PictureBox33.Left + 3
                    If PictureBox33.Top <= 190 Then
                        PictureBox33.Top = PictureBox33.Top + 1
                    End If
                End If
                If PictureBox34.Left <= 240 Then
                    PictureBox34.Left = PictureBox34.Left + 3
                    If PictureBox34.Top <= 190 Then
                        PictureBox34.Top = PictureBox34.Top + 1
                    End If
                End If
            End If
            If e.KeyCode = Keys.D2 Then
                If PictureBox32.Left <= 399 Then
                    PictureBox32.Left = PictureBox32.Left + 3
                    If PictureBox32.Top <= 322 Then
                        PictureBox32.Top = PictureBox32.Top + 2
                    End If
                End If
                If PictureBox33.Left <= 399 Then
                    PictureBox33.Left = PictureBox33.Left + 3
                    If PictureBox33.Top <= 322 Then
                        PictureBox33.Top = PictureBox33.Top + 2
                    End If
                End If
                If PictureBox34.Left <= 399 Then
                    PictureBox34.Left = PictureBox34.Left + 3
                    If PictureBox34.Top <= 322 Then
                        PictureBox34.Top = PictureBox34.Top + 2
                    End If
                End If
            End If
            If e.KeyCode = Keys.D3 Then
                If PictureBox32.Left <= 591 Then
                    PictureBox32.Left = PictureBox32.Left + 3
                    If PictureBox32.Top >= 236 Then
                        PictureBox32.Top = PictureBox32.Top - 2
                    End If
                End If
                If PictureBox33.Left <= 598 Then
                    PictureBox33.Left = PictureBox33.Left + 3
                    If PictureBox33.Top <= 318 Then
                        PictureBox33.Top = PictureBox33.Top + 2
                    End If
                End If
                If PictureBox34.Left <= 591 Then
                    PictureBox34.Left = PictureBox34.Left + 3
                    If PictureBox34.Top <= 433 Then
                        PictureBox34.Top = PictureBox34.Top + 2
                    End If
                End If
            End If
            If e.KeyCode = Keys.D4 Then
                If PictureBox32.Left <= 804 Then
                    PictureBox32.Left = PictureBox32.Left + 3
                    If PictureBox32.Top <= 331 Then
                        PictureBox32.Top = PictureBox32.Top + 1
                    End If
                End If
                If PictureBox33.Left <= 804 Then
                    PictureBox33.Left = PictureBox33.Left + 3
                    If PictureBox33.Top <= 331 Then
                        PictureBox33.Top = PictureBox33.Top + 2
                    End If
                End If
                If PictureBox34.Left <= 804 Then
                    PictureBox34.Left = PictureBox34.Left + 3
                    If PictureBox34.Top >= 331 Then
                        PictureBox34.Top = PictureBox34.Top - 2
                    End If
                End If
            End If
            ' This last leg heads up and to the right. From Left 806, 39 presses take Left to 923,
            ' and each Top drops 78 because it never falls below 193; for example, 32 goes from
            ' 305 to 227.
            If e.KeyCode = Keys.D5 Then
                If PictureBox32.Left <= 922 Then
                    PictureBox32.Left = PictureBox32.Left + 3
                    If PictureBox32.Top >= 193 Then
                        PictureBox32.Top = PictureBox32.Top - 2
                    End If
                End If
                If PictureBox33.Left <= 922 Then
                    PictureBox33.Left = PictureBox33.Left + 3
                    If PictureBox33.Top >= 193 Then
                        PictureBox33.Top = PictureBox33.Top - 2
                    End If
                End If
                If PictureBox34.Left <= 922 Then
                    PictureBox34.Left = PictureBox34.Left + 3
                    If PictureBox34.Top >= 193 Then
                        PictureBox34.Top = PictureBox34.Top - 2
                    End If
                End If
            End If
        End If
        ' B has branches only for keys 1 and 2, so D3 to D5 do nothing for this destination.
        If TextBox2.Text = "B" Then
            If e.KeyCode = Keys.D1 Then
                If PictureBox32.Left <= 240 Then
                    PictureBox32.Left = PictureBox32.Left + 3
                    If PictureBox32.Top <= 190 Then
                        PictureBox32.Top = PictureBox32.Top + 1
                    End If
                End If
                If PictureBox33.Left <= 240 Then
                    PictureBox33.Left = PictureBox33.Left + 3
                    If PictureBox33.Top <= 190 Then
                        PictureBox33.Top = PictureBox33.Top + 1
                    End If
                End If
                If PictureBox34.Left <= 240 Then
                    PictureBox34.Left = PictureBox34.Left + 3
                    If PictureBox34.Top <= 190 Then
                        PictureBox34.Top = PictureBox34.Top + 1
                    End If
                End If
            End If
            ' The packets turn back to the left here. Starting from D1's end at (242, 182), Top
            ' stops at 238 after 28 presses, while Left keeps falling until it reaches 38 after 68
            ' presses. The rest of this leg is therefore purely horizontal.
            If e.KeyCode = Keys.D2 Then
                If PictureBox32.Left >= 41 Then
                    PictureBox32.Left = PictureBox32.Left - 3
                    If PictureBox32.Top <= 236 Then
                        PictureBox32.Top = PictureBox32.Top + 2
                    End If
                End If
                If PictureBox33.Left >= 41 Then
                    PictureBox33.Left = PictureBox33.Left - 3
                    If PictureBox33.Top <= 236 Then
                        PictureBox33.Top = PictureBox33.Top + 2
                    End If
                End If
                If PictureBox34.Left >= 41 Then
                    PictureBox34.Left = PictureBox34.Left - 3
                    If PictureBox34.Top <= 236 Then
                        PictureBox34.Top = PictureBox34.Top + 2
                    End If
                End If
            End If
        End If
        ' C follows H's first two legs, then heads back left on keys 3 and 4. D5 has no branch for
        ' C.
        If TextBox2.Text = "C" Then
            If e.KeyCode = Keys.D1 Then
                If PictureBox32.Left <= 240 Then
                    PictureBox32.Left = PictureBox32.Left + 3
                    If PictureBox32.Top <= 190 Then
                        PictureBox32.Top = PictureBox32.Top + 1
                    End If
                End If
                If PictureBox33.Left <= 240 Then
                    PictureBox33.Left = PictureBox33.Left + 3
                    If PictureBox33.Top <= 190 Then
                        PictureBox33.Top = PictureBox33.Top + 1
                    End If
                End If
                If PictureBox34.Left <= 240 Then
                    PictureBox34.Left = PictureBox34.Left + 3
                    If PictureBox34.Top <= 190 Then
                        PictureBox34.Top = PictureBox34.Top + 1
                    End If
                End If
            End If
            If e.KeyCode = Keys.D2 Then
                If PictureBox32.Left <= 399 Then
                    PictureBox32.Left = PictureBox32.Left + 3
                    If PictureBox32.Top <= 322 Then
                        PictureBox32.Top = PictureBox32.Top + 2
                    End If
                End If
                If PictureBox33.Left <= 399 Then
                    PictureBox33.Left = PictureBox33.Left + 3
                    If PictureBox33.Top <= 322 Then
                        PictureBox33.Top = PictureBox33.Top + 2
                    End If
                End If
                If PictureBox34.Left <= 399 Then
                    PictureBox34.Left = PictureBox34.Left + 3
                    If PictureBox34.Top <= 322 Then
                        PictureBox34.Top = PictureBox34.Top + 2
                    End If
                End If
            End If
            ' Starting from D2's end at (401, 288), 54 presses take Left to 239 while Top rises to
            ' 396. The 462 limit is never reached, so the three packets move as one stack.
            If e.KeyCode = Keys.D3 Then
                If PictureBox32.Left >= 240 Then
                    PictureBox32.Left = PictureBox32.Left - 3
                    If PictureBox32.Top <= 462 Then
                        PictureBox32.Top = PictureBox32.Top + 2
                    End If
                End If
                If PictureBox33.Left >= 240 Then
                    PictureBox33.Left = PictureBox33.Left - 3
                    If PictureBox33.Top <= 462 Then
                        PictureBox33.Top = PictureBox33.Top + 2
                    End If
                End If
                If PictureBox34.Left >= 240 Then
                    PictureBox34.Left = PictureBox34.Left - 3
                    If PictureBox34.Top <= 462 Then
                        PictureBox34.Top = PictureBox34.Top + 2
                    End If
                End If
            End If
            ' Left falls from 239 to 38 over 67 presses. At Top 396, the 391 limit already blocks
            ' vertical movement for 32 and 33, so both stay level. The >= test lets 34 rise, and
            ' it stops at 390 after three steps.
            If e.KeyCode = Keys.D4 Then
                If PictureBox32.Left >= 41 Then
                    PictureBox32.Left = PictureBox32.Left - 3
                    If PictureBox32.Top <= 391 Then
                        PictureBox32.Top = PictureBox32.Top + 1
                    End If
                End If
                If PictureBox33.Left >= 41 Then
                    PictureBox33.Left = PictureBox33.Left - 3
                    If PictureBox33.Top <= 391 Then
                        PictureBox33.Top = PictureBox33.Top + 2
                    End If
                End If
                If PictureBox34.Left >= 41 Then
                    PictureBox34.Left = PictureBox34.Left - 3
                    If PictureBox34.Top >= 391 Then
                        PictureBox34.Top = PictureBox34.Top - 2
                    End If
                End If
            End If
        End If
        
    End Sub

    ''' <summary>
    ''' Reports delivery from whatever the text boxes hold at the time of the click, without
    ''' checking packet positions. Hiding the packets here lets Button1_Click place and show them
    ''' again for another send.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        PictureBox32.Visible = False
        PictureBox33.Visible = False
        PictureBox34.Visible = False
        MsgBox("El host " & TextBox2.Text & " recibió el siguiente mensaje: " & vbCr & TextBox1.Text)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ' Execution continues after Close returns, so the message box below still appears. The End
        ' statement that follows then stops the whole application immediately, not just this form.
        Me.Close()
        MsgBox("Hasta Luego!")
        End
    End Sub
End Class

''' <summary>
''' Toggles the traffic-light menu's visibility, first pinning it at (50, 50) on Form1.
''' </summary>
Module MenuSemaforo
    Public Sub PosicaoMenuSemaforo()
        Form1.MenuSemaforo.Location = New Point(50, 50)
        If Form1.MenuSemaforo.Visible = False Then
            Form1.MenuSemaforo.Visible = True
        Else : Form1.MenuSemaforo.Visible = False
        End If
    End Sub
End Module

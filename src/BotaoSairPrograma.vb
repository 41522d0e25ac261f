''' <summary>
''' Moves Sair 50 pixels inside Form1's bottom-right corner (form width 800, button width 100 gives
''' x 650), then flips its visibility on each call.
''' </summary>
Module BotaoSairPrograma
    Public Sub BotaoSair()
        'Botao sair
        Form1.Sair.Location = New Point((Form1.Size.Width - Form1.Sair.Size.Width - 50), Form1.Size.Height - Form1.Sair.Size.Height - 50)
        If Form1.Sair.Visible = False Then
            Form1.Sair.Visible = True
        Else
            Form1.Sair.Visible = False
        End If
    End Sub
End Module

Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Faz com que inicialmente o botão fique centralizado na tela e com as dimensões da mesma.
        IniciarSemaforo.Height = Me.Size.Height
        IniciarSemaforo.Width = Me.Size.Width
        ' The division yields a Double that is rounded back to Integer. Because the button has the
        ' form's own size, the result is (0, 0). With a form 1366 wide and a button 189 wide, X
        ' would be 683 - 94.5 = 588.5, which rounds to 588.
        IniciarSemaforo.Location = New Point((Me.Size.Width / 2) - (IniciarSemaforo.Size.Width / 2), (Me.Size.Height / 2) - (IniciarSemaforo.Size.Height / 2))
        IniciarSemaforo.Visible = True

    End Sub

    Private Sub IniciarSemaforo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IniciarSemaforo.Click

        'Faz com que o botão inicial desapareça
        IniciarSemaforo.Visible = False

        'Chama os procedimentos desejados
        BotaoSairPrograma.BotaoSair()
        ' The namespace is needed because the bare name MenuSemaforo refers to the GroupBox field
        ' of this form.
        WindowsApplication1.MenuSemaforo.PosicaoMenuSemaforo()
        RedimensionamentoFiguras.RedFig()

    End Sub

    ''' <summary>
    ''' CheckedChanged also fires when an option loses its check, so switching options runs this
    ''' handler as well as the handler for the new option.
    ''' </summary>
    Private Sub Parar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Parar.CheckedChanged

        'Ao ser selecionado a opção Parar, ele faz com que as figuras se coloquem em suas respectivas posições.
        EsconderFiguras.EsconderFig()
        PosicionamentoFiguras.SP()

    End Sub

    Private Sub SeguirFrente_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeguirFrente.CheckedChanged

        'Ao ser selecionado a opção SeguirFrente, ele faz com que as figuras se coloquem em suas respectivas posições.
        EsconderFiguras.EsconderFig()
        PosicionamentoFiguras.SSF()

    End Sub

    Private Sub SeguirEsquerda_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeguirEsquerda.CheckedChanged

        'Ao ser selecionado a opção SeguirEsquerda, ele faz com que as figuras se coloquem em suas respectivas posições.
        EsconderFiguras.EsconderFig()
        PosicionamentoFiguras.SSE()

    End Sub

    Private Sub FimPassagem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FimPassagem.CheckedChanged

        'Ao ser selecionado a opção FimPassagem, ele faz com que as figuras se coloquem em suas respectivas posições.
        EsconderFiguras.EsconderFig()
        PosicionamentoFiguras.SFP()

    End Sub

    ''' <summary>
    ''' Runs every 1000 ms from the moment the form opens, because the designer enables the timer.
    ''' It swaps the two end-of-passage images only while FimPassagem is checked. If neither image
    ''' is visible, nothing changes.
    ''' </summary>
    Private Sub TemporizadorFimPassagem_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TemporizadorFimPassagem.Tick

        'Seleciona o segundo sinal do FimPassagem e estabelece um tempo para que ele apareça
        If FimPassagem.Checked = True Then

            If SinalFimPassagem01.Visible = True Then

                SinalFimPassagem01.Visible = False
                SinalFimPassagem02.Visible = True

            ElseIf SinalFimPassagem02.Visible = True Then

                SinalFimPassagem02.Visible = False
                SinalFimPassagem01.Visible = True

            End If

        End If

    End Sub

    Private Sub SeguirParque_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeguirParque.CheckedChanged

        'Ao ser selecionado a opção SeguirParque, ele faz com que as figuras se coloquem em suas respectivas posições.
        EsconderFiguras.EsconderFig()
        PosicionamentoFiguras.SSP()

    End Sub

    ''' <summary>
    ''' KeyPreview is on, so keys reach this handler even when a menu option has focus. Only 'f'
    ''' updates the radio buttons, so the other keys can leave the menu checked on a different
    ''' option from the signal shown.
    ''' </summary>
    Private Sub Form1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress

        'Caso seja selecionado a tecla 'q', ele pode fazer com que o Menu desapareça ou se coloque na tela.
        If e.KeyChar = "q" Then

            ' If only one of the two is visible, the Else branch hides both, putting them back in
            ' step.
            If MenuSemaforo.Visible = False And Sair.Visible = False Then

                MenuSemaforo.Visible = True
                Sair.Visible = True

            Else

                MenuSemaforo.Visible = False
                Sair.Visible = False

            End If

        End If

         'Caso seja selecionado a tecla 's', ele pode fazer com que o figuras apareça na sua posição inicial.
        If e.KeyChar = "s" Then

            If SinalParar.Visible <> True Then

                EsconderFiguras.EsconderFig()
                PosicionamentoFiguras.SP()

            Else

                EsconderFiguras.EsconderFig()

            End If

        End If

        'Caso seja selecionado a tecla 'w', ele pode fazer com que o figuras apareça na sua posição inicial.
        If e.KeyChar = "w" Then

            If SinalSeguirFrente.Visible <> True Then

                EsconderFiguras.EsconderFig()
                PosicionamentoFiguras.SSF()

            Else

                EsconderFiguras.EsconderFig()

            End If

        End If

         'Caso seja selecionado a tecla 'a', ele pode fazer com que o figuras apareça na sua posição inicial.
        If e.KeyChar = "a" Then

            If SinalSeguirEsquerda.Visible <> True Then

                EsconderFiguras.EsconderFig()
                PosicionamentoFiguras.SSE()

            Else

                EsconderFiguras.EsconderFig()

            End If

        End If

         'Caso seja selecionado a tecla 'f', ele pode fazer com que o figuras apareça na sua posição inicial.
        If e.KeyChar = "f" Then

            If SinalFimPassagem01.Visible <> True And SinalFimPassagem02.Visible <> True Then

                EsconderFiguras.EsconderFig()
                PosicionamentoFiguras.SFP()
                ' Checking the radio button is what lets the timer blink this signal. If the
                ' button was unchecked, this also raises FimPassagem_CheckedChanged, which calls
                ' EsconderFig and SFP once more.
                FimPassagem.Checked = True

            Else

                EsconderFiguras.EsconderFig()

            End If

        End If

         'Caso seja selecionado a tecla 'd', ele pode fazer com que o figuras apareça na sua posição inicial.
        If e.KeyChar = "d" Then

            If SinalSeguirParque.Visible <> True Then

                EsconderFiguras.EsconderFig()
                PosicionamentoFiguras.SSP()

            Else

                EsconderFiguras.EsconderFig()

            End If

        End If

         'Caso seja selecionado a tecla 'e', ele pode fechar o Form1.
        If e.KeyChar = "e" Then

            Me.Close()

        End If

        'Caso seja selecionado a tecla 'r', ele pode fazer com que o figuras desapareçam caso elas estejam centralizados na tela e o MenuSemaforo e o botão desapareçam.
        If e.KeyChar = "r" Then

            ' The menu and the exit button are hidden only when both are visible.
            EsconderFiguras.EsconderFig()

            If MenuSemaforo.Visible = True And Sair.Visible = True Then

                MenuSemaforo.Visible = False
                Sair.Visible = False

            End If

        End If

    End Sub

    Private Sub Form1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseClick

        'Desta forma, a cada click que é efetuado sobre o Form1 o botão e o MenuSemaforo são redimensionados para ficarem centralizados e sempre no tamanho do form.
        BotaoSairPrograma.BotaoSair()
        WindowsApplication1.MenuSemaforo.PosicaoMenuSemaforo()

    End Sub

    Private Sub Sair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sair.Click

        'Faz com que ao clicar no botão Sair o Form1 se feche.
        Me.Close()

    End Sub

End Class

''' <summary>
''' Centres the sign pictures on Form1 and shows them. Each routine takes half the form's outer size
''' minus half the picture's size on each axis. None of them hides other signs, so a caller wanting
''' only one sign visible must hide the rest itself.
''' </summary>
Module PosicionamentoFiguras
    Public Sub SP()
        ' Example: a 900x700 form and a 600x600 picture give (450-300, 350-300) = (150, 50). The
        ' division yields Double values that are converted to Integer coordinates.
        Form1.SinalParar.Location = New Point((Form1.Size.Width / 2 - Form1.SinalParar.Size.Width / 2), Form1.Size.Height / 2 - Form1.SinalParar.Size.Height / 2)
        Form1.SinalParar.Visible = True
    End Sub

    Public Sub SSF()
        Form1.SinalSeguirFrente.Location = New Point((Form1.Size.Width / 2 - Form1.SinalSeguirFrente.Size.Width / 2), Form1.Size.Height / 2 - Form1.SinalSeguirFrente.Size.Height / 2)
        Form1.SinalSeguirFrente.Visible = True
    End Sub

    Public Sub SSE()
        Form1.SinalSeguirEsquerda.Location = New Point((Form1.Size.Width / 2 - Form1.SinalSeguirEsquerda.Size.Width / 2), Form1.Size.Height / 2 - Form1.SinalSeguirEsquerda.Size.Height / 2)
        Form1.SinalSeguirEsquerda.Visible = True
    End Sub

    Public Sub SFP() '  TÁ PONDO OS DOIS SINAIS 3 E 4
        ' Both end-of-passage pictures get the same centre point, so they overlap and the
        ' control's z-order decides which is seen on top.
        Form1.SinalFimPassagem01.Location = New Point((Form1.Size.Width / 2 - Form1.SinalFimPassagem01.Size.Width / 2), Form1.Size.Height / 2 - Form1.SinalFimPassagem01.Size.Height / 2)
        Form1.SinalFimPassagem01.Visible = True
        Form1.SinalFimPassagem02.Location = New Point((Form1.Size.Width / 2 - Form1.SinalFimPassagem02.Size.Width / 2), Form1.Size.Height / 2 - Form1.SinalFimPassagem02.Size.Height / 2)
        Form1.SinalFimPassagem02.Visible = True
    End Sub

    Public Sub SSP()
        Form1.SinalSeguirParque.Location = New Point((Form1.Size.Width / 2 - Form1.SinalSeguirParque.Size.Width / 2), Form1.Size.Height / 2 - Form1.SinalSeguirParque.Size.Height / 2)
        Form1.SinalSeguirParque.Visible = True
    End Sub

End Module

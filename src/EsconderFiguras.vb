''' <summary>
''' Hides the six sign pictures on Form1 at once and leaves the visibility of every other control
''' unchanged.
''' </summary>
Module EsconderFiguras
    Public Sub EsconderFig()
        'esconder todas as figuras
        Form1.SinalParar.Visible = False
        Form1.SinalSeguirFrente.Visible = False
        Form1.SinalSeguirEsquerda.Visible = False
        Form1.SinalSeguirParque.Visible = False
        Form1.SinalFimPassagem01.Visible = False
        Form1.SinalFimPassagem02.Visible = False
    End Sub
End Module

''' <summary>
''' Gives every sign picture the same square 600x600 size. This should run before the centring
''' routines, because they compute positions from each picture's current size.
''' </summary>
Module RedimensionamentoFiguras
    Public Sub RedFig()

        Form1.SinalParar.Height = 600
        ' Width copies Height so the picture stays square and one edit to 600 resizes both sides.
        Form1.SinalParar.Width = Form1.SinalParar.Height
        Form1.SinalSeguirFrente.Height = 600
        Form1.SinalSeguirFrente.Width = Form1.SinalSeguirFrente.Height
        Form1.SinalSeguirEsquerda.Height = 600
        Form1.SinalSeguirEsquerda.Width = Form1.SinalSeguirEsquerda.Height
        Form1.SinalFimPassagem01.Height = 600
        Form1.SinalFimPassagem01.Width = Form1.SinalFimPassagem01.Height
        Form1.SinalFimPassagem02.Height = 600
        Form1.SinalFimPassagem02.Width = Form1.SinalFimPassagem02.Height
        Form1.SinalSeguirParque.Height = 600
        Form1.SinalSeguirParque.Width = Form1.SinalSeguirParque.Height

    End Sub
End Module

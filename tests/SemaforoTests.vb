''' <summary>
''' Drives the program's own default instance of Form1, the one its modules act on, through the
''' controls' events.
''' </summary>
Public Class SemaforoTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a new instance of this class, so this field holds whichever default Form1
    ''' instance exists when that test starts.
    ''' </summary>
    Private ReadOnly Form As Global.WindowsApplication1.Form1

    Public Sub New()
        ' Form1 is disposed at the end of every test, so this My.Forms default instance is a new
        ' form each time and no state leaks between tests. SairETeclaEFecham relies on the same
        ' recreation.
        Form = Global.WindowsApplication1.My.MyProject.Forms.Form1
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the form lets the next test's constructor get a new default instance.
        Form.Dispose()
    End Sub

    ' Raises a protected On... method, as the window's own messages would.
    Private Shared Sub Disparar(alvo As Object, metodo As String, args As EventArgs)
        ' Looks up the protected instance method by name through the form's or control's type
        ' hierarchy and calls it with the single argument. The handlers then run as they would for
        ' real input, without needing focus or a message loop.
        alvo.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(alvo, {args})
    End Sub

    Private Sub Tecla(c As Char)
        ' Going through OnKeyPress reaches the form's KeyPress handlers whichever control has
        ' focus.
        Disparar(Form, "OnKeyPress", New KeyPressEventArgs(c))
    End Sub

    Private Function Sinais() As PictureBox()
        Return {Form.SinalParar, Form.SinalSeguirFrente, Form.SinalSeguirEsquerda, Form.SinalSeguirParque, Form.SinalFimPassagem01, Form.SinalFimPassagem02}
    End Function

    Private Function Visiveis() As PictureBox()
        ' The visible signs keep the order of Sinais. Comparing the result with a one-element
        ' array therefore asserts that exactly that sign is shown.
        Return Sinais().Where(Function(s) s.Visible).ToArray()
    End Function

    Private Sub AssertCentrado(sinal As PictureBox)
        Assert.True(sinal.Visible)
        ' The sign is centred when its left margin equals its right margin: 2 × Left = Width −
        ' sign width. For example, an odd gap of 401 gives Left 200 and a difference of 1, which
        ' the range allows. The check uses the outer Size, not the client area.
        Assert.InRange(Form.Size.Width - sinal.Width - 2 * sinal.Left, -1, 1)
        Assert.InRange(Form.Size.Height - sinal.Height - 2 * sinal.Top, -1, 1)
    End Sub

    <Fact>
    Public Sub InicioCobreOFormulario()
        Assert.True(Form.IniciarSemaforo.Visible)
        Assert.Equal(Point.Empty, Form.IniciarSemaforo.Location)
        Assert.Equal(Form.Size, Form.IniciarSemaforo.Size)
    End Sub

    <Fact>
    Public Sub IniciarSemaforoMostraMenuESair()
        Form.IniciarSemaforo.PerformClick()
        Assert.False(Form.IniciarSemaforo.Visible)
        Assert.True(Form.MenuSemaforo.Visible)
        Assert.Equal(New Point(50, 50), Form.MenuSemaforo.Location)
        Assert.True(Form.Sair.Visible)
        ' Sair must sit 50 pixels in from the bottom-right corner of the outer size, mirroring the
        ' menu's offset from the top-left.
        Assert.Equal(New Point(Form.Size.Width - Form.Sair.Width - 50, Form.Size.Height - Form.Sair.Height - 50), Form.Sair.Location)
        Assert.All(Sinais(), Sub(s) Assert.Equal(New Size(600, 600), s.Size))
    End Sub

    <Fact>
    Public Sub OpcaoDoMenuMostraSoOSeuSinal()
        Form.IniciarSemaforo.PerformClick()
        For Each par In {Tuple.Create(Form.Parar, Form.SinalParar), Tuple.Create(Form.SeguirFrente, Form.SinalSeguirFrente),
                         Tuple.Create(Form.SeguirEsquerda, Form.SinalSeguirEsquerda), Tuple.Create(Form.SeguirParque, Form.SinalSeguirParque)}
            ' The options are checked one after another on the same form, so each one must also
            ' hide the sign left by the previous option.
            par.Item1.Checked = True
            Assert.Equal({par.Item2}, Visiveis())
            AssertCentrado(par.Item2)
        Next
    End Sub

    <Fact>
    Public Sub FimPassagemAlternaOsDoisSinais()
        ' Right after checking, both images pass AssertCentrado, which requires each to be
        ' visible. Each tick then leaves only one of them shown.
        Form.FimPassagem.Checked = True
        AssertCentrado(Form.SinalFimPassagem01)
        AssertCentrado(Form.SinalFimPassagem02)
        Disparar(Form.TemporizadorFimPassagem, "OnTick", EventArgs.Empty)
        Assert.Equal({Form.SinalFimPassagem02}, Visiveis())
        Disparar(Form.TemporizadorFimPassagem, "OnTick", EventArgs.Empty)
        Assert.Equal({Form.SinalFimPassagem01}, Visiveis())
    End Sub

    <Fact>
    Public Sub TeclasMostramEEscondemOSeuSinal()
        For Each par In {Tuple.Create("s"c, Form.SinalParar), Tuple.Create("w"c, Form.SinalSeguirFrente), Tuple.Create("a"c, Form.SinalSeguirEsquerda),
                         Tuple.Create("d"c, Form.SinalSeguirParque), Tuple.Create("f"c, Form.SinalFimPassagem01)}
            ' The first press shows the key's sign centred, and the second press hides every sign.
            ' The next key then starts from an empty state.
            Tecla(par.Item1)
            AssertCentrado(par.Item2)
            Tecla(par.Item1)
            Assert.Empty(Visiveis())
        Next
        ' The 'f' key keeps the menu option in step with the sign it shows.
        Assert.True(Form.FimPassagem.Checked)
        ' With the second image shown by the timer, 'f' still hides the sign.
        Tecla("f"c)
        ' After this tick only the second image is shown, and the following 'f' must still hide
        ' it.
        Disparar(Form.TemporizadorFimPassagem, "OnTick", EventArgs.Empty)
        Tecla("f"c)
        Assert.Empty(Visiveis())
    End Sub

    <Fact>
    Public Sub TeclasQER()
        Tecla("q"c)
        Assert.True(Form.MenuSemaforo.Visible AndAlso Form.Sair.Visible)
        Tecla("q"c)
        Assert.False(Form.MenuSemaforo.Visible OrElse Form.Sair.Visible)
        ' A 'q' to reopen the menu, a sign shown with 's', then 'r' must clear both.
        Tecla("q"c)
        Tecla("s"c)
        Tecla("r"c)
        Assert.Empty(Visiveis())
        Assert.False(Form.MenuSemaforo.Visible OrElse Form.Sair.Visible)
    End Sub

    <Fact>
    Public Sub QERComSoUmVisivel()
        Form.Sair.Visible = True
        ' With only Sair visible, 'r' leaves it shown. 'q' then treats this mixed state as open
        ' and hides both.
        Tecla("r"c)
        Assert.True(Form.Sair.Visible)
        Tecla("q"c)
        Assert.False(Form.MenuSemaforo.Visible OrElse Form.Sair.Visible)
    End Sub

    <Fact>
    Public Sub CliqueNoFormularioAlternaMenuESair()
        ' A left click at (10, 10) toggles the menu and Sair just as 'q' does.
        Disparar(Form, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Assert.True(Form.MenuSemaforo.Visible AndAlso Form.Sair.Visible)
        Disparar(Form, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Assert.False(Form.MenuSemaforo.Visible OrElse Form.Sair.Visible)
    End Sub

    <Fact>
    Public Sub SairETeclaEFecham()
        Form.IniciarSemaforo.PerformClick()
        Form.Sair.PerformClick()
        Assert.True(Form.IsDisposed)
        ' The closed form is disposed, so My.Forms returns a fresh instance for the 'e' key check.
        Dim outro = Global.WindowsApplication1.My.MyProject.Forms.Form1
        outro.Show()
        Disparar(outro, "OnKeyPress", New KeyPressEventArgs("e"c))
        Assert.True(outro.IsDisposed)
    End Sub
End Class

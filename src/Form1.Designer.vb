<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.SinalParar = New System.Windows.Forms.PictureBox()
        Me.SinalSeguirFrente = New System.Windows.Forms.PictureBox()
        Me.SinalSeguirEsquerda = New System.Windows.Forms.PictureBox()
        Me.SinalSeguirParque = New System.Windows.Forms.PictureBox()
        Me.SinalFimPassagem01 = New System.Windows.Forms.PictureBox()
        Me.SinalFimPassagem02 = New System.Windows.Forms.PictureBox()
        Me.MenuSemaforo = New System.Windows.Forms.GroupBox()
        Me.SeguirParque = New System.Windows.Forms.RadioButton()
        Me.FimPassagem = New System.Windows.Forms.RadioButton()
        Me.SeguirEsquerda = New System.Windows.Forms.RadioButton()
        Me.SeguirFrente = New System.Windows.Forms.RadioButton()
        Me.Parar = New System.Windows.Forms.RadioButton()
        Me.TemporizadorFimPassagem = New System.Windows.Forms.Timer(Me.components)
        Me.Sair = New System.Windows.Forms.Button()
        Me.IniciarSemaforo = New System.Windows.Forms.Button()
        CType(Me.SinalParar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SinalSeguirFrente, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SinalSeguirEsquerda, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SinalSeguirParque, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SinalFimPassagem01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SinalFimPassagem02, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuSemaforo.SuspendLayout()
        Me.SuspendLayout()
        '
        'SinalParar
        '
        Me.SinalParar.Image = CType(resources.GetObject("SinalParar.Image"), System.Drawing.Image)
        Me.SinalParar.InitialImage = Nothing
        Me.SinalParar.Location = New System.Drawing.Point(231, 177)
        Me.SinalParar.Margin = New System.Windows.Forms.Padding(0)
        Me.SinalParar.Name = "SinalParar"
        Me.SinalParar.Size = New System.Drawing.Size(100, 100)
        Me.SinalParar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SinalParar.TabIndex = 0
        Me.SinalParar.TabStop = False
        Me.SinalParar.Visible = False
        '
        'SinalSeguirFrente
        '
        Me.SinalSeguirFrente.Image = CType(resources.GetObject("SinalSeguirFrente.Image"), System.Drawing.Image)
        Me.SinalSeguirFrente.InitialImage = Nothing
        Me.SinalSeguirFrente.Location = New System.Drawing.Point(367, 177)
        Me.SinalSeguirFrente.Margin = New System.Windows.Forms.Padding(0)
        Me.SinalSeguirFrente.Name = "SinalSeguirFrente"
        Me.SinalSeguirFrente.Size = New System.Drawing.Size(100, 100)
        Me.SinalSeguirFrente.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SinalSeguirFrente.TabIndex = 2
        Me.SinalSeguirFrente.TabStop = False
        Me.SinalSeguirFrente.Visible = False
        '
        'SinalSeguirEsquerda
        '
        Me.SinalSeguirEsquerda.Image = CType(resources.GetObject("SinalSeguirEsquerda.Image"), System.Drawing.Image)
        Me.SinalSeguirEsquerda.InitialImage = Nothing
        Me.SinalSeguirEsquerda.Location = New System.Drawing.Point(231, 288)
        Me.SinalSeguirEsquerda.Margin = New System.Windows.Forms.Padding(0)
        Me.SinalSeguirEsquerda.Name = "SinalSeguirEsquerda"
        Me.SinalSeguirEsquerda.Size = New System.Drawing.Size(100, 100)
        Me.SinalSeguirEsquerda.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SinalSeguirEsquerda.TabIndex = 7
        Me.SinalSeguirEsquerda.TabStop = False
        Me.SinalSeguirEsquerda.Visible = False
        '
        'SinalSeguirParque
        '
        Me.SinalSeguirParque.Image = CType(resources.GetObject("SinalSeguirParque.Image"), System.Drawing.Image)
        Me.SinalSeguirParque.InitialImage = Nothing
        Me.SinalSeguirParque.Location = New System.Drawing.Point(367, 288)
        Me.SinalSeguirParque.Name = "SinalSeguirParque"
        Me.SinalSeguirParque.Size = New System.Drawing.Size(100, 100)
        Me.SinalSeguirParque.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SinalSeguirParque.TabIndex = 8
        Me.SinalSeguirParque.TabStop = False
        Me.SinalSeguirParque.Visible = False
        '
        'SinalFimPassagem01
        '
        Me.SinalFimPassagem01.Image = CType(resources.GetObject("SinalFimPassagem01.Image"), System.Drawing.Image)
        Me.SinalFimPassagem01.InitialImage = Nothing
        Me.SinalFimPassagem01.Location = New System.Drawing.Point(506, 177)
        Me.SinalFimPassagem01.Name = "SinalFimPassagem01"
        Me.SinalFimPassagem01.Size = New System.Drawing.Size(100, 100)
        Me.SinalFimPassagem01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SinalFimPassagem01.TabIndex = 9
        Me.SinalFimPassagem01.TabStop = False
        Me.SinalFimPassagem01.Visible = False
        '
        'SinalFimPassagem02
        '
        Me.SinalFimPassagem02.Image = CType(resources.GetObject("SinalFimPassagem02.Image"), System.Drawing.Image)
        Me.SinalFimPassagem02.Location = New System.Drawing.Point(506, 288)
        Me.SinalFimPassagem02.Name = "SinalFimPassagem02"
        Me.SinalFimPassagem02.Size = New System.Drawing.Size(100, 100)
        Me.SinalFimPassagem02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.SinalFimPassagem02.TabIndex = 10
        Me.SinalFimPassagem02.TabStop = False
        Me.SinalFimPassagem02.Visible = False
        '
        'MenuSemaforo
        '
        Me.MenuSemaforo.AutoSize = True
        Me.MenuSemaforo.BackColor = System.Drawing.Color.Black
        Me.MenuSemaforo.Controls.Add(Me.SeguirParque)
        Me.MenuSemaforo.Controls.Add(Me.FimPassagem)
        Me.MenuSemaforo.Controls.Add(Me.SeguirEsquerda)
        Me.MenuSemaforo.Controls.Add(Me.SeguirFrente)
        Me.MenuSemaforo.Controls.Add(Me.Parar)
        Me.MenuSemaforo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MenuSemaforo.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.MenuSemaforo.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.MenuSemaforo.Location = New System.Drawing.Point(12, 241)
        Me.MenuSemaforo.Name = "MenuSemaforo"
        Me.MenuSemaforo.Size = New System.Drawing.Size(132, 147)
        Me.MenuSemaforo.TabIndex = 12
        Me.MenuSemaforo.TabStop = False
        Me.MenuSemaforo.Text = "MenuSemaforo"
        Me.MenuSemaforo.Visible = False
        '
        'SeguirParque
        '
        Me.SeguirParque.AutoSize = True
        Me.SeguirParque.Location = New System.Drawing.Point(22, 111)
        Me.SeguirParque.Name = "SeguirParque"
        Me.SeguirParque.Size = New System.Drawing.Size(89, 17)
        Me.SeguirParque.TabIndex = 3
        Me.SeguirParque.TabStop = True
        Me.SeguirParque.Text = "SeguirParque"
        Me.SeguirParque.UseVisualStyleBackColor = True
        '
        'FimPassagem
        '
        Me.FimPassagem.AutoSize = True
        Me.FimPassagem.Location = New System.Drawing.Point(22, 88)
        Me.FimPassagem.Name = "FimPassagem"
        Me.FimPassagem.Size = New System.Drawing.Size(90, 17)
        Me.FimPassagem.TabIndex = 4
        Me.FimPassagem.TabStop = True
        Me.FimPassagem.Text = "FimPassagem"
        Me.FimPassagem.UseVisualStyleBackColor = True
        '
        'SeguirEsquerda
        '
        Me.SeguirEsquerda.AutoSize = True
        Me.SeguirEsquerda.Location = New System.Drawing.Point(22, 65)
        Me.SeguirEsquerda.Name = "SeguirEsquerda"
        Me.SeguirEsquerda.Size = New System.Drawing.Size(100, 17)
        Me.SeguirEsquerda.TabIndex = 2
        Me.SeguirEsquerda.TabStop = True
        Me.SeguirEsquerda.Text = "SeguirEsquerda"
        Me.SeguirEsquerda.UseVisualStyleBackColor = True
        '
        'SeguirFrente
        '
        Me.SeguirFrente.AutoSize = True
        Me.SeguirFrente.Location = New System.Drawing.Point(22, 42)
        Me.SeguirFrente.Name = "SeguirFrente"
        Me.SeguirFrente.Size = New System.Drawing.Size(85, 17)
        Me.SeguirFrente.TabIndex = 1
        Me.SeguirFrente.TabStop = True
        Me.SeguirFrente.Text = "SeguirFrente"
        Me.SeguirFrente.UseVisualStyleBackColor = True
        '
        'Parar
        '
        Me.Parar.AutoSize = True
        Me.Parar.Location = New System.Drawing.Point(22, 19)
        Me.Parar.Name = "Parar"
        Me.Parar.Size = New System.Drawing.Size(50, 17)
        Me.Parar.TabIndex = 0
        Me.Parar.TabStop = True
        Me.Parar.Text = "Parar"
        Me.Parar.UseVisualStyleBackColor = True
        '
        'TemporizadorFimPassagem
        '
        Me.TemporizadorFimPassagem.Enabled = True
        Me.TemporizadorFimPassagem.Interval = 1000
        '
        'Sair
        '
        Me.Sair.BackColor = System.Drawing.Color.Black
        Me.Sair.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Sair.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Sair.FlatAppearance.BorderSize = 0
        Me.Sair.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.Sair.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.Sair.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Sair.Font = New System.Drawing.Font("Comic Sans MS", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sair.ForeColor = System.Drawing.Color.White
        Me.Sair.Location = New System.Drawing.Point(12, 86)
        Me.Sair.Margin = New System.Windows.Forms.Padding(0)
        Me.Sair.Name = "Sair"
        Me.Sair.Size = New System.Drawing.Size(150, 100)
        Me.Sair.TabIndex = 13
        Me.Sair.Text = "SAIR"
        Me.Sair.UseVisualStyleBackColor = False
        Me.Sair.Visible = False
        '
        'IniciarSemaforo
        '
        Me.IniciarSemaforo.BackColor = System.Drawing.Color.Black
        Me.IniciarSemaforo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.IniciarSemaforo.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.IniciarSemaforo.FlatAppearance.BorderSize = 0
        Me.IniciarSemaforo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Black
        Me.IniciarSemaforo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Black
        Me.IniciarSemaforo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.IniciarSemaforo.Font = New System.Drawing.Font("Comic Sans MS", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.IniciarSemaforo.ForeColor = System.Drawing.Color.White
        Me.IniciarSemaforo.Location = New System.Drawing.Point(417, 71)
        Me.IniciarSemaforo.Name = "IniciarSemaforo"
        Me.IniciarSemaforo.Size = New System.Drawing.Size(189, 100)
        Me.IniciarSemaforo.TabIndex = 14
        Me.IniciarSemaforo.Text = "IniciarSemaforo"
        Me.IniciarSemaforo.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CausesValidation = False
        Me.ClientSize = New System.Drawing.Size(635, 466)
        Me.ControlBox = False
        Me.Controls.Add(Me.IniciarSemaforo)
        Me.Controls.Add(Me.Sair)
        Me.Controls.Add(Me.MenuSemaforo)
        Me.Controls.Add(Me.SinalFimPassagem02)
        Me.Controls.Add(Me.SinalFimPassagem01)
        Me.Controls.Add(Me.SinalSeguirParque)
        Me.Controls.Add(Me.SinalSeguirEsquerda)
        Me.Controls.Add(Me.SinalSeguirFrente)
        Me.Controls.Add(Me.SinalParar)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.SinalParar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SinalSeguirFrente, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SinalSeguirEsquerda, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SinalSeguirParque, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SinalFimPassagem01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SinalFimPassagem02, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuSemaforo.ResumeLayout(False)
        Me.MenuSemaforo.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SinalParar As System.Windows.Forms.PictureBox
    Friend WithEvents SinalSeguirFrente As System.Windows.Forms.PictureBox
    Friend WithEvents SinalSeguirParque As System.Windows.Forms.PictureBox
    Friend WithEvents SinalSeguirEsquerda As System.Windows.Forms.PictureBox
    Friend WithEvents SinalFimPassagem01 As System.Windows.Forms.PictureBox
    Friend WithEvents SinalFimPassagem02 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuSemaforo As System.Windows.Forms.GroupBox
    Friend WithEvents Parar As System.Windows.Forms.RadioButton
    Friend WithEvents SeguirParque As System.Windows.Forms.RadioButton
    Friend WithEvents FimPassagem As System.Windows.Forms.RadioButton
    Friend WithEvents SeguirEsquerda As System.Windows.Forms.RadioButton
    Friend WithEvents SeguirFrente As System.Windows.Forms.RadioButton
    Friend WithEvents TemporizadorFimPassagem As System.Windows.Forms.Timer
    Friend WithEvents Sair As System.Windows.Forms.Button
    Friend WithEvents IniciarSemaforo As System.Windows.Forms.Button

End Class

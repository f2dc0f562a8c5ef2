<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DadosChegada
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DadosChegada))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DadosChegadaAnterior = New System.Windows.Forms.Button()
        Me.DadosChegadaSeguinte = New System.Windows.Forms.Button()
        Me.TbCorrenteChegada = New System.Windows.Forms.TextBox()
        Me.TbTensaoChegada = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LBSair = New System.Windows.Forms.Label()
        Me.Sair = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'DadosChegadaAnterior
        '
        Me.DadosChegadaAnterior.BackgroundImage = My.Resources.Resources.Botão_voltar_com_palavra_out
        resources.ApplyResources(Me.DadosChegadaAnterior, "DadosChegadaAnterior")
        Me.DadosChegadaAnterior.Name = "DadosChegadaAnterior"
        Me.DadosChegadaAnterior.UseVisualStyleBackColor = True
        '
        'DadosChegadaSeguinte
        '
        Me.DadosChegadaSeguinte.BackgroundImage = My.Resources.Resources.Botão_seguinte_com_palavra_out
        resources.ApplyResources(Me.DadosChegadaSeguinte, "DadosChegadaSeguinte")
        Me.DadosChegadaSeguinte.Name = "DadosChegadaSeguinte"
        Me.DadosChegadaSeguinte.UseVisualStyleBackColor = True
        '
        'TbCorrenteChegada
        '
        resources.ApplyResources(Me.TbCorrenteChegada, "TbCorrenteChegada")
        Me.TbCorrenteChegada.Name = "TbCorrenteChegada"
        '
        'TbTensaoChegada
        '
        resources.ApplyResources(Me.TbTensaoChegada, "TbTensaoChegada")
        Me.TbTensaoChegada.Name = "TbTensaoChegada"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Name = "Label3"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Name = "Label5"
        '
        'LBSair
        '
        resources.ApplyResources(Me.LBSair, "LBSair")
        Me.LBSair.BackColor = System.Drawing.Color.Transparent
        Me.LBSair.ForeColor = System.Drawing.Color.White
        Me.LBSair.Name = "LBSair"
        '
        'Sair
        '
        resources.ApplyResources(Me.Sair, "Sair")
        Me.Sair.Name = "Sair"
        Me.Sair.UseVisualStyleBackColor = True
        '
        'DadosChegada
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LBSair)
        Me.Controls.Add(Me.Sair)
        Me.Controls.Add(Me.TbCorrenteChegada)
        Me.Controls.Add(Me.TbTensaoChegada)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DadosChegadaAnterior)
        Me.Controls.Add(Me.DadosChegadaSeguinte)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "DadosChegada"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DadosChegadaAnterior As System.Windows.Forms.Button
    Friend WithEvents DadosChegadaSeguinte As System.Windows.Forms.Button
    Friend WithEvents TbCorrenteChegada As System.Windows.Forms.TextBox
    Friend WithEvents TbTensaoChegada As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LBSair As System.Windows.Forms.Label
    Friend WithEvents Sair As System.Windows.Forms.Button
End Class

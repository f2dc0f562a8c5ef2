<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DadosGerador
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DadosGerador))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.DadosGeradorAnterior = New System.Windows.Forms.Button
        Me.DadosGeradorSeguinte = New System.Windows.Forms.Button
        Me.TbCosGerador = New System.Windows.Forms.TextBox
        Me.TbPotenciaGerador = New System.Windows.Forms.TextBox
        Me.TbCorrenteGerador = New System.Windows.Forms.TextBox
        Me.TbTensaoGerador = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.LBSair = New System.Windows.Forms.Label
        Me.Sair = New System.Windows.Forms.Button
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
        'DadosGeradorAnterior
        '
        Me.DadosGeradorAnterior.BackgroundImage = My.Resources.Resources.Botão_voltar_com_palavra_out
        resources.ApplyResources(Me.DadosGeradorAnterior, "DadosGeradorAnterior")
        Me.DadosGeradorAnterior.Name = "DadosGeradorAnterior"
        Me.DadosGeradorAnterior.UseVisualStyleBackColor = True
        '
        'DadosGeradorSeguinte
        '
        Me.DadosGeradorSeguinte.BackgroundImage = My.Resources.Resources.Botão_seguinte_com_palavra_out
        resources.ApplyResources(Me.DadosGeradorSeguinte, "DadosGeradorSeguinte")
        Me.DadosGeradorSeguinte.Name = "DadosGeradorSeguinte"
        Me.DadosGeradorSeguinte.UseVisualStyleBackColor = True
        '
        'TbCosGerador
        '
        resources.ApplyResources(Me.TbCosGerador, "TbCosGerador")
        Me.TbCosGerador.Name = "TbCosGerador"
        '
        'TbPotenciaGerador
        '
        resources.ApplyResources(Me.TbPotenciaGerador, "TbPotenciaGerador")
        Me.TbPotenciaGerador.Name = "TbPotenciaGerador"
        '
        'TbCorrenteGerador
        '
        resources.ApplyResources(Me.TbCorrenteGerador, "TbCorrenteGerador")
        Me.TbCorrenteGerador.Name = "TbCorrenteGerador"
        '
        'TbTensaoGerador
        '
        resources.ApplyResources(Me.TbTensaoGerador, "TbTensaoGerador")
        Me.TbTensaoGerador.Name = "TbTensaoGerador"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Name = "Label7"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Name = "Label6"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Name = "Label4"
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
        'DadosGerador
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Background_2
        Me.Controls.Add(Me.LBSair)
        Me.Controls.Add(Me.Sair)
        Me.Controls.Add(Me.DadosGeradorAnterior)
        Me.Controls.Add(Me.DadosGeradorSeguinte)
        Me.Controls.Add(Me.TbCosGerador)
        Me.Controls.Add(Me.TbPotenciaGerador)
        Me.Controls.Add(Me.TbCorrenteGerador)
        Me.Controls.Add(Me.TbTensaoGerador)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "DadosGerador"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DadosGeradorAnterior As System.Windows.Forms.Button
    Friend WithEvents DadosGeradorSeguinte As System.Windows.Forms.Button
    Friend WithEvents TbCosGerador As System.Windows.Forms.TextBox
    Friend WithEvents TbPotenciaGerador As System.Windows.Forms.TextBox
    Friend WithEvents TbCorrenteGerador As System.Windows.Forms.TextBox
    Friend WithEvents TbTensaoGerador As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents LBSair As System.Windows.Forms.Label
    Friend WithEvents Sair As System.Windows.Forms.Button
End Class

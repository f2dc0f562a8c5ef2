<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DadosMotor
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido por Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DadosMotor))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TbTensaoMotor = New System.Windows.Forms.TextBox()
        Me.TbCorrenteMotor = New System.Windows.Forms.TextBox()
        Me.TbPotenciaMotor = New System.Windows.Forms.TextBox()
        Me.TbCosMotor = New System.Windows.Forms.TextBox()
        Me.DadosMotorAnterior = New System.Windows.Forms.Button()
        Me.DadosMotorSeguinte = New System.Windows.Forms.Button()
        Me.LBSair = New System.Windows.Forms.Label()
        Me.Sair = New System.Windows.Forms.Button()
        Me.TbIRele = New System.Windows.Forms.TextBox()
        Me.TbSecTI = New System.Windows.Forms.TextBox()
        Me.TbPriTI = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TbfIs = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TbZMotor = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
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
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Name = "Label6"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Name = "Label7"
        '
        'TbTensaoMotor
        '
        resources.ApplyResources(Me.TbTensaoMotor, "TbTensaoMotor")
        Me.TbTensaoMotor.Name = "TbTensaoMotor"
        '
        'TbCorrenteMotor
        '
        resources.ApplyResources(Me.TbCorrenteMotor, "TbCorrenteMotor")
        Me.TbCorrenteMotor.Name = "TbCorrenteMotor"
        '
        'TbPotenciaMotor
        '
        resources.ApplyResources(Me.TbPotenciaMotor, "TbPotenciaMotor")
        Me.TbPotenciaMotor.Name = "TbPotenciaMotor"
        '
        'TbCosMotor
        '
        resources.ApplyResources(Me.TbCosMotor, "TbCosMotor")
        Me.TbCosMotor.Name = "TbCosMotor"
        '
        'DadosMotorAnterior
        '
        Me.DadosMotorAnterior.BackgroundImage = My.Resources.Resources.Botão_voltar_com_palavra_out
        resources.ApplyResources(Me.DadosMotorAnterior, "DadosMotorAnterior")
        Me.DadosMotorAnterior.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.DadosMotorAnterior.Name = "DadosMotorAnterior"
        Me.DadosMotorAnterior.UseVisualStyleBackColor = True
        '
        'DadosMotorSeguinte
        '
        Me.DadosMotorSeguinte.BackgroundImage = My.Resources.Resources.Botão_seguinte_com_palavra_out
        resources.ApplyResources(Me.DadosMotorSeguinte, "DadosMotorSeguinte")
        Me.DadosMotorSeguinte.Name = "DadosMotorSeguinte"
        Me.DadosMotorSeguinte.UseVisualStyleBackColor = True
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
        'TbIRele
        '
        resources.ApplyResources(Me.TbIRele, "TbIRele")
        Me.TbIRele.Name = "TbIRele"
        '
        'TbSecTI
        '
        resources.ApplyResources(Me.TbSecTI, "TbSecTI")
        Me.TbSecTI.Name = "TbSecTI"
        '
        'TbPriTI
        '
        resources.ApplyResources(Me.TbPriTI, "TbPriTI")
        Me.TbPriTI.Name = "TbPriTI"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Name = "Label11"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Name = "Label12"
        '
        'TbfIs
        '
        resources.ApplyResources(Me.TbfIs, "TbfIs")
        Me.TbfIs.Name = "TbfIs"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Name = "Label8"
        '
        'TbZMotor
        '
        resources.ApplyResources(Me.TbZMotor, "TbZMotor")
        Me.TbZMotor.Name = "TbZMotor"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Name = "Label13"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Name = "Label9"
        '
        'DadosMotor
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Background_2
        Me.CancelButton = Me.DadosMotorAnterior
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TbZMotor)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TbfIs)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TbIRele)
        Me.Controls.Add(Me.TbSecTI)
        Me.Controls.Add(Me.TbPriTI)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.LBSair)
        Me.Controls.Add(Me.Sair)
        Me.Controls.Add(Me.DadosMotorAnterior)
        Me.Controls.Add(Me.DadosMotorSeguinte)
        Me.Controls.Add(Me.TbCosMotor)
        Me.Controls.Add(Me.TbPotenciaMotor)
        Me.Controls.Add(Me.TbCorrenteMotor)
        Me.Controls.Add(Me.TbTensaoMotor)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "DadosMotor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TbTensaoMotor As System.Windows.Forms.TextBox
    Friend WithEvents TbCorrenteMotor As System.Windows.Forms.TextBox
    Friend WithEvents TbPotenciaMotor As System.Windows.Forms.TextBox
    Friend WithEvents TbCosMotor As System.Windows.Forms.TextBox
    Friend WithEvents DadosMotorAnterior As System.Windows.Forms.Button
    Friend WithEvents DadosMotorSeguinte As System.Windows.Forms.Button
    Friend WithEvents LBSair As System.Windows.Forms.Label
    Friend WithEvents Sair As System.Windows.Forms.Button
    Friend WithEvents TbIRele As System.Windows.Forms.TextBox
    Friend WithEvents TbSecTI As System.Windows.Forms.TextBox
    Friend WithEvents TbPriTI As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TbfIs As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TbZMotor As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class

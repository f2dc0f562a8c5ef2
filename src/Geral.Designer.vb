<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Geral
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Geral))
    Me.RbMotor = New System.Windows.Forms.RadioButton
    Me.RbGerador = New System.Windows.Forms.RadioButton
    Me.RbChegada = New System.Windows.Forms.RadioButton
    Me.Label2 = New System.Windows.Forms.Label
    Me.Label3 = New System.Windows.Forms.Label
    Me.Label4 = New System.Windows.Forms.Label
    Me.Label5 = New System.Windows.Forms.Label
    Me.Sair = New System.Windows.Forms.Button
    Me.GeralSeguinte = New System.Windows.Forms.Button
    Me.LBSair = New System.Windows.Forms.Label
    Me.Label1 = New System.Windows.Forms.Label
    Me.SuspendLayout()
    ' 
    'RbMotor
    ' 
    resources.ApplyResources(Me.RbMotor, "RbMotor")
    Me.RbMotor.Name = "RbMotor"
    Me.RbMotor.TabStop = True
    Me.RbMotor.UseVisualStyleBackColor = True
    ' 
    'RbGerador
    ' 
    resources.ApplyResources(Me.RbGerador, "RbGerador")
    Me.RbGerador.Name = "RbGerador"
    Me.RbGerador.TabStop = True
    Me.RbGerador.UseVisualStyleBackColor = True
    ' 
    'RbChegada
    ' 
    resources.ApplyResources(Me.RbChegada, "RbChegada")
    Me.RbChegada.Name = "RbChegada"
    Me.RbChegada.TabStop = True
    Me.RbChegada.UseVisualStyleBackColor = True
    ' 
    'Label2
    ' 
    resources.ApplyResources(Me.Label2, "Label2")
    Me.Label2.BackColor = System.Drawing.Color.Transparent
    Me.Label2.Name = "Label2"
    ' 
    'Label3
    ' 
    resources.ApplyResources(Me.Label3, "Label3")
    Me.Label3.BackColor = System.Drawing.Color.Transparent
    Me.Label3.Name = "Label3"
    ' 
    'Label4
    ' 
    resources.ApplyResources(Me.Label4, "Label4")
    Me.Label4.BackColor = System.Drawing.Color.Transparent
    Me.Label4.Name = "Label4"
    ' 
    'Label5
    ' 
    resources.ApplyResources(Me.Label5, "Label5")
    Me.Label5.BackColor = System.Drawing.Color.Transparent
    Me.Label5.ForeColor = System.Drawing.Color.White
    Me.Label5.Name = "Label5"
    ' 
    'Sair
    ' 
    resources.ApplyResources(Me.Sair, "Sair")
    Me.Sair.Name = "Sair"
    Me.Sair.UseVisualStyleBackColor = True
    ' 
    'GeralSeguinte
    ' 
    Me.GeralSeguinte.BackgroundImage = My.Resources.Resources.Botão_seguinte_com_palavra_out
    resources.ApplyResources(Me.GeralSeguinte, "GeralSeguinte")
    Me.GeralSeguinte.Name = "GeralSeguinte"
    Me.GeralSeguinte.UseVisualStyleBackColor = True
    ' 
    'LBSair
    ' 
    resources.ApplyResources(Me.LBSair, "LBSair")
    Me.LBSair.BackColor = System.Drawing.Color.Transparent
    Me.LBSair.ForeColor = System.Drawing.Color.White
    Me.LBSair.Name = "LBSair"
    ' 
    'Label1
    ' 
    Me.Label1.BackColor = System.Drawing.Color.Transparent
    resources.ApplyResources(Me.Label1, "Label1")
    Me.Label1.Name = "Label1"
    ' 
    'Geral
    ' 
    resources.ApplyResources(Me, "$this")
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ControlBox = False
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.LBSair)
    Me.Controls.Add(Me.GeralSeguinte)
    Me.Controls.Add(Me.Sair)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.RbChegada)
    Me.Controls.Add(Me.RbGerador)
    Me.Controls.Add(Me.RbMotor)
    Me.MaximizeBox = False
    Me.Name = "Geral"
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
    Friend WithEvents RbMotor As System.Windows.Forms.RadioButton
    Friend WithEvents RbGerador As System.Windows.Forms.RadioButton
    Friend WithEvents RbChegada As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Sair As System.Windows.Forms.Button
    Friend WithEvents GeralSeguinte As System.Windows.Forms.Button
    Friend WithEvents LBSair As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class

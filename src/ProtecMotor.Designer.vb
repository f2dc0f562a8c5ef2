<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProtecMotor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProtecMotor))
        Me.Label2 = New System.Windows.Forms.Label
        Me.ProtecMotorAnterior = New System.Windows.Forms.Button
        Me.ProtecMotorSeguinte = New System.Windows.Forms.Button
        Me.CbSC = New System.Windows.Forms.CheckBox
        Me.CbCC3 = New System.Windows.Forms.CheckBox
        Me.CbSCth = New System.Windows.Forms.CheckBox
        Me.CbFTb = New System.Windows.Forms.CheckBox
        Me.CbFTa = New System.Windows.Forms.CheckBox
        Me.CbSubT = New System.Windows.Forms.CheckBox
        Me.CbSobT = New System.Windows.Forms.CheckBox
        Me.CbAL = New System.Windows.Forms.CheckBox
        Me.CbNA = New System.Windows.Forms.CheckBox
        Me.CbSobP = New System.Windows.Forms.CheckBox
        Me.CbMinF = New System.Windows.Forms.CheckBox
        Me.CbMaxF = New System.Windows.Forms.CheckBox
        Me.LBSair = New System.Windows.Forms.Label
        Me.Sair = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.CbCC1 = New System.Windows.Forms.CheckBox
        Me.CbCC2 = New System.Windows.Forms.CheckBox
        Me.CbRB = New System.Windows.Forms.CheckBox
        Me.CbCC0 = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'ProtecMotorAnterior
        '
        Me.ProtecMotorAnterior.BackgroundImage = My.Resources.Resources.Botão_voltar_com_palavra_out
        resources.ApplyResources(Me.ProtecMotorAnterior, "ProtecMotorAnterior")
        Me.ProtecMotorAnterior.Name = "ProtecMotorAnterior"
        Me.ProtecMotorAnterior.UseVisualStyleBackColor = True
        '
        'ProtecMotorSeguinte
        '
        Me.ProtecMotorSeguinte.BackgroundImage = My.Resources.Resources.Botão_seguinte_com_palavra_out
        resources.ApplyResources(Me.ProtecMotorSeguinte, "ProtecMotorSeguinte")
        Me.ProtecMotorSeguinte.Name = "ProtecMotorSeguinte"
        Me.ProtecMotorSeguinte.UseVisualStyleBackColor = True
        '
        'CbSC
        '
        resources.ApplyResources(Me.CbSC, "CbSC")
        Me.CbSC.BackColor = System.Drawing.Color.Transparent
        Me.CbSC.Name = "CbSC"
        Me.CbSC.UseVisualStyleBackColor = False
        '
        'CbCC3
        '
        resources.ApplyResources(Me.CbCC3, "CbCC3")
        Me.CbCC3.BackColor = System.Drawing.Color.Transparent
        Me.CbCC3.Name = "CbCC3"
        Me.CbCC3.UseVisualStyleBackColor = False
        '
        'CbSCth
        '
        resources.ApplyResources(Me.CbSCth, "CbSCth")
        Me.CbSCth.BackColor = System.Drawing.Color.Transparent
        Me.CbSCth.Name = "CbSCth"
        Me.CbSCth.UseVisualStyleBackColor = False
        '
        'CbFTb
        '
        resources.ApplyResources(Me.CbFTb, "CbFTb")
        Me.CbFTb.BackColor = System.Drawing.Color.Transparent
        Me.CbFTb.Name = "CbFTb"
        Me.CbFTb.UseVisualStyleBackColor = False
        '
        'CbFTa
        '
        resources.ApplyResources(Me.CbFTa, "CbFTa")
        Me.CbFTa.BackColor = System.Drawing.Color.Transparent
        Me.CbFTa.Name = "CbFTa"
        Me.CbFTa.UseVisualStyleBackColor = False
        '
        'CbSubT
        '
        resources.ApplyResources(Me.CbSubT, "CbSubT")
        Me.CbSubT.BackColor = System.Drawing.Color.Transparent
        Me.CbSubT.Name = "CbSubT"
        Me.CbSubT.UseVisualStyleBackColor = False
        '
        'CbSobT
        '
        resources.ApplyResources(Me.CbSobT, "CbSobT")
        Me.CbSobT.BackColor = System.Drawing.Color.Transparent
        Me.CbSobT.Name = "CbSobT"
        Me.CbSobT.UseVisualStyleBackColor = False
        '
        'CbAL
        '
        resources.ApplyResources(Me.CbAL, "CbAL")
        Me.CbAL.BackColor = System.Drawing.Color.Transparent
        Me.CbAL.Name = "CbAL"
        Me.CbAL.UseVisualStyleBackColor = False
        '
        'CbNA
        '
        resources.ApplyResources(Me.CbNA, "CbNA")
        Me.CbNA.BackColor = System.Drawing.Color.Transparent
        Me.CbNA.Name = "CbNA"
        Me.CbNA.UseVisualStyleBackColor = False
        '
        'CbSobP
        '
        resources.ApplyResources(Me.CbSobP, "CbSobP")
        Me.CbSobP.BackColor = System.Drawing.Color.Transparent
        Me.CbSobP.Name = "CbSobP"
        Me.CbSobP.UseVisualStyleBackColor = False
        '
        'CbMinF
        '
        resources.ApplyResources(Me.CbMinF, "CbMinF")
        Me.CbMinF.BackColor = System.Drawing.Color.Transparent
        Me.CbMinF.Name = "CbMinF"
        Me.CbMinF.UseVisualStyleBackColor = False
        '
        'CbMaxF
        '
        resources.ApplyResources(Me.CbMaxF, "CbMaxF")
        Me.CbMaxF.BackColor = System.Drawing.Color.Transparent
        Me.CbMaxF.Name = "CbMaxF"
        Me.CbMaxF.UseVisualStyleBackColor = False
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
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'CbCC1
        '
        resources.ApplyResources(Me.CbCC1, "CbCC1")
        Me.CbCC1.BackColor = System.Drawing.Color.Transparent
        Me.CbCC1.Name = "CbCC1"
        Me.CbCC1.UseVisualStyleBackColor = False
        '
        'CbCC2
        '
        resources.ApplyResources(Me.CbCC2, "CbCC2")
        Me.CbCC2.BackColor = System.Drawing.Color.Transparent
        Me.CbCC2.Name = "CbCC2"
        Me.CbCC2.UseVisualStyleBackColor = False
        '
        'CbRB
        '
        resources.ApplyResources(Me.CbRB, "CbRB")
        Me.CbRB.BackColor = System.Drawing.Color.Transparent
        Me.CbRB.Name = "CbRB"
        Me.CbRB.UseVisualStyleBackColor = False
        '
        'CbCC0
        '
        resources.ApplyResources(Me.CbCC0, "CbCC0")
        Me.CbCC0.BackColor = System.Drawing.Color.Transparent
        Me.CbCC0.Name = "CbCC0"
        Me.CbCC0.UseVisualStyleBackColor = False
        '
        'ProtecMotor
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Background_3
        Me.Controls.Add(Me.CbCC0)
        Me.Controls.Add(Me.CbCC1)
        Me.Controls.Add(Me.CbCC2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LBSair)
        Me.Controls.Add(Me.Sair)
        Me.Controls.Add(Me.CbMaxF)
        Me.Controls.Add(Me.CbMinF)
        Me.Controls.Add(Me.CbSobP)
        Me.Controls.Add(Me.CbNA)
        Me.Controls.Add(Me.CbAL)
        Me.Controls.Add(Me.CbRB)
        Me.Controls.Add(Me.CbSobT)
        Me.Controls.Add(Me.CbSubT)
        Me.Controls.Add(Me.CbFTa)
        Me.Controls.Add(Me.CbFTb)
        Me.Controls.Add(Me.CbSCth)
        Me.Controls.Add(Me.CbCC3)
        Me.Controls.Add(Me.CbSC)
        Me.Controls.Add(Me.ProtecMotorAnterior)
        Me.Controls.Add(Me.ProtecMotorSeguinte)
        Me.Controls.Add(Me.Label2)
        Me.MaximizeBox = False
        Me.Name = "ProtecMotor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ProtecMotorAnterior As System.Windows.Forms.Button
    Friend WithEvents ProtecMotorSeguinte As System.Windows.Forms.Button
    Friend WithEvents CbSC As System.Windows.Forms.CheckBox
    Friend WithEvents CbCC3 As System.Windows.Forms.CheckBox
    Friend WithEvents CbSCth As System.Windows.Forms.CheckBox
    Friend WithEvents CbFTb As System.Windows.Forms.CheckBox
    Friend WithEvents CbFTa As System.Windows.Forms.CheckBox
    Friend WithEvents CbSubT As System.Windows.Forms.CheckBox
    Friend WithEvents CbSobT As System.Windows.Forms.CheckBox
    Friend WithEvents CbAL As System.Windows.Forms.CheckBox
    Friend WithEvents CbNA As System.Windows.Forms.CheckBox
    Friend WithEvents CbSobP As System.Windows.Forms.CheckBox
    Friend WithEvents CbMinF As System.Windows.Forms.CheckBox
    Friend WithEvents CbMaxF As System.Windows.Forms.CheckBox
    Friend WithEvents LBSair As System.Windows.Forms.Label
    Friend WithEvents Sair As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CbCC1 As System.Windows.Forms.CheckBox
    Friend WithEvents CbCC2 As System.Windows.Forms.CheckBox
    Friend WithEvents CbRB As System.Windows.Forms.CheckBox
    Friend WithEvents CbCC0 As System.Windows.Forms.CheckBox
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalculosMotor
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalculosMotor))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CalculosMotorAnterior = New System.Windows.Forms.Button()
        Me.SC = New System.Windows.Forms.Label()
        Me.SCV = New System.Windows.Forms.Label()
        Me.CC3 = New System.Windows.Forms.Label()
        Me.CC3V = New System.Windows.Forms.Label()
        Me.SCth = New System.Windows.Forms.Label()
        Me.SCthV = New System.Windows.Forms.Label()
        Me.CC2 = New System.Windows.Forms.Label()
        Me.CC2V = New System.Windows.Forms.Label()
        Me.CC1 = New System.Windows.Forms.Label()
        Me.CC1V = New System.Windows.Forms.Label()
        Me.LBSair = New System.Windows.Forms.Label()
        Me.Sair = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CC0V = New System.Windows.Forms.Label()
        Me.CC0 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Name = "Label2"
        '
        'CalculosMotorAnterior
        '
        Me.CalculosMotorAnterior.BackgroundImage = My.Resources.Resources.Botão_voltar_com_palavra_out
        resources.ApplyResources(Me.CalculosMotorAnterior, "CalculosMotorAnterior")
        Me.CalculosMotorAnterior.Name = "CalculosMotorAnterior"
        Me.CalculosMotorAnterior.UseVisualStyleBackColor = True
        '
        'SC
        '
        resources.ApplyResources(Me.SC, "SC")
        Me.SC.BackColor = System.Drawing.Color.Transparent
        Me.SC.Name = "SC"
        '
        'SCV
        '
        resources.ApplyResources(Me.SCV, "SCV")
        Me.SCV.BackColor = System.Drawing.Color.Transparent
        Me.SCV.Name = "SCV"
        '
        'CC3
        '
        resources.ApplyResources(Me.CC3, "CC3")
        Me.CC3.BackColor = System.Drawing.Color.Transparent
        Me.CC3.Name = "CC3"
        '
        'CC3V
        '
        resources.ApplyResources(Me.CC3V, "CC3V")
        Me.CC3V.BackColor = System.Drawing.Color.Transparent
        Me.CC3V.Name = "CC3V"
        '
        'SCth
        '
        resources.ApplyResources(Me.SCth, "SCth")
        Me.SCth.BackColor = System.Drawing.Color.Transparent
        Me.SCth.Name = "SCth"
        '
        'SCthV
        '
        resources.ApplyResources(Me.SCthV, "SCthV")
        Me.SCthV.BackColor = System.Drawing.Color.Transparent
        Me.SCthV.Name = "SCthV"
        '
        'CC2
        '
        resources.ApplyResources(Me.CC2, "CC2")
        Me.CC2.BackColor = System.Drawing.Color.Transparent
        Me.CC2.Name = "CC2"
        '
        'CC2V
        '
        resources.ApplyResources(Me.CC2V, "CC2V")
        Me.CC2V.BackColor = System.Drawing.Color.Transparent
        Me.CC2V.Name = "CC2V"
        '
        'CC1
        '
        resources.ApplyResources(Me.CC1, "CC1")
        Me.CC1.BackColor = System.Drawing.Color.Transparent
        Me.CC1.Name = "CC1"
        '
        'CC1V
        '
        resources.ApplyResources(Me.CC1V, "CC1V")
        Me.CC1V.BackColor = System.Drawing.Color.Transparent
        Me.CC1V.Name = "CC1V"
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
        'CC0V
        '
        resources.ApplyResources(Me.CC0V, "CC0V")
        Me.CC0V.BackColor = System.Drawing.Color.Transparent
        Me.CC0V.Name = "CC0V"
        '
        'CC0
        '
        resources.ApplyResources(Me.CC0, "CC0")
        Me.CC0.BackColor = System.Drawing.Color.Transparent
        Me.CC0.Name = "CC0"
        '
        'CalculosMotor
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Background_3
        Me.Controls.Add(Me.CC0V)
        Me.Controls.Add(Me.CC0)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LBSair)
        Me.Controls.Add(Me.Sair)
        Me.Controls.Add(Me.CC1V)
        Me.Controls.Add(Me.CC1)
        Me.Controls.Add(Me.CC2V)
        Me.Controls.Add(Me.CC2)
        Me.Controls.Add(Me.SCthV)
        Me.Controls.Add(Me.SCth)
        Me.Controls.Add(Me.CC3V)
        Me.Controls.Add(Me.CC3)
        Me.Controls.Add(Me.SCV)
        Me.Controls.Add(Me.SC)
        Me.Controls.Add(Me.CalculosMotorAnterior)
        Me.Controls.Add(Me.Label2)
        Me.MaximizeBox = False
        Me.Name = "CalculosMotor"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CalculosMotorAnterior As System.Windows.Forms.Button
    Friend WithEvents SC As System.Windows.Forms.Label
    Friend WithEvents SCV As System.Windows.Forms.Label
    Friend WithEvents CC3 As System.Windows.Forms.Label
    Friend WithEvents CC3V As System.Windows.Forms.Label
    Friend WithEvents SCth As System.Windows.Forms.Label
    Friend WithEvents SCthV As System.Windows.Forms.Label
    Friend WithEvents CC2 As System.Windows.Forms.Label
    Friend WithEvents CC2V As System.Windows.Forms.Label
    Friend WithEvents CC1 As System.Windows.Forms.Label
    Friend WithEvents CC1V As System.Windows.Forms.Label
    Friend WithEvents LBSair As System.Windows.Forms.Label
    Friend WithEvents Sair As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CC0V As System.Windows.Forms.Label
    Friend WithEvents CC0 As System.Windows.Forms.Label
End Class

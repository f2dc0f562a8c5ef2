<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProtecChegada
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProtecChegada))
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ProtecChegadaSeguinte = New System.Windows.Forms.Button()
        Me.ProtecChegadaAnterior = New System.Windows.Forms.Button()
        Me.CbMaxF = New System.Windows.Forms.CheckBox()
        Me.CbMinF = New System.Windows.Forms.CheckBox()
        Me.CbSobT = New System.Windows.Forms.CheckBox()
        Me.CbSubT = New System.Windows.Forms.CheckBox()
        Me.CbSFI = New System.Windows.Forms.CheckBox()
        Me.CbFD = New System.Windows.Forms.CheckBox()
        Me.CbFTa = New System.Windows.Forms.CheckBox()
        Me.CbFTb = New System.Windows.Forms.CheckBox()
        Me.CbDF = New System.Windows.Forms.CheckBox()
        Me.CbSCth = New System.Windows.Forms.CheckBox()
        Me.CbCC = New System.Windows.Forms.CheckBox()
        Me.CbSC = New System.Windows.Forms.CheckBox()
        Me.LBSair = New System.Windows.Forms.Label()
        Me.Sair = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Name = "Label5"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Name = "Label1"
        '
        'ProtecChegadaSeguinte
        '
        Me.ProtecChegadaSeguinte.BackgroundImage = My.Resources.Botão_seguinte_com_palavra_out
        resources.ApplyResources(Me.ProtecChegadaSeguinte, "ProtecChegadaSeguinte")
        Me.ProtecChegadaSeguinte.Name = "ProtecChegadaSeguinte"
        Me.ProtecChegadaSeguinte.UseVisualStyleBackColor = True
        '
        'ProtecChegadaAnterior
        '
        Me.ProtecChegadaAnterior.BackgroundImage = My.Resources.Botão_voltar_com_palavra_out
        resources.ApplyResources(Me.ProtecChegadaAnterior, "ProtecChegadaAnterior")
        Me.ProtecChegadaAnterior.Name = "ProtecChegadaAnterior"
        Me.ProtecChegadaAnterior.UseVisualStyleBackColor = True
        '
        'CbMaxF
        '
        resources.ApplyResources(Me.CbMaxF, "CbMaxF")
        Me.CbMaxF.BackColor = System.Drawing.Color.Transparent
        Me.CbMaxF.Name = "CbMaxF"
        Me.CbMaxF.UseVisualStyleBackColor = False
        '
        'CbMinF
        '
        resources.ApplyResources(Me.CbMinF, "CbMinF")
        Me.CbMinF.BackColor = System.Drawing.Color.Transparent
        Me.CbMinF.Name = "CbMinF"
        Me.CbMinF.UseVisualStyleBackColor = False
        '
        'CbSobT
        '
        resources.ApplyResources(Me.CbSobT, "CbSobT")
        Me.CbSobT.BackColor = System.Drawing.Color.Transparent
        Me.CbSobT.Name = "CbSobT"
        Me.CbSobT.UseVisualStyleBackColor = False
        '
        'CbSubT
        '
        resources.ApplyResources(Me.CbSubT, "CbSubT")
        Me.CbSubT.BackColor = System.Drawing.Color.Transparent
        Me.CbSubT.Name = "CbSubT"
        Me.CbSubT.UseVisualStyleBackColor = False
        '
        'CbSFI
        '
        resources.ApplyResources(Me.CbSFI, "CbSFI")
        Me.CbSFI.BackColor = System.Drawing.Color.Transparent
        Me.CbSFI.Name = "CbSFI"
        Me.CbSFI.UseVisualStyleBackColor = False
        '
        'CbFD
        '
        resources.ApplyResources(Me.CbFD, "CbFD")
        Me.CbFD.BackColor = System.Drawing.Color.Transparent
        Me.CbFD.Name = "CbFD"
        Me.CbFD.UseVisualStyleBackColor = False
        '
        'CbFTa
        '
        resources.ApplyResources(Me.CbFTa, "CbFTa")
        Me.CbFTa.BackColor = System.Drawing.Color.Transparent
        Me.CbFTa.Name = "CbFTa"
        Me.CbFTa.UseVisualStyleBackColor = False
        '
        'CbFTb
        '
        resources.ApplyResources(Me.CbFTb, "CbFTb")
        Me.CbFTb.BackColor = System.Drawing.Color.Transparent
        Me.CbFTb.Name = "CbFTb"
        Me.CbFTb.UseVisualStyleBackColor = False
        '
        'CbDF
        '
        resources.ApplyResources(Me.CbDF, "CbDF")
        Me.CbDF.BackColor = System.Drawing.Color.Transparent
        Me.CbDF.Name = "CbDF"
        Me.CbDF.UseVisualStyleBackColor = False
        '
        'CbSCth
        '
        resources.ApplyResources(Me.CbSCth, "CbSCth")
        Me.CbSCth.BackColor = System.Drawing.Color.Transparent
        Me.CbSCth.Name = "CbSCth"
        Me.CbSCth.UseVisualStyleBackColor = False
        '
        'CbCC
        '
        resources.ApplyResources(Me.CbCC, "CbCC")
        Me.CbCC.BackColor = System.Drawing.Color.Transparent
        Me.CbCC.Name = "CbCC"
        Me.CbCC.UseVisualStyleBackColor = False
        '
        'CbSC
        '
        resources.ApplyResources(Me.CbSC, "CbSC")
        Me.CbSC.BackColor = System.Drawing.Color.Transparent
        Me.CbSC.Name = "CbSC"
        Me.CbSC.UseVisualStyleBackColor = False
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
        'ProtecChegada
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Background_3
        Me.Controls.Add(Me.LBSair)
        Me.Controls.Add(Me.Sair)
        Me.Controls.Add(Me.CbMaxF)
        Me.Controls.Add(Me.CbMinF)
        Me.Controls.Add(Me.CbSobT)
        Me.Controls.Add(Me.CbSubT)
        Me.Controls.Add(Me.CbSFI)
        Me.Controls.Add(Me.CbFD)
        Me.Controls.Add(Me.CbFTa)
        Me.Controls.Add(Me.CbFTb)
        Me.Controls.Add(Me.CbDF)
        Me.Controls.Add(Me.CbSCth)
        Me.Controls.Add(Me.CbCC)
        Me.Controls.Add(Me.CbSC)
        Me.Controls.Add(Me.ProtecChegadaAnterior)
        Me.Controls.Add(Me.ProtecChegadaSeguinte)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "ProtecChegada"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProtecChegadaSeguinte As System.Windows.Forms.Button
    Friend WithEvents ProtecChegadaAnterior As System.Windows.Forms.Button
    Friend WithEvents CbMaxF As System.Windows.Forms.CheckBox
    Friend WithEvents CbMinF As System.Windows.Forms.CheckBox
    Friend WithEvents CbSobT As System.Windows.Forms.CheckBox
    Friend WithEvents CbSubT As System.Windows.Forms.CheckBox
    Friend WithEvents CbSFI As System.Windows.Forms.CheckBox
    Friend WithEvents CbFD As System.Windows.Forms.CheckBox
    Friend WithEvents CbFTa As System.Windows.Forms.CheckBox
    Friend WithEvents CbFTb As System.Windows.Forms.CheckBox
    Friend WithEvents CbDF As System.Windows.Forms.CheckBox
    Friend WithEvents CbSCth As System.Windows.Forms.CheckBox
    Friend WithEvents CbCC As System.Windows.Forms.CheckBox
    Friend WithEvents CbSC As System.Windows.Forms.CheckBox
    Friend WithEvents LBSair As System.Windows.Forms.Label
    Friend WithEvents Sair As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CalculosChegada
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CalculosChegada))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CalculosChegadaAnterior = New System.Windows.Forms.Button()
        Me.CalculosChegadaSeguinte = New System.Windows.Forms.Button()
        Me.SC = New System.Windows.Forms.Label()
        Me.SCV = New System.Windows.Forms.Label()
        Me.CC = New System.Windows.Forms.Label()
        Me.CCV = New System.Windows.Forms.Label()
        Me.SCth = New System.Windows.Forms.Label()
        Me.SCthV = New System.Windows.Forms.Label()
        Me.DF = New System.Windows.Forms.Label()
        Me.DFV = New System.Windows.Forms.Label()
        Me.FTb = New System.Windows.Forms.Label()
        Me.FTbV = New System.Windows.Forms.Label()
        Me.FTaV = New System.Windows.Forms.Label()
        Me.FTa = New System.Windows.Forms.Label()
        Me.FD = New System.Windows.Forms.Label()
        Me.FDV = New System.Windows.Forms.Label()
        Me.SFI = New System.Windows.Forms.Label()
        Me.SFIV = New System.Windows.Forms.Label()
        Me.SubT = New System.Windows.Forms.Label()
        Me.SubTV = New System.Windows.Forms.Label()
        Me.SobTV = New System.Windows.Forms.Label()
        Me.SobT = New System.Windows.Forms.Label()
        Me.MaxFV = New System.Windows.Forms.Label()
        Me.MaxF = New System.Windows.Forms.Label()
        Me.MinFV = New System.Windows.Forms.Label()
        Me.MinF = New System.Windows.Forms.Label()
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
        'CalculosChegadaAnterior
        '
        Me.CalculosChegadaAnterior.BackgroundImage = My.Resources.Resources.Botão_voltar_com_palavra_out
        resources.ApplyResources(Me.CalculosChegadaAnterior, "CalculosChegadaAnterior")
        Me.CalculosChegadaAnterior.Name = "CalculosChegadaAnterior"
        Me.CalculosChegadaAnterior.UseVisualStyleBackColor = True
        '
        'CalculosChegadaSeguinte
        '
        Me.CalculosChegadaSeguinte.BackgroundImage = My.Resources.Resources.Botão_seguinte_com_palavra_out
        resources.ApplyResources(Me.CalculosChegadaSeguinte, "CalculosChegadaSeguinte")
        Me.CalculosChegadaSeguinte.Name = "CalculosChegadaSeguinte"
        Me.CalculosChegadaSeguinte.UseVisualStyleBackColor = True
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
        'CC
        '
        resources.ApplyResources(Me.CC, "CC")
        Me.CC.BackColor = System.Drawing.Color.Transparent
        Me.CC.Name = "CC"
        '
        'CCV
        '
        resources.ApplyResources(Me.CCV, "CCV")
        Me.CCV.BackColor = System.Drawing.Color.Transparent
        Me.CCV.Name = "CCV"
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
        'DF
        '
        resources.ApplyResources(Me.DF, "DF")
        Me.DF.BackColor = System.Drawing.Color.Transparent
        Me.DF.Name = "DF"
        '
        'DFV
        '
        resources.ApplyResources(Me.DFV, "DFV")
        Me.DFV.BackColor = System.Drawing.Color.Transparent
        Me.DFV.Name = "DFV"
        '
        'FTb
        '
        resources.ApplyResources(Me.FTb, "FTb")
        Me.FTb.BackColor = System.Drawing.Color.Transparent
        Me.FTb.Name = "FTb"
        '
        'FTbV
        '
        resources.ApplyResources(Me.FTbV, "FTbV")
        Me.FTbV.BackColor = System.Drawing.Color.Transparent
        Me.FTbV.Name = "FTbV"
        '
        'FTaV
        '
        resources.ApplyResources(Me.FTaV, "FTaV")
        Me.FTaV.BackColor = System.Drawing.Color.Transparent
        Me.FTaV.Name = "FTaV"
        '
        'FTa
        '
        resources.ApplyResources(Me.FTa, "FTa")
        Me.FTa.BackColor = System.Drawing.Color.Transparent
        Me.FTa.Name = "FTa"
        '
        'FD
        '
        resources.ApplyResources(Me.FD, "FD")
        Me.FD.BackColor = System.Drawing.Color.Transparent
        Me.FD.Name = "FD"
        '
        'FDV
        '
        resources.ApplyResources(Me.FDV, "FDV")
        Me.FDV.BackColor = System.Drawing.Color.Transparent
        Me.FDV.Name = "FDV"
        '
        'SFI
        '
        resources.ApplyResources(Me.SFI, "SFI")
        Me.SFI.BackColor = System.Drawing.Color.Transparent
        Me.SFI.Name = "SFI"
        '
        'SFIV
        '
        resources.ApplyResources(Me.SFIV, "SFIV")
        Me.SFIV.BackColor = System.Drawing.Color.Transparent
        Me.SFIV.Name = "SFIV"
        '
        'SubT
        '
        resources.ApplyResources(Me.SubT, "SubT")
        Me.SubT.BackColor = System.Drawing.Color.Transparent
        Me.SubT.Name = "SubT"
        '
        'SubTV
        '
        resources.ApplyResources(Me.SubTV, "SubTV")
        Me.SubTV.BackColor = System.Drawing.Color.Transparent
        Me.SubTV.Name = "SubTV"
        '
        'SobTV
        '
        resources.ApplyResources(Me.SobTV, "SobTV")
        Me.SobTV.BackColor = System.Drawing.Color.Transparent
        Me.SobTV.Name = "SobTV"
        '
        'SobT
        '
        resources.ApplyResources(Me.SobT, "SobT")
        Me.SobT.BackColor = System.Drawing.Color.Transparent
        Me.SobT.Name = "SobT"
        '
        'MaxFV
        '
        resources.ApplyResources(Me.MaxFV, "MaxFV")
        Me.MaxFV.BackColor = System.Drawing.Color.Transparent
        Me.MaxFV.Name = "MaxFV"
        '
        'MaxF
        '
        resources.ApplyResources(Me.MaxF, "MaxF")
        Me.MaxF.BackColor = System.Drawing.Color.Transparent
        Me.MaxF.Name = "MaxF"
        '
        'MinFV
        '
        resources.ApplyResources(Me.MinFV, "MinFV")
        Me.MinFV.BackColor = System.Drawing.Color.Transparent
        Me.MinFV.Name = "MinFV"
        '
        'MinF
        '
        resources.ApplyResources(Me.MinF, "MinF")
        Me.MinF.BackColor = System.Drawing.Color.Transparent
        Me.MinF.Name = "MinF"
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
        'CalculosChegada
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.Background_3
        Me.ControlBox = False
        Me.Controls.Add(Me.LBSair)
        Me.Controls.Add(Me.Sair)
        Me.Controls.Add(Me.MaxFV)
        Me.Controls.Add(Me.MaxF)
        Me.Controls.Add(Me.MinFV)
        Me.Controls.Add(Me.MinF)
        Me.Controls.Add(Me.SobTV)
        Me.Controls.Add(Me.SobT)
        Me.Controls.Add(Me.SubTV)
        Me.Controls.Add(Me.SubT)
        Me.Controls.Add(Me.SFIV)
        Me.Controls.Add(Me.SFI)
        Me.Controls.Add(Me.FDV)
        Me.Controls.Add(Me.FD)
        Me.Controls.Add(Me.FTaV)
        Me.Controls.Add(Me.FTa)
        Me.Controls.Add(Me.FTbV)
        Me.Controls.Add(Me.FTb)
        Me.Controls.Add(Me.DFV)
        Me.Controls.Add(Me.DF)
        Me.Controls.Add(Me.SCthV)
        Me.Controls.Add(Me.SCth)
        Me.Controls.Add(Me.CCV)
        Me.Controls.Add(Me.CC)
        Me.Controls.Add(Me.SCV)
        Me.Controls.Add(Me.SC)
        Me.Controls.Add(Me.CalculosChegadaAnterior)
        Me.Controls.Add(Me.CalculosChegadaSeguinte)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "CalculosChegada"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CalculosChegadaAnterior As System.Windows.Forms.Button
    Friend WithEvents CalculosChegadaSeguinte As System.Windows.Forms.Button
    Friend WithEvents SC As System.Windows.Forms.Label
    Friend WithEvents SCV As System.Windows.Forms.Label
    Friend WithEvents CC As System.Windows.Forms.Label
    Friend WithEvents CCV As System.Windows.Forms.Label
    Friend WithEvents SCth As System.Windows.Forms.Label
    Friend WithEvents SCthV As System.Windows.Forms.Label
    Friend WithEvents DF As System.Windows.Forms.Label
    Friend WithEvents DFV As System.Windows.Forms.Label
    Friend WithEvents FTb As System.Windows.Forms.Label
    Friend WithEvents FTbV As System.Windows.Forms.Label
    Friend WithEvents FTaV As System.Windows.Forms.Label
    Friend WithEvents FTa As System.Windows.Forms.Label
    Friend WithEvents FD As System.Windows.Forms.Label
    Friend WithEvents FDV As System.Windows.Forms.Label
    Friend WithEvents SFI As System.Windows.Forms.Label
    Friend WithEvents SFIV As System.Windows.Forms.Label
    Friend WithEvents SubT As System.Windows.Forms.Label
    Friend WithEvents SubTV As System.Windows.Forms.Label
    Friend WithEvents SobTV As System.Windows.Forms.Label
    Friend WithEvents SobT As System.Windows.Forms.Label
    Friend WithEvents MaxFV As System.Windows.Forms.Label
    Friend WithEvents MaxF As System.Windows.Forms.Label
    Friend WithEvents MinFV As System.Windows.Forms.Label
    Friend WithEvents MinF As System.Windows.Forms.Label
    Friend WithEvents LBSair As System.Windows.Forms.Label
    Friend WithEvents Sair As System.Windows.Forms.Button
End Class

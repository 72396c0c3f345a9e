Partial Class FrmSommaire
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents TaskPane1 As VbPowerPack.TaskPane
    Friend WithEvents TaskFrame1 As VbPowerPack.TaskFrame
    Friend WithEvents TaskFrame2 As VbPowerPack.TaskFrame
    Friend WithEvents TaskFrame3 As VbPowerPack.TaskFrame
    Friend WithEvents ImgCmdReglement As VbPowerPack.ImageButton
    Friend WithEvents ImgCmdCompte As VbPowerPack.ImageButton
    Friend WithEvents ImgCmdEditOpe As VbPowerPack.ImageButton
    Friend WithEvents ImgCmdReleve As VbPowerPack.ImageButton
    Friend WithEvents ImgCmdSolde As VbPowerPack.ImageButton
    Friend WithEvents ImgCmdOpe As VbPowerPack.ImageButton
    Friend WithEvents ImgCmdQuitter As VbPowerPack.ImageButton
    Friend WithEvents ImgCmdAide As VbPowerPack.ImageButton
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmSommaire))
        Me.TaskPane1 = New VbPowerPack.TaskPane()
        Me.TaskFrame1 = New VbPowerPack.TaskFrame()
        Me.ImgCmdCompte = New VbPowerPack.ImageButton()
        Me.ImgCmdReglement = New VbPowerPack.ImageButton()
        Me.TaskFrame2 = New VbPowerPack.TaskFrame()
        Me.ImageButton1 = New VbPowerPack.ImageButton()
        Me.ImgCmdOpe = New VbPowerPack.ImageButton()
        Me.ImgCmdSolde = New VbPowerPack.ImageButton()
        Me.ImgCmdReleve = New VbPowerPack.ImageButton()
        Me.ImgCmdEditOpe = New VbPowerPack.ImageButton()
        Me.TaskFrame3 = New VbPowerPack.TaskFrame()
        Me.ImageButton2 = New VbPowerPack.ImageButton()
        Me.ImgCmdAide = New VbPowerPack.ImageButton()
        Me.ImgCmdQuitter = New VbPowerPack.ImageButton()
        Me.TaskPane1.SuspendLayout()
        Me.TaskFrame1.SuspendLayout()
        Me.TaskFrame2.SuspendLayout()
        Me.TaskFrame3.SuspendLayout()
        Me.SuspendLayout()
        '
        'TaskPane1
        '
        Me.TaskPane1.AutoScroll = True
        Me.TaskPane1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TaskPane1.Controls.Add(Me.TaskFrame1)
        Me.TaskPane1.Controls.Add(Me.TaskFrame2)
        Me.TaskPane1.Controls.Add(Me.TaskFrame3)
        Me.TaskPane1.CornerStyle = VbPowerPack.TaskFrameCornerStyle.Square
        Me.TaskPane1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TaskPane1.Location = New System.Drawing.Point(0, 0)
        Me.TaskPane1.Name = "TaskPane1"
        Me.TaskPane1.Size = New System.Drawing.Size(282, 624)
        Me.TaskPane1.TabIndex = 8
        '
        'TaskFrame1
        '
        Me.TaskFrame1.AllowDrop = True
        Me.TaskFrame1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TaskFrame1.CaptionBlend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.BackwardDiagonal, System.Drawing.SystemColors.Window, System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.TaskFrame1.CaptionHighlightColor = System.Drawing.SystemColors.ActiveCaption
        Me.TaskFrame1.Controls.Add(Me.ImgCmdCompte)
        Me.TaskFrame1.Controls.Add(Me.ImgCmdReglement)
        Me.TaskFrame1.Location = New System.Drawing.Point(12, 33)
        Me.TaskFrame1.Name = "TaskFrame1"
        Me.TaskFrame1.Size = New System.Drawing.Size(258, 100)
        Me.TaskFrame1.TabIndex = 1
        Me.TaskFrame1.Text = "Options"
        '
        'ImgCmdCompte
        '
        Me.ImgCmdCompte.BackColor = System.Drawing.Color.Transparent
        Me.ImgCmdCompte.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImgCmdCompte.Location = New System.Drawing.Point(16, 56)
        Me.ImgCmdCompte.Name = "ImgCmdCompte"
        Me.ImgCmdCompte.NormalImage = CType(resources.GetObject("ImgCmdCompte.NormalImage"), System.Drawing.Image)
        Me.ImgCmdCompte.PressedImage = CType(resources.GetObject("ImgCmdCompte.PressedImage"), System.Drawing.Image)
        Me.ImgCmdCompte.ShowFocusRect = False
        Me.ImgCmdCompte.Size = New System.Drawing.Size(179, 32)
        Me.ImgCmdCompte.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImgCmdCompte.TabIndex = 1
        Me.ImgCmdCompte.Text = "Créer ou modifier un compte"
        Me.ImgCmdCompte.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImgCmdReglement
        '
        Me.ImgCmdReglement.BackColor = System.Drawing.Color.Transparent
        Me.ImgCmdReglement.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImgCmdReglement.Location = New System.Drawing.Point(16, 8)
        Me.ImgCmdReglement.Name = "ImgCmdReglement"
        Me.ImgCmdReglement.NormalImage = CType(resources.GetObject("ImgCmdReglement.NormalImage"), System.Drawing.Image)
        Me.ImgCmdReglement.PressedImage = CType(resources.GetObject("ImgCmdReglement.PressedImage"), System.Drawing.Image)
        Me.ImgCmdReglement.ShowFocusRect = False
        Me.ImgCmdReglement.Size = New System.Drawing.Size(233, 32)
        Me.ImgCmdReglement.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImgCmdReglement.TabIndex = 0
        Me.ImgCmdReglement.Text = "Créer ou modifier un type de reglement"
        Me.ImgCmdReglement.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TaskFrame2
        '
        Me.TaskFrame2.AllowDrop = True
        Me.TaskFrame2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TaskFrame2.CaptionBlend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.BackwardDiagonal, System.Drawing.SystemColors.Window, System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.TaskFrame2.CaptionHighlightColor = System.Drawing.SystemColors.ActiveCaption
        Me.TaskFrame2.Controls.Add(Me.ImageButton1)
        Me.TaskFrame2.Controls.Add(Me.ImgCmdOpe)
        Me.TaskFrame2.Controls.Add(Me.ImgCmdSolde)
        Me.TaskFrame2.Controls.Add(Me.ImgCmdReleve)
        Me.TaskFrame2.Controls.Add(Me.ImgCmdEditOpe)
        Me.TaskFrame2.Location = New System.Drawing.Point(12, 166)
        Me.TaskFrame2.Name = "TaskFrame2"
        Me.TaskFrame2.Size = New System.Drawing.Size(258, 260)
        Me.TaskFrame2.TabIndex = 3
        Me.TaskFrame2.Text = "Gestion"
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.Location = New System.Drawing.Point(16, 208)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.NormalImage = CType(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = CType(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.ShowFocusRect = False
        Me.ImageButton1.Size = New System.Drawing.Size(204, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImageButton1.TabIndex = 4
        Me.ImageButton1.Text = "Effectuer un transfert intercompte"
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImgCmdOpe
        '
        Me.ImgCmdOpe.BackColor = System.Drawing.Color.Transparent
        Me.ImgCmdOpe.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImgCmdOpe.Location = New System.Drawing.Point(16, 158)
        Me.ImgCmdOpe.Name = "ImgCmdOpe"
        Me.ImgCmdOpe.NormalImage = CType(resources.GetObject("ImgCmdOpe.NormalImage"), System.Drawing.Image)
        Me.ImgCmdOpe.PressedImage = CType(resources.GetObject("ImgCmdOpe.PressedImage"), System.Drawing.Image)
        Me.ImgCmdOpe.ShowFocusRect = False
        Me.ImgCmdOpe.Size = New System.Drawing.Size(137, 32)
        Me.ImgCmdOpe.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImgCmdOpe.TabIndex = 3
        Me.ImgCmdOpe.Text = "Saisir une opération"
        Me.ImgCmdOpe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImgCmdSolde
        '
        Me.ImgCmdSolde.BackColor = System.Drawing.Color.Transparent
        Me.ImgCmdSolde.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImgCmdSolde.Location = New System.Drawing.Point(16, 108)
        Me.ImgCmdSolde.Name = "ImgCmdSolde"
        Me.ImgCmdSolde.NormalImage = CType(resources.GetObject("ImgCmdSolde.NormalImage"), System.Drawing.Image)
        Me.ImgCmdSolde.PressedImage = CType(resources.GetObject("ImgCmdSolde.PressedImage"), System.Drawing.Image)
        Me.ImgCmdSolde.ShowFocusRect = False
        Me.ImgCmdSolde.Size = New System.Drawing.Size(184, 32)
        Me.ImgCmdSolde.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImgCmdSolde.TabIndex = 2
        Me.ImgCmdSolde.Text = "Calculer le solde d'un compte"
        Me.ImgCmdSolde.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImgCmdReleve
        '
        Me.ImgCmdReleve.BackColor = System.Drawing.Color.Transparent
        Me.ImgCmdReleve.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImgCmdReleve.Location = New System.Drawing.Point(16, 58)
        Me.ImgCmdReleve.Name = "ImgCmdReleve"
        Me.ImgCmdReleve.NormalImage = CType(resources.GetObject("ImgCmdReleve.NormalImage"), System.Drawing.Image)
        Me.ImgCmdReleve.PressedImage = CType(resources.GetObject("ImgCmdReleve.PressedImage"), System.Drawing.Image)
        Me.ImgCmdReleve.ShowFocusRect = False
        Me.ImgCmdReleve.Size = New System.Drawing.Size(127, 32)
        Me.ImgCmdReleve.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImgCmdReleve.TabIndex = 1
        Me.ImgCmdReleve.Text = "Relevé de compte"
        Me.ImgCmdReleve.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImgCmdEditOpe
        '
        Me.ImgCmdEditOpe.BackColor = System.Drawing.Color.Transparent
        Me.ImgCmdEditOpe.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImgCmdEditOpe.Location = New System.Drawing.Point(16, 8)
        Me.ImgCmdEditOpe.Name = "ImgCmdEditOpe"
        Me.ImgCmdEditOpe.NormalImage = CType(resources.GetObject("ImgCmdEditOpe.NormalImage"), System.Drawing.Image)
        Me.ImgCmdEditOpe.PressedImage = CType(resources.GetObject("ImgCmdEditOpe.PressedImage"), System.Drawing.Image)
        Me.ImgCmdEditOpe.ShowFocusRect = False
        Me.ImgCmdEditOpe.Size = New System.Drawing.Size(207, 32)
        Me.ImgCmdEditOpe.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImgCmdEditOpe.TabIndex = 0
        Me.ImgCmdEditOpe.Text = "Editer ou supprimer une operation"
        Me.ImgCmdEditOpe.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TaskFrame3
        '
        Me.TaskFrame3.AllowDrop = True
        Me.TaskFrame3.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TaskFrame3.CaptionBlend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.BackwardDiagonal, System.Drawing.SystemColors.Window, System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.TaskFrame3.CaptionHighlightColor = System.Drawing.SystemColors.ActiveCaption
        Me.TaskFrame3.Controls.Add(Me.ImageButton2)
        Me.TaskFrame3.Controls.Add(Me.ImgCmdAide)
        Me.TaskFrame3.Controls.Add(Me.ImgCmdQuitter)
        Me.TaskFrame3.Location = New System.Drawing.Point(12, 459)
        Me.TaskFrame3.Name = "TaskFrame3"
        Me.TaskFrame3.Size = New System.Drawing.Size(258, 150)
        Me.TaskFrame3.TabIndex = 5
        Me.TaskFrame3.Text = "Divers"
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.Location = New System.Drawing.Point(16, 104)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.ImageButton2.ShowFocusRect = False
        Me.ImageButton2.Size = New System.Drawing.Size(141, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImageButton2.TabIndex = 2
        Me.ImageButton2.Text = "Enregistrer le logiciel"
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImgCmdAide
        '
        Me.ImgCmdAide.BackColor = System.Drawing.Color.Transparent
        Me.ImgCmdAide.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImgCmdAide.Location = New System.Drawing.Point(16, 64)
        Me.ImgCmdAide.Name = "ImgCmdAide"
        Me.ImgCmdAide.NormalImage = CType(resources.GetObject("ImgCmdAide.NormalImage"), System.Drawing.Image)
        Me.ImgCmdAide.PressedImage = CType(resources.GetObject("ImgCmdAide.PressedImage"), System.Drawing.Image)
        Me.ImgCmdAide.ShowFocusRect = False
        Me.ImgCmdAide.Size = New System.Drawing.Size(59, 32)
        Me.ImgCmdAide.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImgCmdAide.TabIndex = 1
        Me.ImgCmdAide.Text = "Aide"
        Me.ImgCmdAide.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImgCmdQuitter
        '
        Me.ImgCmdQuitter.BackColor = System.Drawing.Color.Transparent
        Me.ImgCmdQuitter.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImgCmdQuitter.Location = New System.Drawing.Point(16, 16)
        Me.ImgCmdQuitter.Name = "ImgCmdQuitter"
        Me.ImgCmdQuitter.NormalImage = CType(resources.GetObject("ImgCmdQuitter.NormalImage"), System.Drawing.Image)
        Me.ImgCmdQuitter.PressedImage = CType(resources.GetObject("ImgCmdQuitter.PressedImage"), System.Drawing.Image)
        Me.ImgCmdQuitter.ShowFocusRect = False
        Me.ImgCmdQuitter.Size = New System.Drawing.Size(70, 32)
        Me.ImgCmdQuitter.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImgCmdQuitter.TabIndex = 0
        Me.ImgCmdQuitter.Text = "Quitter"
        Me.ImgCmdQuitter.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FrmSommaire
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(282, 624)
        Me.ControlBox = False
        Me.Controls.Add(Me.TaskPane1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmSommaire"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mon Compte"
        Me.TaskPane1.ResumeLayout(False)
        Me.TaskFrame1.ResumeLayout(False)
        Me.TaskFrame2.ResumeLayout(False)
        Me.TaskFrame3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

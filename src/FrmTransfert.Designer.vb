Partial Class FrmTransfert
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Selection As VbPowerPack.TaskPane
    Friend WithEvents TaskFrame1 As VbPowerPack.TaskFrame
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CboEmetteur As System.Windows.Forms.ComboBox
    Friend WithEvents CboRecepteur As System.Windows.Forms.ComboBox
    Friend WithEvents DtpOpe As System.Windows.Forms.DateTimePicker
    Friend WithEvents SandBarManager1 As TD.SandBar.SandBarManager
    Friend WithEvents leftSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents rightSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents bottomSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents topSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents TlbTransfert As TD.SandBar.ToolBar
    Friend WithEvents ImgTransfert As System.Windows.Forms.ImageList
    Friend WithEvents ButtonItem1 As TD.SandBar.ButtonItem
    Friend WithEvents ButtonItem2 As TD.SandBar.ButtonItem
    Friend WithEvents ButtonItem3 As TD.SandBar.ButtonItem
    Friend WithEvents LblCpteTransfert As System.Windows.Forms.Label
    Friend WithEvents TxtMontant As System.Windows.Forms.TextBox
    Friend WithEvents LblCompteRecev As System.Windows.Forms.Label
    Friend WithEvents LblSomme As System.Windows.Forms.Label
    Friend WithEvents LblSoldeEmet As System.Windows.Forms.Label
    Friend WithEvents LblSoldeRec As System.Windows.Forms.Label
    Friend WithEvents LblTitre As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmTransfert))
        Me.Selection = New VbPowerPack.TaskPane
        Me.TaskFrame1 = New VbPowerPack.TaskFrame
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.DtpOpe = New System.Windows.Forms.DateTimePicker
        Me.CboRecepteur = New System.Windows.Forms.ComboBox
        Me.CboEmetteur = New System.Windows.Forms.ComboBox
        Me.SandBarManager1 = New TD.SandBar.SandBarManager
        Me.leftSandBarDock = New TD.SandBar.ToolBarContainer
        Me.rightSandBarDock = New TD.SandBar.ToolBarContainer
        Me.bottomSandBarDock = New TD.SandBar.ToolBarContainer
        Me.topSandBarDock = New TD.SandBar.ToolBarContainer
        Me.TlbTransfert = New TD.SandBar.ToolBar
        Me.ImgTransfert = New System.Windows.Forms.ImageList(Me.components)
        Me.ButtonItem1 = New TD.SandBar.ButtonItem
        Me.ButtonItem3 = New TD.SandBar.ButtonItem
        Me.ButtonItem2 = New TD.SandBar.ButtonItem
        Me.LblCpteTransfert = New System.Windows.Forms.Label
        Me.LblSomme = New System.Windows.Forms.Label
        Me.TxtMontant = New System.Windows.Forms.TextBox
        Me.LblCompteRecev = New System.Windows.Forms.Label
        Me.LblSoldeEmet = New System.Windows.Forms.Label
        Me.LblSoldeRec = New System.Windows.Forms.Label
        Me.LblTitre = New System.Windows.Forms.Label
        Me.Selection.SuspendLayout()
        Me.TaskFrame1.SuspendLayout()
        Me.topSandBarDock.SuspendLayout()
        Me.SuspendLayout()
        '
        'Selection
        '
        Me.Selection.AutoScroll = True
        Me.Selection.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.Selection.Controls.Add(Me.TaskFrame1)
        Me.Selection.CornerStyle = VbPowerPack.TaskFrameCornerStyle.None
        Me.Selection.Dock = System.Windows.Forms.DockStyle.Left
        Me.Selection.Location = New System.Drawing.Point(0, 26)
        Me.Selection.Name = "Selection"
        Me.Selection.Size = New System.Drawing.Size(184, 326)
        Me.Selection.TabIndex = 0
        '
        'TaskFrame1
        '
        Me.TaskFrame1.AllowDrop = True
        Me.TaskFrame1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TaskFrame1.CaptionBlend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.VerticalCenter, System.Drawing.SystemColors.Window, System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.TaskFrame1.CaptionHighlightColor = System.Drawing.SystemColors.ActiveCaption
        Me.TaskFrame1.Controls.Add(Me.Label3)
        Me.TaskFrame1.Controls.Add(Me.Label2)
        Me.TaskFrame1.Controls.Add(Me.Label1)
        Me.TaskFrame1.Controls.Add(Me.DtpOpe)
        Me.TaskFrame1.Controls.Add(Me.CboRecepteur)
        Me.TaskFrame1.Controls.Add(Me.CboEmetteur)
        Me.TaskFrame1.Location = New System.Drawing.Point(12, 33)
        Me.TaskFrame1.Name = "TaskFrame1"
        Me.TaskFrame1.Size = New System.Drawing.Size(160, 250)
        Me.TaskFrame1.TabIndex = 1
        Me.TaskFrame1.Text = "Selection"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(0, 184)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 23)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Date d'operation"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(0, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 23)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Compte récepteur"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(0, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 24)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Compte émetteur"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DtpOpe
        '
        Me.DtpOpe.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DtpOpe.Location = New System.Drawing.Point(8, 208)
        Me.DtpOpe.Name = "DtpOpe"
        Me.DtpOpe.Size = New System.Drawing.Size(144, 20)
        Me.DtpOpe.TabIndex = 2
        '
        'CboRecepteur
        '
        Me.CboRecepteur.Location = New System.Drawing.Point(8, 128)
        Me.CboRecepteur.Name = "CboRecepteur"
        Me.CboRecepteur.Size = New System.Drawing.Size(144, 21)
        Me.CboRecepteur.TabIndex = 1
        '
        'CboEmetteur
        '
        Me.CboEmetteur.Location = New System.Drawing.Point(8, 48)
        Me.CboEmetteur.Name = "CboEmetteur"
        Me.CboEmetteur.Size = New System.Drawing.Size(144, 21)
        Me.CboEmetteur.TabIndex = 0
        '
        'SandBarManager1
        '
        Me.SandBarManager1.OwnerForm = Me
        '
        'leftSandBarDock
        '
        Me.leftSandBarDock.Dock = System.Windows.Forms.DockStyle.Left
        Me.leftSandBarDock.Guid = New System.Guid("4eeb28a7-6401-4794-a90d-dad13493905d")
        Me.leftSandBarDock.Location = New System.Drawing.Point(0, 26)
        Me.leftSandBarDock.Manager = Me.SandBarManager1
        Me.leftSandBarDock.Name = "leftSandBarDock"
        Me.leftSandBarDock.Size = New System.Drawing.Size(0, 326)
        Me.leftSandBarDock.TabIndex = 1
        '
        'rightSandBarDock
        '
        Me.rightSandBarDock.Dock = System.Windows.Forms.DockStyle.Right
        Me.rightSandBarDock.Guid = New System.Guid("4f9446e4-5e79-45d4-bc5b-2cebb1862b60")
        Me.rightSandBarDock.Location = New System.Drawing.Point(576, 26)
        Me.rightSandBarDock.Manager = Me.SandBarManager1
        Me.rightSandBarDock.Name = "rightSandBarDock"
        Me.rightSandBarDock.Size = New System.Drawing.Size(0, 326)
        Me.rightSandBarDock.TabIndex = 2
        '
        'bottomSandBarDock
        '
        Me.bottomSandBarDock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bottomSandBarDock.Guid = New System.Guid("56ad137f-67c5-472f-ab3d-0087378440c8")
        Me.bottomSandBarDock.Location = New System.Drawing.Point(0, 352)
        Me.bottomSandBarDock.Manager = Me.SandBarManager1
        Me.bottomSandBarDock.Name = "bottomSandBarDock"
        Me.bottomSandBarDock.Size = New System.Drawing.Size(576, 0)
        Me.bottomSandBarDock.TabIndex = 3
        '
        'topSandBarDock
        '
        Me.topSandBarDock.Controls.Add(Me.TlbTransfert)
        Me.topSandBarDock.Dock = System.Windows.Forms.DockStyle.Top
        Me.topSandBarDock.Guid = New System.Guid("4f6fb53c-32af-4578-b692-84d33b6db61f")
        Me.topSandBarDock.Location = New System.Drawing.Point(0, 0)
        Me.topSandBarDock.Manager = Me.SandBarManager1
        Me.topSandBarDock.Name = "topSandBarDock"
        Me.topSandBarDock.Size = New System.Drawing.Size(576, 26)
        Me.topSandBarDock.TabIndex = 4
        '
        'TlbTransfert
        '
        Me.TlbTransfert.DockLine = 1
        Me.TlbTransfert.Guid = New System.Guid("9806c49a-a997-489b-8c5c-5f92dcba667f")
        Me.TlbTransfert.ImageList = Me.ImgTransfert
        Me.TlbTransfert.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.ButtonItem1, Me.ButtonItem3, Me.ButtonItem2})
        Me.TlbTransfert.Location = New System.Drawing.Point(2, 0)
        Me.TlbTransfert.Name = "TlbTransfert"
        Me.TlbTransfert.Size = New System.Drawing.Size(574, 26)
        Me.TlbTransfert.Stretch = True
        Me.TlbTransfert.TabIndex = 1
        Me.TlbTransfert.Text = "ToolBar1"
        '
        'ImgTransfert
        '
        Me.ImgTransfert.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImgTransfert.ImageStream = CType(resources.GetObject("ImgTransfert.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgTransfert.TransparentColor = System.Drawing.Color.Transparent
        '
        'ButtonItem1
        '
        Me.ButtonItem1.ImageIndex = 0
        Me.ButtonItem1.ToolTipText = "Transferer"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.ImageIndex = 2
        Me.ButtonItem3.ToolTipText = "Simuler"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.ImageIndex = 1
        Me.ButtonItem2.ToolTipText = "Quitter"
        '
        'LblCpteTransfert
        '
        Me.LblCpteTransfert.Location = New System.Drawing.Point(184, 48)
        Me.LblCpteTransfert.Name = "LblCpteTransfert"
        Me.LblCpteTransfert.Size = New System.Drawing.Size(384, 16)
        Me.LblCpteTransfert.TabIndex = 6
        '
        'LblSomme
        '
        Me.LblSomme.Location = New System.Drawing.Point(264, 88)
        Me.LblSomme.Name = "LblSomme"
        Me.LblSomme.Size = New System.Drawing.Size(80, 16)
        Me.LblSomme.TabIndex = 7
        Me.LblSomme.Text = "La somme de:"
        Me.LblSomme.Visible = False
        '
        'TxtMontant
        '
        Me.TxtMontant.Location = New System.Drawing.Point(344, 88)
        Me.TxtMontant.Name = "TxtMontant"
        Me.TxtMontant.TabIndex = 8
        Me.TxtMontant.Text = "0"
        Me.TxtMontant.Visible = False
        '
        'LblCompteRecev
        '
        Me.LblCompteRecev.Location = New System.Drawing.Point(200, 136)
        Me.LblCompteRecev.Name = "LblCompteRecev"
        Me.LblCompteRecev.Size = New System.Drawing.Size(368, 16)
        Me.LblCompteRecev.TabIndex = 10
        Me.LblCompteRecev.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LblSoldeEmet
        '
        Me.LblSoldeEmet.ForeColor = System.Drawing.Color.Red
        Me.LblSoldeEmet.Location = New System.Drawing.Point(192, 240)
        Me.LblSoldeEmet.Name = "LblSoldeEmet"
        Me.LblSoldeEmet.Size = New System.Drawing.Size(376, 16)
        Me.LblSoldeEmet.TabIndex = 11
        Me.LblSoldeEmet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSoldeRec
        '
        Me.LblSoldeRec.ForeColor = System.Drawing.Color.Red
        Me.LblSoldeRec.Location = New System.Drawing.Point(192, 288)
        Me.LblSoldeRec.Name = "LblSoldeRec"
        Me.LblSoldeRec.Size = New System.Drawing.Size(376, 16)
        Me.LblSoldeRec.TabIndex = 12
        Me.LblSoldeRec.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblTitre
        '
        Me.LblTitre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTitre.ForeColor = System.Drawing.Color.Red
        Me.LblTitre.Location = New System.Drawing.Point(184, 200)
        Me.LblTitre.Name = "LblTitre"
        Me.LblTitre.Size = New System.Drawing.Size(392, 24)
        Me.LblTitre.TabIndex = 13
        Me.LblTitre.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmTransfert
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(576, 352)
        Me.ControlBox = False
        Me.Controls.Add(Me.LblTitre)
        Me.Controls.Add(Me.LblSoldeRec)
        Me.Controls.Add(Me.LblSoldeEmet)
        Me.Controls.Add(Me.LblCompteRecev)
        Me.Controls.Add(Me.TxtMontant)
        Me.Controls.Add(Me.LblSomme)
        Me.Controls.Add(Me.LblCpteTransfert)
        Me.Controls.Add(Me.Selection)
        Me.Controls.Add(Me.leftSandBarDock)
        Me.Controls.Add(Me.rightSandBarDock)
        Me.Controls.Add(Me.bottomSandBarDock)
        Me.Controls.Add(Me.topSandBarDock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmTransfert"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mon compte"
        Me.Selection.ResumeLayout(False)
        Me.TaskFrame1.ResumeLayout(False)
        Me.topSandBarDock.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

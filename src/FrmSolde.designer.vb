<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSolde
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SandBarManager1 As TD.SandBar.SandBarManager
    Friend WithEvents leftSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents rightSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents bottomSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents topSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents TlbSolde As TD.SandBar.ToolBar
    Friend WithEvents ImgSolde As System.Windows.Forms.ImageList
    Friend WithEvents ButtonItem1 As TD.SandBar.ButtonItem
    Friend WithEvents ButtonItem2 As TD.SandBar.ButtonItem
    Friend WithEvents CboCompte As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DtpReleve As System.Windows.Forms.DateTimePicker
    Friend WithEvents Lblsolde As System.Windows.Forms.Label
    Friend WithEvents TaskPane1 As VbPowerPack.TaskPane
    Friend WithEvents TaskFrame1 As VbPowerPack.TaskFrame

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmSolde))
        Me.Label1 = New System.Windows.Forms.Label
        Me.CboCompte = New System.Windows.Forms.ComboBox
        Me.SandBarManager1 = New TD.SandBar.SandBarManager
        Me.leftSandBarDock = New TD.SandBar.ToolBarContainer
        Me.rightSandBarDock = New TD.SandBar.ToolBarContainer
        Me.bottomSandBarDock = New TD.SandBar.ToolBarContainer
        Me.topSandBarDock = New TD.SandBar.ToolBarContainer
        Me.TlbSolde = New TD.SandBar.ToolBar
        Me.ImgSolde = New System.Windows.Forms.ImageList(Me.components)
        Me.ButtonItem2 = New TD.SandBar.ButtonItem
        Me.ButtonItem1 = New TD.SandBar.ButtonItem
        Me.Label2 = New System.Windows.Forms.Label
        Me.DtpReleve = New System.Windows.Forms.DateTimePicker
        Me.Lblsolde = New System.Windows.Forms.Label
        Me.TaskPane1 = New VbPowerPack.TaskPane
        Me.TaskFrame1 = New VbPowerPack.TaskFrame
        Me.topSandBarDock.SuspendLayout()
        Me.TaskPane1.SuspendLayout()
        Me.TaskFrame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Compte à visualiser"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CboCompte
        '
        Me.CboCompte.Location = New System.Drawing.Point(8, 24)
        Me.CboCompte.Name = "CboCompte"
        Me.CboCompte.Size = New System.Drawing.Size(140, 21)
        Me.CboCompte.TabIndex = 1
        '
        'SandBarManager1
        '
        Me.SandBarManager1.OwnerForm = Me
        '
        'leftSandBarDock
        '
        Me.leftSandBarDock.Dock = System.Windows.Forms.DockStyle.Left
        Me.leftSandBarDock.Guid = New System.Guid("f881bbeb-a320-4fa8-a14f-0418da49f5eb")
        Me.leftSandBarDock.Location = New System.Drawing.Point(0, 26)
        Me.leftSandBarDock.Manager = Me.SandBarManager1
        Me.leftSandBarDock.Name = "leftSandBarDock"
        Me.leftSandBarDock.Size = New System.Drawing.Size(0, 326)
        Me.leftSandBarDock.TabIndex = 2
        '
        'rightSandBarDock
        '
        Me.rightSandBarDock.Dock = System.Windows.Forms.DockStyle.Right
        Me.rightSandBarDock.Guid = New System.Guid("c0099fa9-928d-4693-a150-38e09e43ee97")
        Me.rightSandBarDock.Location = New System.Drawing.Point(578, 26)
        Me.rightSandBarDock.Manager = Me.SandBarManager1
        Me.rightSandBarDock.Name = "rightSandBarDock"
        Me.rightSandBarDock.Size = New System.Drawing.Size(0, 326)
        Me.rightSandBarDock.TabIndex = 3
        '
        'bottomSandBarDock
        '
        Me.bottomSandBarDock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bottomSandBarDock.Guid = New System.Guid("302fbb20-f09c-437c-8763-9a2debcaad19")
        Me.bottomSandBarDock.Location = New System.Drawing.Point(0, 352)
        Me.bottomSandBarDock.Manager = Me.SandBarManager1
        Me.bottomSandBarDock.Name = "bottomSandBarDock"
        Me.bottomSandBarDock.Size = New System.Drawing.Size(578, 0)
        Me.bottomSandBarDock.TabIndex = 4
        '
        'topSandBarDock
        '
        Me.topSandBarDock.Controls.Add(Me.TlbSolde)
        Me.topSandBarDock.Dock = System.Windows.Forms.DockStyle.Top
        Me.topSandBarDock.Guid = New System.Guid("11e010b5-e870-4b74-9ed5-1ba48d22108a")
        Me.topSandBarDock.Location = New System.Drawing.Point(0, 0)
        Me.topSandBarDock.Manager = Me.SandBarManager1
        Me.topSandBarDock.Name = "topSandBarDock"
        Me.topSandBarDock.Size = New System.Drawing.Size(578, 26)
        Me.topSandBarDock.TabIndex = 5
        '
        'TlbSolde
        '
        Me.TlbSolde.DockLine = 1
        Me.TlbSolde.Guid = New System.Guid("df80fc28-9e63-4700-85e5-763a6598dd5f")
        Me.TlbSolde.ImageList = Me.ImgSolde
        Me.TlbSolde.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.ButtonItem2, Me.ButtonItem1})
        Me.TlbSolde.Location = New System.Drawing.Point(2, 0)
        Me.TlbSolde.Name = "TlbSolde"
        Me.TlbSolde.Size = New System.Drawing.Size(576, 26)
        Me.TlbSolde.Stretch = True
        Me.TlbSolde.TabIndex = 1
        Me.TlbSolde.Text = "ToolBar1"
        '
        'ImgSolde
        '
        Me.ImgSolde.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImgSolde.ImageStream = CType(resources.GetObject("ImgSolde.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgSolde.TransparentColor = System.Drawing.Color.Transparent
        '
        'ButtonItem2
        '
        Me.ButtonItem2.ImageIndex = 0
        Me.ButtonItem2.ToolTipText = "Calculer le solde"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.ImageIndex = 1
        Me.ButtonItem1.ToolTipText = "Quitter"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Date du relevé"
        '
        'DtpReleve
        '
        Me.DtpReleve.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DtpReleve.Location = New System.Drawing.Point(8, 88)
        Me.DtpReleve.Name = "DtpReleve"
        Me.DtpReleve.Size = New System.Drawing.Size(96, 20)
        Me.DtpReleve.TabIndex = 7
        '
        'Lblsolde
        '
        Me.Lblsolde.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lblsolde.ForeColor = System.Drawing.Color.Red
        Me.Lblsolde.Location = New System.Drawing.Point(192, 160)
        Me.Lblsolde.Name = "Lblsolde"
        Me.Lblsolde.Size = New System.Drawing.Size(376, 23)
        Me.Lblsolde.TabIndex = 8
        Me.Lblsolde.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TaskPane1
        '
        Me.TaskPane1.AutoScroll = True
        Me.TaskPane1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TaskPane1.Controls.Add(Me.TaskFrame1)
        Me.TaskPane1.CornerStyle = VbPowerPack.TaskFrameCornerStyle.Rounded
        Me.TaskPane1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TaskPane1.Location = New System.Drawing.Point(0, 26)
        Me.TaskPane1.Name = "TaskPane1"
        Me.TaskPane1.Size = New System.Drawing.Size(184, 326)
        Me.TaskPane1.TabIndex = 9
        '
        'TaskFrame1
        '
        Me.TaskFrame1.AllowDrop = True
        Me.TaskFrame1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TaskFrame1.CaptionBlend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.HorizontalCenter, System.Drawing.SystemColors.Window, System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.TaskFrame1.CaptionHighlightColor = System.Drawing.SystemColors.ActiveCaption
        Me.TaskFrame1.Controls.Add(Me.Label1)
        Me.TaskFrame1.Controls.Add(Me.CboCompte)
        Me.TaskFrame1.Controls.Add(Me.Label2)
        Me.TaskFrame1.Controls.Add(Me.DtpReleve)
        Me.TaskFrame1.Location = New System.Drawing.Point(12, 33)
        Me.TaskFrame1.Name = "TaskFrame1"
        Me.TaskFrame1.Size = New System.Drawing.Size(160, 200)
        Me.TaskFrame1.TabIndex = 1
        Me.TaskFrame1.Text = "Selection"
        '
        'FrmSolde
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(578, 352)
        Me.ControlBox = False
        Me.Controls.Add(Me.TaskPane1)
        Me.Controls.Add(Me.Lblsolde)
        Me.Controls.Add(Me.leftSandBarDock)
        Me.Controls.Add(Me.rightSandBarDock)
        Me.Controls.Add(Me.bottomSandBarDock)
        Me.Controls.Add(Me.topSandBarDock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmSolde"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mon Compte"
        Me.topSandBarDock.ResumeLayout(False)
        Me.TaskPane1.ResumeLayout(False)
        Me.TaskFrame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class

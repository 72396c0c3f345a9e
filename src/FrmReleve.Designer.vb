<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReleve
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso Not components Is Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents SandBarManager1 As TD.SandBar.SandBarManager

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    Friend WithEvents leftSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents rightSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents bottomSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents topSandBarDock As TD.SandBar.ToolBarContainer
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmReleve))
        Me.SandBarManager1 = New TD.SandBar.SandBarManager()
        Me.leftSandBarDock = New TD.SandBar.ToolBarContainer()
        Me.rightSandBarDock = New TD.SandBar.ToolBarContainer()
        Me.bottomSandBarDock = New TD.SandBar.ToolBarContainer()
        Me.topSandBarDock = New TD.SandBar.ToolBarContainer()
        Me.TlbReleve = New TD.SandBar.ToolBar()
        Me.ImgReleve = New System.Windows.Forms.ImageList(Me.components)
        Me.ButtonItem1 = New TD.SandBar.ButtonItem()
        Me.ButtonItem3 = New TD.SandBar.ButtonItem()
        Me.ButtonItem2 = New TD.SandBar.ButtonItem()
        Me.LstReleve = New System.Windows.Forms.ListView()
        Me.DtpDebRel = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DtpFinRel = New System.Windows.Forms.DateTimePicker()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CboCpteReleve = New System.Windows.Forms.ComboBox()
        Me.TaskPane1 = New VbPowerPack.TaskPane()
        Me.TaskFrame1 = New VbPowerPack.TaskFrame()
        Me.LblSoldeDeb = New System.Windows.Forms.Label()
        Me.LblSoldeFin = New System.Windows.Forms.Label()
        Me.topSandBarDock.SuspendLayout()
        Me.TaskPane1.SuspendLayout()
        Me.TaskFrame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SandBarManager1
        '
        Me.SandBarManager1.OwnerForm = Me
        '
        'leftSandBarDock
        '
        Me.leftSandBarDock.Dock = System.Windows.Forms.DockStyle.Left
        Me.leftSandBarDock.Guid = New System.Guid("77e5bee0-5563-4077-b1ee-a5323d030c19")
        Me.leftSandBarDock.Location = New System.Drawing.Point(0, 26)
        Me.leftSandBarDock.Manager = Me.SandBarManager1
        Me.leftSandBarDock.Name = "leftSandBarDock"
        Me.leftSandBarDock.Size = New System.Drawing.Size(0, 326)
        Me.leftSandBarDock.TabIndex = 0
        '
        'rightSandBarDock
        '
        Me.rightSandBarDock.Dock = System.Windows.Forms.DockStyle.Right
        Me.rightSandBarDock.Guid = New System.Guid("23c8a903-02c9-4915-9c1d-6ef1d1cb2e4a")
        Me.rightSandBarDock.Location = New System.Drawing.Point(578, 26)
        Me.rightSandBarDock.Manager = Me.SandBarManager1
        Me.rightSandBarDock.Name = "rightSandBarDock"
        Me.rightSandBarDock.Size = New System.Drawing.Size(0, 326)
        Me.rightSandBarDock.TabIndex = 1
        '
        'bottomSandBarDock
        '
        Me.bottomSandBarDock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bottomSandBarDock.Guid = New System.Guid("ac84e308-fef9-44e4-be2e-124996be9d5e")
        Me.bottomSandBarDock.Location = New System.Drawing.Point(0, 352)
        Me.bottomSandBarDock.Manager = Me.SandBarManager1
        Me.bottomSandBarDock.Name = "bottomSandBarDock"
        Me.bottomSandBarDock.Size = New System.Drawing.Size(578, 0)
        Me.bottomSandBarDock.TabIndex = 2
        '
        'topSandBarDock
        '
        Me.topSandBarDock.Controls.Add(Me.TlbReleve)
        Me.topSandBarDock.Dock = System.Windows.Forms.DockStyle.Top
        Me.topSandBarDock.Guid = New System.Guid("799d3ab8-f87a-4bcf-bb2d-c2d02e96bdde")
        Me.topSandBarDock.Location = New System.Drawing.Point(0, 0)
        Me.topSandBarDock.Manager = Me.SandBarManager1
        Me.topSandBarDock.Name = "topSandBarDock"
        Me.topSandBarDock.Size = New System.Drawing.Size(578, 26)
        Me.topSandBarDock.TabIndex = 3
        '
        'TlbReleve
        '
        Me.TlbReleve.AllowRightToLeft = True
        Me.TlbReleve.DockLine = 1
        Me.TlbReleve.Guid = New System.Guid("77c1a0b3-c6c3-4297-81a2-64801a1d9979")
        Me.TlbReleve.ImageList = Me.ImgReleve
        Me.TlbReleve.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.ButtonItem1, Me.ButtonItem3, Me.ButtonItem2})
        Me.TlbReleve.Location = New System.Drawing.Point(2, 0)
        Me.TlbReleve.Name = "TlbReleve"
        Me.TlbReleve.Renderer = New TD.SandBar.WhidbeyRenderer()
        Me.TlbReleve.Size = New System.Drawing.Size(576, 26)
        Me.TlbReleve.Stretch = True
        Me.TlbReleve.TabIndex = 1
        Me.TlbReleve.Text = ""
        '
        'ImgReleve
        '
        Me.ImgReleve.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImgReleve.ImageStream = CType(resources.GetObject("ImgReleve.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgReleve.TransparentColor = System.Drawing.Color.Transparent
        '
        'ButtonItem1
        '
        Me.ButtonItem1.ImageIndex = 0
        Me.ButtonItem1.ToolTipText = "Rechercher les elements"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.ImageIndex = 2
        Me.ButtonItem3.ToolTipText = "Archiver"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.ImageIndex = 1
        Me.ButtonItem2.ToolTipText = "Quitter"
        '
        'LstReleve
        '
        Me.LstReleve.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.LstReleve.CheckBoxes = True
        Me.LstReleve.Location = New System.Drawing.Point(160, 48)
        Me.LstReleve.Name = "LstReleve"
        Me.LstReleve.Size = New System.Drawing.Size(424, 288)
        Me.LstReleve.TabIndex = 4
        Me.LstReleve.View = System.Windows.Forms.View.Details
        '
        'DtpDebRel
        '
        Me.DtpDebRel.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DtpDebRel.Location = New System.Drawing.Point(24, 24)
        Me.DtpDebRel.Name = "DtpDebRel"
        Me.DtpDebRel.Size = New System.Drawing.Size(88, 20)
        Me.DtpDebRel.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Debut de relevé"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DtpFinRel
        '
        Me.DtpFinRel.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpFinRel.Location = New System.Drawing.Point(24, 80)
        Me.DtpFinRel.Name = "DtpFinRel"
        Me.DtpFinRel.Size = New System.Drawing.Size(88, 20)
        Me.DtpFinRel.TabIndex = 7
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(24, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 16)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Fin de relevé"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(16, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(104, 16)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Compte à visualiser"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CboCpteReleve
        '
        Me.CboCpteReleve.Location = New System.Drawing.Point(8, 144)
        Me.CboCpteReleve.Name = "CboCpteReleve"
        Me.CboCpteReleve.Size = New System.Drawing.Size(121, 21)
        Me.CboCpteReleve.TabIndex = 10
        '
        'TaskPane1
        '
        Me.TaskPane1.AutoScroll = True
        Me.TaskPane1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TaskPane1.Controls.Add(Me.TaskFrame1)
        Me.TaskPane1.CornerStyle = VbPowerPack.TaskFrameCornerStyle.Square
        Me.TaskPane1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TaskPane1.Location = New System.Drawing.Point(0, 26)
        Me.TaskPane1.Name = "TaskPane1"
        Me.TaskPane1.Size = New System.Drawing.Size(160, 326)
        Me.TaskPane1.TabIndex = 11
        '
        'TaskFrame1
        '
        Me.TaskFrame1.AllowDrop = True
        Me.TaskFrame1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TaskFrame1.CaptionBlend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Horizontal, System.Drawing.SystemColors.Window, System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.TaskFrame1.CaptionHighlightColor = System.Drawing.SystemColors.ActiveCaption
        Me.TaskFrame1.Controls.Add(Me.Label1)
        Me.TaskFrame1.Controls.Add(Me.DtpDebRel)
        Me.TaskFrame1.Controls.Add(Me.Label2)
        Me.TaskFrame1.Controls.Add(Me.DtpFinRel)
        Me.TaskFrame1.Controls.Add(Me.Label3)
        Me.TaskFrame1.Controls.Add(Me.CboCpteReleve)
        Me.TaskFrame1.Location = New System.Drawing.Point(12, 33)
        Me.TaskFrame1.Name = "TaskFrame1"
        Me.TaskFrame1.Size = New System.Drawing.Size(136, 200)
        Me.TaskFrame1.TabIndex = 1
        Me.TaskFrame1.Text = "Selection"
        '
        'LblSoldeDeb
        '
        Me.LblSoldeDeb.ForeColor = System.Drawing.Color.Red
        Me.LblSoldeDeb.Location = New System.Drawing.Point(168, 32)
        Me.LblSoldeDeb.Name = "LblSoldeDeb"
        Me.LblSoldeDeb.Size = New System.Drawing.Size(408, 16)
        Me.LblSoldeDeb.TabIndex = 12
        Me.LblSoldeDeb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblSoldeFin
        '
        Me.LblSoldeFin.ForeColor = System.Drawing.Color.Red
        Me.LblSoldeFin.Location = New System.Drawing.Point(168, 336)
        Me.LblSoldeFin.Name = "LblSoldeFin"
        Me.LblSoldeFin.Size = New System.Drawing.Size(408, 16)
        Me.LblSoldeFin.TabIndex = 13
        Me.LblSoldeFin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FrmReleve
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(578, 352)
        Me.ControlBox = False
        Me.Controls.Add(Me.LblSoldeDeb)
        Me.Controls.Add(Me.TaskPane1)
        Me.Controls.Add(Me.LstReleve)
        Me.Controls.Add(Me.leftSandBarDock)
        Me.Controls.Add(Me.rightSandBarDock)
        Me.Controls.Add(Me.bottomSandBarDock)
        Me.Controls.Add(Me.topSandBarDock)
        Me.Controls.Add(Me.LblSoldeFin)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmReleve"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mon Compte"
        Me.topSandBarDock.ResumeLayout(False)
        Me.TaskPane1.ResumeLayout(False)
        Me.TaskFrame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonItem1 As TD.SandBar.ButtonItem
    Friend WithEvents TlbReleve As TD.SandBar.ToolBar
    Friend WithEvents ImgReleve As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonItem2 As TD.SandBar.ButtonItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TaskPane1 As VbPowerPack.TaskPane
    Friend WithEvents ButtonItem3 As TD.SandBar.ButtonItem
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TaskFrame1 As VbPowerPack.TaskFrame
    Friend WithEvents CboCpteReleve As System.Windows.Forms.ComboBox
    Friend WithEvents LstReleve As System.Windows.Forms.ListView
    Friend WithEvents DtpDebRel As System.Windows.Forms.DateTimePicker
    Friend WithEvents DtpFinRel As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblSoldeDeb As System.Windows.Forms.Label
    Friend WithEvents LblSoldeFin As System.Windows.Forms.Label
End Class

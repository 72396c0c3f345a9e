<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOpe
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtTypeOpe As System.Windows.Forms.TextBox
    Friend WithEvents ImgOpe As System.Windows.Forms.ImageList
    Friend WithEvents SandBarManager1 As TD.SandBar.SandBarManager
    Friend WithEvents leftSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents rightSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents bottomSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents topSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents ButtonItem1 As TD.SandBar.ButtonItem
    Friend WithEvents ButtonItem2 As TD.SandBar.ButtonItem
    Friend WithEvents ButtonItem3 As TD.SandBar.ButtonItem
    Friend WithEvents ButtonItem4 As TD.SandBar.ButtonItem
    Friend WithEvents ButtonItem5 As TD.SandBar.ButtonItem
    Friend WithEvents ButtonItem6 As TD.SandBar.ButtonItem
    Friend WithEvents TlbOpe As TD.SandBar.ToolBar
    Friend WithEvents ShadowBlendPanel1 As VbPowerPack.ShadowBlendPanel

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmOpe))
        Me.TxtTypeOpe = New System.Windows.Forms.TextBox
        Me.ImgOpe = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.SandBarManager1 = New TD.SandBar.SandBarManager
        Me.leftSandBarDock = New TD.SandBar.ToolBarContainer
        Me.rightSandBarDock = New TD.SandBar.ToolBarContainer
        Me.bottomSandBarDock = New TD.SandBar.ToolBarContainer
        Me.topSandBarDock = New TD.SandBar.ToolBarContainer
        Me.TlbOpe = New TD.SandBar.ToolBar
        Me.ButtonItem1 = New TD.SandBar.ButtonItem
        Me.ButtonItem2 = New TD.SandBar.ButtonItem
        Me.ButtonItem3 = New TD.SandBar.ButtonItem
        Me.ButtonItem4 = New TD.SandBar.ButtonItem
        Me.ButtonItem5 = New TD.SandBar.ButtonItem
        Me.ButtonItem6 = New TD.SandBar.ButtonItem
        Me.ShadowBlendPanel1 = New VbPowerPack.ShadowBlendPanel
        Me.topSandBarDock.SuspendLayout()
        Me.ShadowBlendPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TxtTypeOpe
        '
        Me.TxtTypeOpe.Location = New System.Drawing.Point(168, 120)
        Me.TxtTypeOpe.Name = "TxtTypeOpe"
        Me.TxtTypeOpe.Size = New System.Drawing.Size(260, 20)
        Me.TxtTypeOpe.TabIndex = 7
        Me.TxtTypeOpe.Text = ""
        '
        'ImgOpe
        '
        Me.ImgOpe.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImgOpe.ImageStream = CType(resources.GetObject("ImgOpe.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgOpe.TransparentColor = System.Drawing.Color.Transparent
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(248, 96)
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Type opération"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SandBarManager1
        '
        Me.SandBarManager1.OwnerForm = Me
        '
        'leftSandBarDock
        '
        Me.leftSandBarDock.Dock = System.Windows.Forms.DockStyle.Left
        Me.leftSandBarDock.Guid = New System.Guid("ba7b595e-55d4-4716-a08b-df51f1a7204b")
        Me.leftSandBarDock.Location = New System.Drawing.Point(0, 26)
        Me.leftSandBarDock.Manager = Me.SandBarManager1
        Me.leftSandBarDock.Name = "leftSandBarDock"
        Me.leftSandBarDock.Size = New System.Drawing.Size(0, 326)
        Me.leftSandBarDock.TabIndex = 8
        '
        'rightSandBarDock
        '
        Me.rightSandBarDock.Dock = System.Windows.Forms.DockStyle.Right
        Me.rightSandBarDock.Guid = New System.Guid("31d29144-8b75-4892-92f1-c40190ec3074")
        Me.rightSandBarDock.Location = New System.Drawing.Point(578, 26)
        Me.rightSandBarDock.Manager = Me.SandBarManager1
        Me.rightSandBarDock.Name = "rightSandBarDock"
        Me.rightSandBarDock.Size = New System.Drawing.Size(0, 326)
        Me.rightSandBarDock.TabIndex = 9
        '
        'bottomSandBarDock
        '
        Me.bottomSandBarDock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bottomSandBarDock.Guid = New System.Guid("234de52f-96c7-4f07-8272-2b7fa39fbbf2")
        Me.bottomSandBarDock.Location = New System.Drawing.Point(0, 352)
        Me.bottomSandBarDock.Manager = Me.SandBarManager1
        Me.bottomSandBarDock.Name = "bottomSandBarDock"
        Me.bottomSandBarDock.Size = New System.Drawing.Size(578, 0)
        Me.bottomSandBarDock.TabIndex = 10
        '
        'topSandBarDock
        '
        Me.topSandBarDock.Controls.Add(Me.TlbOpe)
        Me.topSandBarDock.Dock = System.Windows.Forms.DockStyle.Top
        Me.topSandBarDock.Guid = New System.Guid("8986515c-a12a-41fe-b1a9-90ab3ef34ff5")
        Me.topSandBarDock.Location = New System.Drawing.Point(0, 0)
        Me.topSandBarDock.Manager = Me.SandBarManager1
        Me.topSandBarDock.Name = "topSandBarDock"
        Me.topSandBarDock.Size = New System.Drawing.Size(578, 26)
        Me.topSandBarDock.TabIndex = 11
        '
        'TlbOpe
        '
        Me.TlbOpe.DockLine = 1
        Me.TlbOpe.Guid = New System.Guid("5c13bfaa-807f-4e3f-a7f2-8fd94dbdc839")
        Me.TlbOpe.ImageList = Me.ImgOpe
        Me.TlbOpe.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.ButtonItem1, Me.ButtonItem2, Me.ButtonItem3, Me.ButtonItem4, Me.ButtonItem5, Me.ButtonItem6})
        Me.TlbOpe.Location = New System.Drawing.Point(2, 0)
        Me.TlbOpe.Name = "TlbOpe"
        Me.TlbOpe.Size = New System.Drawing.Size(576, 26)
        Me.TlbOpe.Stretch = True
        Me.TlbOpe.TabIndex = 1
        Me.TlbOpe.Text = "ToolBar1"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.ImageIndex = 0
        Me.ButtonItem1.ToolTipText = "Nouveau"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.ImageIndex = 1
        Me.ButtonItem2.ToolTipText = "Precedent"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.ImageIndex = 2
        Me.ButtonItem3.ToolTipText = "Suivant"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.ImageIndex = 3
        Me.ButtonItem4.ToolTipText = "Supprimer"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.ImageIndex = 4
        Me.ButtonItem5.ToolTipText = "Sauver"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.ImageIndex = 5
        Me.ButtonItem6.ToolTipText = "Quitter"
        '
        'ShadowBlendPanel1
        '
        Me.ShadowBlendPanel1.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.BackwardDiagonal, System.Drawing.SystemColors.InactiveCaption, System.Drawing.SystemColors.Window)
        Me.ShadowBlendPanel1.Controls.Add(Me.Label1)
        Me.ShadowBlendPanel1.Controls.Add(Me.TxtTypeOpe)
        Me.ShadowBlendPanel1.Location = New System.Drawing.Point(0, 24)
        Me.ShadowBlendPanel1.Name = "ShadowBlendPanel1"
        Me.ShadowBlendPanel1.Size = New System.Drawing.Size(600, 328)
        Me.ShadowBlendPanel1.TabIndex = 12
        '
        'FrmOpe
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(578, 352)
        Me.ControlBox = False
        Me.Controls.Add(Me.ShadowBlendPanel1)
        Me.Controls.Add(Me.leftSandBarDock)
        Me.Controls.Add(Me.rightSandBarDock)
        Me.Controls.Add(Me.bottomSandBarDock)
        Me.Controls.Add(Me.topSandBarDock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmOpe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mon Compte"
        Me.topSandBarDock.ResumeLayout(False)
        Me.ShadowBlendPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

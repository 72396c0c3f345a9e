<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCompte
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ImgCompte As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtNumCpte As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtIntCpte As System.Windows.Forms.TextBox
    Friend WithEvents SandBarManager1 As TD.SandBar.SandBarManager
    Friend WithEvents leftSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents rightSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents bottomSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents TlbCompte As TD.SandBar.ToolBar
    Friend WithEvents ToolBarButton1 As TD.SandBar.ButtonItem
    Friend WithEvents ToolBarButton2 As TD.SandBar.ButtonItem
    Friend WithEvents ToolBarButton3 As TD.SandBar.ButtonItem
    Friend WithEvents ToolBarButton4 As TD.SandBar.ButtonItem
    Friend WithEvents ToolBarButton5 As TD.SandBar.ButtonItem
    Friend WithEvents ToolBarButton6 As TD.SandBar.ButtonItem
    Friend WithEvents topSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents ShadowBlendPanel1 As VbPowerPack.ShadowBlendPanel

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmCompte))
        Me.ImgCompte = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtNumCpte = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TxtIntCpte = New System.Windows.Forms.TextBox
        Me.SandBarManager1 = New TD.SandBar.SandBarManager
        Me.bottomSandBarDock = New TD.SandBar.ToolBarContainer
        Me.leftSandBarDock = New TD.SandBar.ToolBarContainer
        Me.rightSandBarDock = New TD.SandBar.ToolBarContainer
        Me.TlbCompte = New TD.SandBar.ToolBar
        Me.ToolBarButton1 = New TD.SandBar.ButtonItem
        Me.ToolBarButton2 = New TD.SandBar.ButtonItem
        Me.ToolBarButton3 = New TD.SandBar.ButtonItem
        Me.ToolBarButton4 = New TD.SandBar.ButtonItem
        Me.ToolBarButton5 = New TD.SandBar.ButtonItem
        Me.ToolBarButton6 = New TD.SandBar.ButtonItem
        Me.topSandBarDock = New TD.SandBar.ToolBarContainer
        Me.ShadowBlendPanel1 = New VbPowerPack.ShadowBlendPanel
        Me.topSandBarDock.SuspendLayout()
        Me.ShadowBlendPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImgCompte
        '
        Me.ImgCompte.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImgCompte.ImageStream = CType(resources.GetObject("ImgCompte.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgCompte.TransparentColor = System.Drawing.Color.Transparent
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(203, 64)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Numero de compte"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TxtNumCpte
        '
        Me.TxtNumCpte.Location = New System.Drawing.Point(199, 80)
        Me.TxtNumCpte.Name = "TxtNumCpte"
        Me.TxtNumCpte.Size = New System.Drawing.Size(184, 20)
        Me.TxtNumCpte.TabIndex = 2
        Me.TxtNumCpte.Text = ""
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(241, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Intitulé du compte"
        '
        'TxtIntCpte
        '
        Me.TxtIntCpte.Location = New System.Drawing.Point(175, 152)
        Me.TxtIntCpte.Name = "TxtIntCpte"
        Me.TxtIntCpte.Size = New System.Drawing.Size(232, 20)
        Me.TxtIntCpte.TabIndex = 4
        Me.TxtIntCpte.Text = ""
        '
        'SandBarManager1
        '
        Me.SandBarManager1.OwnerForm = Me
        '
        'bottomSandBarDock
        '
        Me.bottomSandBarDock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bottomSandBarDock.Guid = New System.Guid("84533530-b863-44bf-afa7-7ecea4635776")
        Me.bottomSandBarDock.Location = New System.Drawing.Point(0, 352)
        Me.bottomSandBarDock.Manager = Me.SandBarManager1
        Me.bottomSandBarDock.Name = "bottomSandBarDock"
        Me.bottomSandBarDock.Size = New System.Drawing.Size(578, 0)
        Me.bottomSandBarDock.TabIndex = 7
        '
        'leftSandBarDock
        '
        Me.leftSandBarDock.Dock = System.Windows.Forms.DockStyle.Left
        Me.leftSandBarDock.Guid = New System.Guid("3fe66081-2cfc-4cfb-88b7-7f7f9a538d7f")
        Me.leftSandBarDock.Location = New System.Drawing.Point(0, 26)
        Me.leftSandBarDock.Manager = Me.SandBarManager1
        Me.leftSandBarDock.Name = "leftSandBarDock"
        Me.leftSandBarDock.Size = New System.Drawing.Size(0, 326)
        Me.leftSandBarDock.TabIndex = 5
        '
        'rightSandBarDock
        '
        Me.rightSandBarDock.Dock = System.Windows.Forms.DockStyle.Right
        Me.rightSandBarDock.Guid = New System.Guid("fdf47668-1477-453d-a863-8d423869f735")
        Me.rightSandBarDock.Location = New System.Drawing.Point(578, 26)
        Me.rightSandBarDock.Manager = Me.SandBarManager1
        Me.rightSandBarDock.Name = "rightSandBarDock"
        Me.rightSandBarDock.Size = New System.Drawing.Size(0, 326)
        Me.rightSandBarDock.TabIndex = 6
        '
        'TlbCompte
        '
        Me.TlbCompte.DockLine = 1
        Me.TlbCompte.DrawActionsButton = False
        Me.TlbCompte.Guid = New System.Guid("be443233-2be1-46e9-a8d7-3da6c262220c")
        Me.TlbCompte.ImageList = Me.ImgCompte
        Me.TlbCompte.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.ToolBarButton1, Me.ToolBarButton2, Me.ToolBarButton3, Me.ToolBarButton4, Me.ToolBarButton5, Me.ToolBarButton6})
        Me.TlbCompte.Location = New System.Drawing.Point(2, 0)
        Me.TlbCompte.Name = "TlbCompte"
        Me.TlbCompte.Size = New System.Drawing.Size(576, 26)
        Me.TlbCompte.Stretch = True
        Me.TlbCompte.TabIndex = 1
        Me.TlbCompte.TextAlign = TD.SandBar.ToolBarTextAlign.Right
        '
        'ToolBarButton1
        '
        Me.ToolBarButton1.ImageIndex = 0
        Me.ToolBarButton1.ToolTipText = "Créer un nouveau compte"
        '
        'ToolBarButton2
        '
        Me.ToolBarButton2.BeginGroup = True
        Me.ToolBarButton2.ImageIndex = 1
        Me.ToolBarButton2.ToolTipText = "Compte precedent"
        '
        'ToolBarButton3
        '
        Me.ToolBarButton3.ImageIndex = 2
        Me.ToolBarButton3.ToolTipText = "Compte suivant"
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.BeginGroup = True
        Me.ToolBarButton4.ImageIndex = 3
        Me.ToolBarButton4.ToolTipText = "Supprimer un compte"
        '
        'ToolBarButton5
        '
        Me.ToolBarButton5.ImageIndex = 4
        Me.ToolBarButton5.ToolTipText = "Sauver les modifications"
        '
        'ToolBarButton6
        '
        Me.ToolBarButton6.BeginGroup = True
        Me.ToolBarButton6.ImageIndex = 5
        Me.ToolBarButton6.ToolTipText = "Quitter"
        '
        'topSandBarDock
        '
        Me.topSandBarDock.Controls.Add(Me.TlbCompte)
        Me.topSandBarDock.Dock = System.Windows.Forms.DockStyle.Top
        Me.topSandBarDock.Guid = New System.Guid("e7341096-dd5e-42b0-8173-7db4bceddf05")
        Me.topSandBarDock.Location = New System.Drawing.Point(0, 0)
        Me.topSandBarDock.Manager = Me.SandBarManager1
        Me.topSandBarDock.Name = "topSandBarDock"
        Me.topSandBarDock.Size = New System.Drawing.Size(578, 26)
        Me.topSandBarDock.TabIndex = 8
        '
        'ShadowBlendPanel1
        '
        Me.ShadowBlendPanel1.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Horizontal, System.Drawing.SystemColors.InactiveCaption, System.Drawing.SystemColors.Window)
        Me.ShadowBlendPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ShadowBlendPanel1.Controls.Add(Me.Label1)
        Me.ShadowBlendPanel1.Controls.Add(Me.TxtNumCpte)
        Me.ShadowBlendPanel1.Controls.Add(Me.Label2)
        Me.ShadowBlendPanel1.Controls.Add(Me.TxtIntCpte)
        Me.ShadowBlendPanel1.Location = New System.Drawing.Point(0, 24)
        Me.ShadowBlendPanel1.Name = "ShadowBlendPanel1"
        Me.ShadowBlendPanel1.Size = New System.Drawing.Size(584, 328)
        Me.ShadowBlendPanel1.TabIndex = 9
        '
        'FrmCompte
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(578, 352)
        Me.ControlBox = False
        Me.Controls.Add(Me.ShadowBlendPanel1)
        Me.Controls.Add(Me.leftSandBarDock)
        Me.Controls.Add(Me.rightSandBarDock)
        Me.Controls.Add(Me.bottomSandBarDock)
        Me.Controls.Add(Me.topSandBarDock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.SizableToolWindow
        Me.Name = "FrmCompte"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mon Compte"
        Me.topSandBarDock.ResumeLayout(False)
        Me.ShadowBlendPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

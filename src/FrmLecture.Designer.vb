<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLecture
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

    Friend WithEvents SandBarManager1 As TD.SandBar.SandBarManager
    Friend WithEvents leftSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents rightSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents bottomSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents topSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents TlbLecture As TD.SandBar.ToolBar
    Friend WithEvents ImgLecture As System.Windows.Forms.ImageList
    Friend WithEvents ButtonItem1 As TD.SandBar.ButtonItem
    Friend WithEvents ButtonItem2 As TD.SandBar.ButtonItem
    Friend WithEvents ButtonItem3 As TD.SandBar.ButtonItem
    Friend WithEvents ButtonItem4 As TD.SandBar.ButtonItem
    Friend WithEvents ButtonItem5 As TD.SandBar.ButtonItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CboCompte As System.Windows.Forms.ComboBox
    Friend WithEvents RdbDebit As System.Windows.Forms.RadioButton
    Friend WithEvents RdbCredit As System.Windows.Forms.RadioButton
    Friend WithEvents TxtOpe As System.Windows.Forms.TextBox
    Friend WithEvents DtpOpe As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtMontant As System.Windows.Forms.TextBox
    Friend WithEvents CboReglement As System.Windows.Forms.ComboBox
    Friend WithEvents TaskPane1 As VbPowerPack.TaskPane
    Friend WithEvents TaskFrame1 As VbPowerPack.TaskFrame
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CboModeCpte As System.Windows.Forms.ComboBox
    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FrmLecture))
        Me.SandBarManager1 = New TD.SandBar.SandBarManager
        Me.leftSandBarDock = New TD.SandBar.ToolBarContainer
        Me.rightSandBarDock = New TD.SandBar.ToolBarContainer
        Me.bottomSandBarDock = New TD.SandBar.ToolBarContainer
        Me.topSandBarDock = New TD.SandBar.ToolBarContainer
        Me.TlbLecture = New TD.SandBar.ToolBar
        Me.ImgLecture = New System.Windows.Forms.ImageList(Me.components)
        Me.ButtonItem1 = New TD.SandBar.ButtonItem
        Me.ButtonItem2 = New TD.SandBar.ButtonItem
        Me.ButtonItem3 = New TD.SandBar.ButtonItem
        Me.ButtonItem4 = New TD.SandBar.ButtonItem
        Me.ButtonItem5 = New TD.SandBar.ButtonItem
        Me.CboCompte = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.RdbDebit = New System.Windows.Forms.RadioButton
        Me.RdbCredit = New System.Windows.Forms.RadioButton
        Me.TxtOpe = New System.Windows.Forms.TextBox
        Me.DtpOpe = New System.Windows.Forms.DateTimePicker
        Me.TxtMontant = New System.Windows.Forms.TextBox
        Me.CboReglement = New System.Windows.Forms.ComboBox
        Me.TaskPane1 = New VbPowerPack.TaskPane
        Me.TaskFrame1 = New VbPowerPack.TaskFrame
        Me.Label6 = New System.Windows.Forms.Label
        Me.CboModeCpte = New System.Windows.Forms.ComboBox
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
        Me.leftSandBarDock.Guid = New System.Guid("79e5479c-be4b-4c9e-9a93-5ffa0bd11a97")
        Me.leftSandBarDock.Location = New System.Drawing.Point(0, 26)
        Me.leftSandBarDock.Manager = Me.SandBarManager1
        Me.leftSandBarDock.Name = "leftSandBarDock"
        Me.leftSandBarDock.Size = New System.Drawing.Size(0, 326)
        Me.leftSandBarDock.TabIndex = 0
        '
        'rightSandBarDock
        '
        Me.rightSandBarDock.Dock = System.Windows.Forms.DockStyle.Right
        Me.rightSandBarDock.Guid = New System.Guid("7f9ff18c-b71c-4ba9-a8a3-8122cdd587a9")
        Me.rightSandBarDock.Location = New System.Drawing.Point(578, 26)
        Me.rightSandBarDock.Manager = Me.SandBarManager1
        Me.rightSandBarDock.Name = "rightSandBarDock"
        Me.rightSandBarDock.Size = New System.Drawing.Size(0, 326)
        Me.rightSandBarDock.TabIndex = 1
        '
        'bottomSandBarDock
        '
        Me.bottomSandBarDock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bottomSandBarDock.Guid = New System.Guid("0401190a-6e4f-490f-a2f7-f97a62f50a2e")
        Me.bottomSandBarDock.Location = New System.Drawing.Point(0, 352)
        Me.bottomSandBarDock.Manager = Me.SandBarManager1
        Me.bottomSandBarDock.Name = "bottomSandBarDock"
        Me.bottomSandBarDock.Size = New System.Drawing.Size(578, 0)
        Me.bottomSandBarDock.TabIndex = 2
        '
        'topSandBarDock
        '
        Me.topSandBarDock.Controls.Add(Me.TlbLecture)
        Me.topSandBarDock.Dock = System.Windows.Forms.DockStyle.Top
        Me.topSandBarDock.Guid = New System.Guid("4eb236e5-71bf-4fca-92dc-02ede4bd27d2")
        Me.topSandBarDock.Location = New System.Drawing.Point(0, 0)
        Me.topSandBarDock.Manager = Me.SandBarManager1
        Me.topSandBarDock.Name = "topSandBarDock"
        Me.topSandBarDock.Size = New System.Drawing.Size(578, 26)
        Me.topSandBarDock.TabIndex = 3
        '
        'TlbLecture
        '
        Me.TlbLecture.DockLine = 1
        Me.TlbLecture.Guid = New System.Guid("b52d798e-ca79-4d6d-a6a5-9556a6bac168")
        Me.TlbLecture.ImageList = Me.ImgLecture
        Me.TlbLecture.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.ButtonItem1, Me.ButtonItem2, Me.ButtonItem3, Me.ButtonItem4, Me.ButtonItem5})
        Me.TlbLecture.Location = New System.Drawing.Point(2, 0)
        Me.TlbLecture.Name = "TlbLecture"
        Me.TlbLecture.Size = New System.Drawing.Size(576, 26)
        Me.TlbLecture.Stretch = True
        Me.TlbLecture.TabIndex = 1
        Me.TlbLecture.Text = "ToolBar1"
        '
        'ImgLecture
        '
        Me.ImgLecture.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImgLecture.ImageStream = CType(resources.GetObject("ImgLecture.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgLecture.TransparentColor = System.Drawing.Color.Transparent
        '
        'ButtonItem1
        '
        Me.ButtonItem1.BeginGroup = True
        Me.ButtonItem1.ImageIndex = 0
        Me.ButtonItem1.ToolTipText = "Precedent"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.ImageIndex = 1
        Me.ButtonItem2.ToolTipText = "Suivant"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.BeginGroup = True
        Me.ButtonItem3.ImageIndex = 2
        Me.ButtonItem3.ToolTipText = "Supprimer"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.BeginGroup = True
        Me.ButtonItem4.ImageIndex = 3
        Me.ButtonItem4.ToolTipText = "Sauver"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.ImageIndex = 4
        Me.ButtonItem5.ToolTipText = "Quitter"
        '
        'CboCompte
        '
        Me.CboCompte.Location = New System.Drawing.Point(8, 32)
        Me.CboCompte.Name = "CboCompte"
        Me.CboCompte.Size = New System.Drawing.Size(136, 21)
        Me.CboCompte.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(120, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Selection du compte"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(208, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Operation"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(424, 232)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Date"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(208, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(100, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Montant"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(208, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Mode de reglement"
        '
        'RdbDebit
        '
        Me.RdbDebit.Location = New System.Drawing.Point(288, 304)
        Me.RdbDebit.Name = "RdbDebit"
        Me.RdbDebit.Size = New System.Drawing.Size(72, 24)
        Me.RdbDebit.TabIndex = 10
        Me.RdbDebit.Text = "Debit"
        '
        'RdbCredit
        '
        Me.RdbCredit.Location = New System.Drawing.Point(360, 304)
        Me.RdbCredit.Name = "RdbCredit"
        Me.RdbCredit.Size = New System.Drawing.Size(72, 24)
        Me.RdbCredit.TabIndex = 11
        Me.RdbCredit.Text = "Credit"
        '
        'TxtOpe
        '
        Me.TxtOpe.Location = New System.Drawing.Point(208, 120)
        Me.TxtOpe.Name = "TxtOpe"
        Me.TxtOpe.Size = New System.Drawing.Size(248, 20)
        Me.TxtOpe.TabIndex = 12
        Me.TxtOpe.Text = ""
        '
        'DtpOpe
        '
        Me.DtpOpe.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DtpOpe.Location = New System.Drawing.Point(424, 248)
        Me.DtpOpe.Name = "DtpOpe"
        Me.DtpOpe.Size = New System.Drawing.Size(104, 20)
        Me.DtpOpe.TabIndex = 13
        '
        'TxtMontant
        '
        Me.TxtMontant.Location = New System.Drawing.Point(208, 184)
        Me.TxtMontant.Name = "TxtMontant"
        Me.TxtMontant.Size = New System.Drawing.Size(144, 20)
        Me.TxtMontant.TabIndex = 14
        Me.TxtMontant.Text = ""
        '
        'CboReglement
        '
        Me.CboReglement.Location = New System.Drawing.Point(208, 248)
        Me.CboReglement.Name = "CboReglement"
        Me.CboReglement.Size = New System.Drawing.Size(176, 21)
        Me.CboReglement.TabIndex = 15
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
        Me.TaskPane1.Size = New System.Drawing.Size(176, 326)
        Me.TaskPane1.TabIndex = 16
        '
        'TaskFrame1
        '
        Me.TaskFrame1.AllowDrop = True
        Me.TaskFrame1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TaskFrame1.CaptionBlend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.Vertical, System.Drawing.SystemColors.Window, System.Drawing.Color.FromArgb(CType(CType(152, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(255, Byte), Integer)))
        Me.TaskFrame1.CaptionHighlightColor = System.Drawing.SystemColors.ActiveCaption
        Me.TaskFrame1.Controls.Add(Me.Label1)
        Me.TaskFrame1.Controls.Add(Me.CboCompte)
        Me.TaskFrame1.Location = New System.Drawing.Point(12, 33)
        Me.TaskFrame1.Name = "TaskFrame1"
        Me.TaskFrame1.Size = New System.Drawing.Size(152, 100)
        Me.TaskFrame1.TabIndex = 1
        Me.TaskFrame1.Text = "Selection"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(208, 48)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 16)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Compte"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CboModeCpte
        '
        Me.CboModeCpte.Location = New System.Drawing.Point(208, 64)
        Me.CboModeCpte.Name = "CboModeCpte"
        Me.CboModeCpte.Size = New System.Drawing.Size(136, 21)
        Me.CboModeCpte.TabIndex = 18
        '
        'FrmLecture
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(578, 352)
        Me.ControlBox = False
        Me.Controls.Add(Me.CboModeCpte)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TaskPane1)
        Me.Controls.Add(Me.CboReglement)
        Me.Controls.Add(Me.TxtMontant)
        Me.Controls.Add(Me.DtpOpe)
        Me.Controls.Add(Me.TxtOpe)
        Me.Controls.Add(Me.RdbCredit)
        Me.Controls.Add(Me.RdbDebit)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.leftSandBarDock)
        Me.Controls.Add(Me.rightSandBarDock)
        Me.Controls.Add(Me.bottomSandBarDock)
        Me.Controls.Add(Me.topSandBarDock)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "FrmLecture"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mon Compte"
        Me.topSandBarDock.ResumeLayout(False)
        Me.TaskPane1.ResumeLayout(False)
        Me.TaskFrame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

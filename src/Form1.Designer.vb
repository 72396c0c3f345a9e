Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CboCompte As System.Windows.Forms.ComboBox
    Friend WithEvents TxtNumCpte As System.Windows.Forms.TextBox
    Friend WithEvents TxtMtantOpe As System.Windows.Forms.TextBox
    Friend WithEvents CboMode As System.Windows.Forms.ComboBox
    Friend WithEvents DtpDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents TxtNomOpe As System.Windows.Forms.TextBox
    Friend WithEvents RdbDebit As System.Windows.Forms.RadioButton
    Friend WithEvents RdbCredit As System.Windows.Forms.RadioButton
    Friend WithEvents ImgAjouter As System.Windows.Forms.ImageList
    Friend WithEvents SandBarManager1 As TD.SandBar.SandBarManager
    Friend WithEvents leftSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents rightSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents bottomSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents topSandBarDock As TD.SandBar.ToolBarContainer
    Friend WithEvents TlbAjouter As TD.SandBar.ToolBar
    Friend WithEvents ToolBarButton4 As TD.SandBar.ButtonItem
    Friend WithEvents ToolBarButton7 As TD.SandBar.ButtonItem
    Friend WithEvents ToolBarButton11 As TD.SandBar.ButtonItem
    Friend WithEvents TaskPane1 As VbPowerPack.TaskPane
    Friend WithEvents TaskFrame1 As VbPowerPack.TaskFrame
    Friend WithEvents ChkRecu As System.Windows.Forms.CheckBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.CboCompte = New System.Windows.Forms.ComboBox
        Me.TxtNumCpte = New System.Windows.Forms.TextBox
        Me.TxtMtantOpe = New System.Windows.Forms.TextBox
        Me.CboMode = New System.Windows.Forms.ComboBox
        Me.DtpDate = New System.Windows.Forms.DateTimePicker
        Me.RdbDebit = New System.Windows.Forms.RadioButton
        Me.RdbCredit = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.TxtNomOpe = New System.Windows.Forms.TextBox
        Me.ImgAjouter = New System.Windows.Forms.ImageList(Me.components)
        Me.SandBarManager1 = New TD.SandBar.SandBarManager
        Me.bottomSandBarDock = New TD.SandBar.ToolBarContainer
        Me.leftSandBarDock = New TD.SandBar.ToolBarContainer
        Me.rightSandBarDock = New TD.SandBar.ToolBarContainer
        Me.topSandBarDock = New TD.SandBar.ToolBarContainer
        Me.TlbAjouter = New TD.SandBar.ToolBar
        Me.ToolBarButton4 = New TD.SandBar.ButtonItem
        Me.ToolBarButton7 = New TD.SandBar.ButtonItem
        Me.ToolBarButton11 = New TD.SandBar.ButtonItem
        Me.TaskPane1 = New VbPowerPack.TaskPane
        Me.TaskFrame1 = New VbPowerPack.TaskFrame
        Me.ChkRecu = New System.Windows.Forms.CheckBox
        Me.topSandBarDock.SuspendLayout()
        Me.TaskPane1.SuspendLayout()
        Me.TaskFrame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Intitulé du compte"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(184, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Numéro du compte"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(184, 208)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(120, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Montant de l'operation"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Location = New System.Drawing.Point(184, 136)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(200, 16)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Intitulé de l'operation"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Location = New System.Drawing.Point(416, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Date de l'operation"
        '
        'CboCompte
        '
        Me.CboCompte.Location = New System.Drawing.Point(8, 32)
        Me.CboCompte.Name = "CboCompte"
        Me.CboCompte.Size = New System.Drawing.Size(120, 21)
        Me.CboCompte.TabIndex = 1
        '
        'TxtNumCpte
        '
        Me.TxtNumCpte.Location = New System.Drawing.Point(184, 64)
        Me.TxtNumCpte.Name = "TxtNumCpte"
        Me.TxtNumCpte.Size = New System.Drawing.Size(96, 20)
        Me.TxtNumCpte.TabIndex = 6
        Me.TxtNumCpte.TabStop = False
        Me.TxtNumCpte.Text = ""
        '
        'TxtMtantOpe
        '
        Me.TxtMtantOpe.Location = New System.Drawing.Point(184, 224)
        Me.TxtMtantOpe.Name = "TxtMtantOpe"
        Me.TxtMtantOpe.Size = New System.Drawing.Size(104, 20)
        Me.TxtMtantOpe.TabIndex = 4
        Me.TxtMtantOpe.Text = ""
        '
        'CboMode
        '
        Me.CboMode.Location = New System.Drawing.Point(408, 224)
        Me.CboMode.Name = "CboMode"
        Me.CboMode.Size = New System.Drawing.Size(136, 21)
        Me.CboMode.TabIndex = 5
        '
        'DtpDate
        '
        Me.DtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DtpDate.Location = New System.Drawing.Point(416, 64)
        Me.DtpDate.Name = "DtpDate"
        Me.DtpDate.Size = New System.Drawing.Size(104, 20)
        Me.DtpDate.TabIndex = 3
        '
        'RdbDebit
        '
        Me.RdbDebit.BackColor = System.Drawing.Color.Transparent
        Me.RdbDebit.Checked = True
        Me.RdbDebit.Location = New System.Drawing.Point(424, 288)
        Me.RdbDebit.Name = "RdbDebit"
        Me.RdbDebit.Size = New System.Drawing.Size(56, 24)
        Me.RdbDebit.TabIndex = 10
        Me.RdbDebit.TabStop = True
        Me.RdbDebit.Text = "Debit"
        '
        'RdbCredit
        '
        Me.RdbCredit.BackColor = System.Drawing.Color.Transparent
        Me.RdbCredit.Location = New System.Drawing.Point(488, 288)
        Me.RdbCredit.Name = "RdbCredit"
        Me.RdbCredit.Size = New System.Drawing.Size(56, 24)
        Me.RdbCredit.TabIndex = 11
        Me.RdbCredit.Text = "Credit"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Location = New System.Drawing.Point(408, 208)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(112, 16)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Mode de reglement"
        '
        'TxtNomOpe
        '
        Me.TxtNomOpe.Location = New System.Drawing.Point(184, 152)
        Me.TxtNomOpe.Name = "TxtNomOpe"
        Me.TxtNomOpe.Size = New System.Drawing.Size(320, 20)
        Me.TxtNomOpe.TabIndex = 2
        Me.TxtNomOpe.Text = ""
        '
        'ImgAjouter
        '
        Me.ImgAjouter.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImgAjouter.ImageStream = CType(resources.GetObject("ImgAjouter.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImgAjouter.TransparentColor = System.Drawing.Color.Transparent
        '
        'SandBarManager1
        '
        Me.SandBarManager1.OwnerForm = Me
        '
        'bottomSandBarDock
        '
        Me.bottomSandBarDock.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.bottomSandBarDock.Guid = New System.Guid("e43779c2-827e-41b7-ae8e-442f2da01aff")
        Me.bottomSandBarDock.Location = New System.Drawing.Point(0, 352)
        Me.bottomSandBarDock.Manager = Me.SandBarManager1
        Me.bottomSandBarDock.Name = "bottomSandBarDock"
        Me.bottomSandBarDock.Size = New System.Drawing.Size(578, 0)
        Me.bottomSandBarDock.TabIndex = 20
        '
        'leftSandBarDock
        '
        Me.leftSandBarDock.Dock = System.Windows.Forms.DockStyle.Left
        Me.leftSandBarDock.Guid = New System.Guid("d06b393a-2b93-476d-be48-ab3ec4dffe89")
        Me.leftSandBarDock.Location = New System.Drawing.Point(0, 26)
        Me.leftSandBarDock.Manager = Me.SandBarManager1
        Me.leftSandBarDock.Name = "leftSandBarDock"
        Me.leftSandBarDock.Size = New System.Drawing.Size(0, 326)
        Me.leftSandBarDock.TabIndex = 18
        '
        'rightSandBarDock
        '
        Me.rightSandBarDock.Dock = System.Windows.Forms.DockStyle.Right
        Me.rightSandBarDock.Guid = New System.Guid("d5d26e4b-21ca-4c27-af20-af0cb2102a2a")
        Me.rightSandBarDock.Location = New System.Drawing.Point(578, 26)
        Me.rightSandBarDock.Manager = Me.SandBarManager1
        Me.rightSandBarDock.Name = "rightSandBarDock"
        Me.rightSandBarDock.Size = New System.Drawing.Size(0, 326)
        Me.rightSandBarDock.TabIndex = 19
        '
        'topSandBarDock
        '
        Me.topSandBarDock.Controls.Add(Me.TlbAjouter)
        Me.topSandBarDock.Dock = System.Windows.Forms.DockStyle.Top
        Me.topSandBarDock.Guid = New System.Guid("91fa3e11-9ec0-4fd5-b000-aedcca686d23")
        Me.topSandBarDock.Location = New System.Drawing.Point(0, 0)
        Me.topSandBarDock.Manager = Me.SandBarManager1
        Me.topSandBarDock.Name = "topSandBarDock"
        Me.topSandBarDock.Size = New System.Drawing.Size(578, 26)
        Me.topSandBarDock.TabIndex = 21
        '
        'TlbAjouter
        '
        Me.TlbAjouter.DockLine = 1
        Me.TlbAjouter.Guid = New System.Guid("6890dbc1-e9fc-44f5-b66d-d915c940b8e0")
        Me.TlbAjouter.ImageList = Me.ImgAjouter
        Me.TlbAjouter.Items.AddRange(New TD.SandBar.ToolbarItemBase() {Me.ToolBarButton4, Me.ToolBarButton7, Me.ToolBarButton11})
        Me.TlbAjouter.Location = New System.Drawing.Point(2, 0)
        Me.TlbAjouter.Name = "TlbAjouter"
        Me.TlbAjouter.Size = New System.Drawing.Size(576, 26)
        Me.TlbAjouter.Stretch = True
        Me.TlbAjouter.TabIndex = 1
        Me.TlbAjouter.TextAlign = TD.SandBar.ToolBarTextAlign.Right
        '
        'ToolBarButton4
        '
        Me.ToolBarButton4.BeginGroup = True
        Me.ToolBarButton4.ImageIndex = 2
        Me.ToolBarButton4.ToolTipText = "Effacer une operation"
        '
        'ToolBarButton7
        '
        Me.ToolBarButton7.BeginGroup = True
        Me.ToolBarButton7.ImageIndex = 5
        Me.ToolBarButton7.ToolTipText = "Sauver une operation"
        '
        'ToolBarButton11
        '
        Me.ToolBarButton11.BeginGroup = True
        Me.ToolBarButton11.ImageIndex = 7
        Me.ToolBarButton11.ToolTipText = "Quitter"
        '
        'TaskPane1
        '
        Me.TaskPane1.AutoScroll = True
        Me.TaskPane1.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.TaskPane1.Controls.Add(Me.TaskFrame1)
        Me.TaskPane1.CornerStyle = VbPowerPack.TaskFrameCornerStyle.Boxed
        Me.TaskPane1.Dock = System.Windows.Forms.DockStyle.Left
        Me.TaskPane1.Location = New System.Drawing.Point(0, 26)
        Me.TaskPane1.Name = "TaskPane1"
        Me.TaskPane1.Size = New System.Drawing.Size(160, 326)
        Me.TaskPane1.TabIndex = 23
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
        Me.TaskFrame1.Size = New System.Drawing.Size(136, 100)
        Me.TaskFrame1.TabIndex = 1
        Me.TaskFrame1.Text = "Selection"
        '
        'ChkRecu
        '
        Me.ChkRecu.Location = New System.Drawing.Point(184, 288)
        Me.ChkRecu.Name = "ChkRecu"
        Me.ChkRecu.Size = New System.Drawing.Size(128, 16)
        Me.ChkRecu.TabIndex = 24
        Me.ChkRecu.Text = "Recurant"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(578, 352)
        Me.ControlBox = False
        Me.Controls.Add(Me.ChkRecu)
        Me.Controls.Add(Me.TaskPane1)
        Me.Controls.Add(Me.leftSandBarDock)
        Me.Controls.Add(Me.rightSandBarDock)
        Me.Controls.Add(Me.bottomSandBarDock)
        Me.Controls.Add(Me.topSandBarDock)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtNumCpte)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtNomOpe)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.CboMode)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtMtantOpe)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DtpDate)
        Me.Controls.Add(Me.RdbDebit)
        Me.Controls.Add(Me.RdbCredit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mon Compte"
        Me.topSandBarDock.ResumeLayout(False)
        Me.TaskPane1.ResumeLayout(False)
        Me.TaskFrame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class

''' <summary>
''' Main menu form in which each image button hides the menu, calls DoEvents and then opens another
''' form modally. The quit button ends the application, and the help button opens a help file stored
''' next to the executable. None of these handlers shows the menu again after the dialog closes.
''' </summary>
Public Class FrmSommaire

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub ImgCmdReglement_Click() Handles ImgCmdReglement.Click

        Dim ObjTypeOpe As New FrmOpe

        Me.Hide()
        ' Pumping pending messages lets the hide be painted before ShowDialog blocks this handler.
        Application.DoEvents()

        ' ShowDialog returns only when the dialog closes, and the menu then stays hidden.
        ObjTypeOpe.ShowDialog()

    End Sub


    Private Sub ImgCmdCompte_Click() Handles ImgCmdCompte.Click

        Dim ObjDialog As New FrmCompte

        Me.Hide()
        Application.DoEvents()


        ObjDialog.ShowDialog()

    End Sub

    Private Sub ImgCmdEditOpe_Click() Handles ImgCmdEditOpe.Click

        Dim ObjDialog As New FrmLecture
        Me.Hide()

        ObjDialog.ShowDialog()

    End Sub

    Private Sub ImgCmdReleve_Click() Handles ImgCmdReleve.Click

        Dim ObjDialog As New FrmReleve

        Me.Hide()
        Application.DoEvents()
        ObjDialog.ShowDialog()

    End Sub

    Private Sub ImgCmdSolde_Click() Handles ImgCmdSolde.Click

        Dim ObjDialog As New FrmSolde

        Me.Hide()
        Application.DoEvents()
        ObjDialog.ShowDialog()

    End Sub

    Private Sub ImgCmdOpe_Click() Handles ImgCmdOpe.Click

        Dim ObjDialog As New Form1

        Me.Hide()
        Application.DoEvents()

        ObjDialog.ShowDialog()

    End Sub

    Private Sub ImgCmdQuitter_Click() Handles ImgCmdQuitter.Click

        ' Application.Exit closes every open form, including this hidden one.
        Application.Exit()

    End Sub


    Private Sub ImgCmdAide_Click() Handles ImgCmdAide.Click

        Dim Visionneuse As Object

        ' Process.Start can return Nothing when no new process is started, which is why the next
        ' line uses the null-conditional call.
        Visionneuse = System.Diagnostics.Process.Start(Application.StartupPath & "\Mon Compte.chm")
        ' Only the process object is released; the viewer stays open.
        Visionneuse?.Dispose()

    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click

        Dim ObjFrmTransfert As New FrmTransfert

        Me.Hide()
        Application.DoEvents()

        ObjFrmTransfert.ShowDialog()

    End Sub

    Private Sub TaskPane1_FrameCollapsed(ByVal sender As Object, ByVal e As VbPowerPack.TaskPaneEventArgs) Handles TaskPane1.FrameCollapsed

    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click

        Dim ObjFrmEnregistrement As New FrmEnregistrement

        Me.Hide()
        Application.DoEvents()
        ObjFrmEnregistrement.ShowDialog()


    End Sub
End Class

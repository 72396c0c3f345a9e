' Stand-in for the VbPowerPack control pack: the task pane, its frames and the blended panel.

Public Enum TaskFrameCornerStyle
    None
    Square
    Rounded
    Boxed
End Enum

Public Class TaskPaneEventArgs
    Inherits EventArgs
End Class

''' <summary>A panel of task frames; each frame's caption is drawn on the pane, just above it.</summary>
Public Class TaskPane
    Inherits Panel

    Private Const HauteurTitre As Integer = 25

    Public Event FrameCollapsed(ByVal sender As Object, ByVal e As TaskPaneEventArgs)

    Public Property CornerStyle As TaskFrameCornerStyle

    Public Sub New()
        DoubleBuffered = True
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        For Each Cadre As TaskFrame In Controls.OfType(Of TaskFrame)()
            Dim Titre As New Rectangle(Cadre.Left, Cadre.Top - HauteurTitre, Cadre.Width, HauteurTitre)
            If Cadre.CaptionBlend IsNot Nothing Then Cadre.CaptionBlend.Fill(e.Graphics, Titre)
            Using Gras As New Font(Font, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, " " & Cadre.Text, Gras, Titre, Cadre.CaptionHighlightColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left)
            End Using
        Next
    End Sub
End Class

''' <summary>A group of controls under a caption.</summary>
Public Class TaskFrame
    Inherits Panel

    Public Property CaptionBlend As BlendFill
    Public Property CaptionHighlightColor As Color = SystemColors.ActiveCaption
End Class

''' <summary>A panel painted with its blend.</summary>
Public Class ShadowBlendPanel
    Inherits Panel

    Public Property Blend As BlendFill

    Public Sub New()
        DoubleBuffered = True
        ResizeRedraw = True
    End Sub

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        If Blend Is Nothing Then
            MyBase.OnPaintBackground(e)
        Else
            Blend.Fill(e.Graphics, ClientRectangle)
        End If
    End Sub
End Class

' Stand-in for the VbPowerPack control pack: the gradient that its panels and captions paint.

Public Enum BlendStyle
    Horizontal
    Vertical
    BackwardDiagonal
    HorizontalCenter
    VerticalCenter
End Enum

Public Class BlendFill

    Private ReadOnly Style As BlendStyle
    Private ReadOnly StartColor, FinishColor As Color

    Public Sub New(ByVal Style As BlendStyle, ByVal StartColor As Color, ByVal FinishColor As Color)
        Me.Style = Style
        Me.StartColor = StartColor
        Me.FinishColor = FinishColor
    End Sub

    ''' <summary>Fills the rectangle with the gradient, from StartColor to FinishColor.</summary>
    Public Sub Fill(ByVal g As Graphics, ByVal Zone As Rectangle)
        If Zone.Width <= 0 OrElse Zone.Height <= 0 Then Return
        Dim Angle As Single
        Select Case Style
            Case BlendStyle.Vertical, BlendStyle.VerticalCenter
                Angle = 90
            Case BlendStyle.BackwardDiagonal
                Angle = 135
        End Select
        Using Pinceau As New LinearGradientBrush(Zone, StartColor, FinishColor, Angle)
            ' The centre styles run to FinishColor in the middle and back.
            If Style = BlendStyle.HorizontalCenter OrElse Style = BlendStyle.VerticalCenter Then Pinceau.SetBlendTriangularShape(0.5F)
            g.FillRectangle(Pinceau, Zone)
        End Using
    End Sub
End Class

' Stand-in for the VbPowerPack control pack: a button drawn as an image and its text.

Public Enum ImageButtonSizeMode
    AutoSize
    Zoom
End Enum

''' <summary>
''' A Button that shows NormalImage, or PressedImage while the mouse holds it down, with its Text
''' placed by TextAlign. As a Button it hands its DialogResult to its form.
''' </summary>
Public Class ImageButton
    Inherits Button

    Private _NormalImage, _PressedImage As Image
    Private _SizeMode As ImageButtonSizeMode
    Private Enfonce As Boolean

    ''' <summary>
    ''' Only stored in this stub: OnPaint never reads it and never draws a focus rectangle, whereas
    ''' the VbPowerPack ImageButton draws one when it is True.
    ''' </summary>
    Public Property ShowFocusRect As Boolean

    Public Property NormalImage As Image
        Get
            Return _NormalImage
        End Get
        Set(ByVal value As Image)
            _NormalImage = value
            Ajuster()
        End Set
    End Property

    Public Property PressedImage As Image
        Get
            Return _PressedImage
        End Get
        Set(ByVal value As Image)
            _PressedImage = value
            Invalidate()
        End Set
    End Property

    Public Property SizeMode As ImageButtonSizeMode
        Get
            Return _SizeMode
        End Get
        Set(ByVal value As ImageButtonSizeMode)
            _SizeMode = value
            Ajuster()
        End Set
    End Property

    Private ReadOnly Property TexteDessous As Boolean
        Get
            Return TextAlign = ContentAlignment.BottomLeft OrElse TextAlign = ContentAlignment.BottomCenter OrElse TextAlign = ContentAlignment.BottomRight
        End Get
    End Property

    ''' <summary>In AutoSize mode the button fits its image and its text.</summary>
    Private Sub Ajuster()
        If _SizeMode = ImageButtonSizeMode.AutoSize Then
            Dim Texte As Size = TextRenderer.MeasureText(Text, Font)
            Dim Img As Size = If(_NormalImage Is Nothing, Size.Empty, _NormalImage.Size)
            If TexteDessous Then
                Size = New Size(Math.Max(Img.Width, Texte.Width), Img.Height + Texte.Height)
            Else
                Size = New Size(Img.Width + Texte.Width, Math.Max(Img.Height, Texte.Height))
            End If
        End If
        Invalidate()
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
        MyBase.OnTextChanged(e)
        Ajuster()
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        Enfonce = True
        Invalidate()
        MyBase.OnMouseDown(e)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        Enfonce = False
        Invalidate()
        MyBase.OnMouseUp(e)
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim Img As Image = If(Enfonce AndAlso _PressedImage IsNot Nothing, _PressedImage, _NormalImage)
        Dim Texte As Size = TextRenderer.MeasureText(Text, Font)
        Dim ZoneImage, ZoneTexte As Rectangle
        If TexteDessous Then
            ZoneImage = New Rectangle(0, 0, Width, Height - Texte.Height)
            ZoneTexte = New Rectangle(0, ZoneImage.Bottom, Width, Texte.Height)
        Else
            Dim Largeur As Integer = If(Img Is Nothing, 0, If(_SizeMode = ImageButtonSizeMode.Zoom, Height, Img.Width))
            ZoneImage = New Rectangle(0, 0, Largeur, Height)
            ZoneTexte = New Rectangle(Largeur, 0, Width - Largeur, Height)
        End If
        If Img IsNot Nothing Then
            Dim Taille As Size = Img.Size
            If _SizeMode = ImageButtonSizeMode.Zoom Then
                Dim Echelle As Double = Math.Min(ZoneImage.Width / Img.Width, ZoneImage.Height / Img.Height)
                Taille = New Size(CInt(Img.Width * Echelle), CInt(Img.Height * Echelle))
            End If
            e.Graphics.DrawImage(Img, ZoneImage.Left + (ZoneImage.Width - Taille.Width) \ 2, ZoneImage.Top + (ZoneImage.Height - Taille.Height) \ 2, Taille.Width, Taille.Height)
        End If
        Dim Alignement As TextFormatFlags = TextFormatFlags.VerticalCenter Or TextFormatFlags.Left
        If TexteDessous Then Alignement = TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter
        TextRenderer.DrawText(e.Graphics, Text, Font, ZoneTexte, ForeColor, Alignement)
    End Sub
End Class

' Stand-in for the TD.SandBar toolbar library: only what the screens' designers set and their
' ButtonClick handlers read, carried by WinForms' own ToolStrip.

''' <summary>The component that ties the docks to their form.</summary>
Public Class SandBarManager
    Inherits System.ComponentModel.Component

    Public Property OwnerForm As Form
End Class

''' <summary>A dock along one side of the form that holds toolbars.</summary>
Public Class ToolBarContainer
    Inherits Panel

    Public Property Guid As Guid
    Public Property Manager As SandBarManager
End Class

Public Enum ToolBarTextAlign
    Right
End Enum

''' <summary>The look of a toolbar: WinForms' professional renderer.</summary>
Public Class WhidbeyRenderer
    Inherits ToolStripProfessionalRenderer
End Class

''' <summary>An entry of a toolbar.</summary>
Public MustInherit Class ToolbarItemBase
    Inherits ToolStripButton

    Private _BeginGroup As Boolean

    Protected Sub New()
        ' A button whose image is missing stays a blank, clickable square.
        AutoSize = False
        Size = New Drawing.Size(23, 22)
    End Sub

    ''' <summary>Puts a separator before this entry.</summary>
    Public Property BeginGroup As Boolean
        Get
            Return _BeginGroup
        End Get
        Set(ByVal value As Boolean)
            If value AndAlso Not _BeginGroup AndAlso Owner IsNot Nothing Then
                Owner.Items.Insert(Owner.Items.IndexOf(Me), New ToolStripSeparator)
            End If
            _BeginGroup = value
        End Set
    End Property

    ''' <summary>A click, by the mouse or PerformClick, raises its toolbar's ButtonClick.</summary>
    Protected Overrides Sub OnClick(ByVal e As EventArgs)
        MyBase.OnClick(e)
        If TypeOf Owner Is ToolBar Then DirectCast(Owner, ToolBar).OnButtonClick(Me)
    End Sub
End Class

Public Class ButtonItem
    Inherits ToolbarItemBase
End Class

Public Class ToolBarItemEventArgs
    Inherits EventArgs

    Public ReadOnly Property Item As ToolbarItemBase

    Public Sub New(ByVal Item As ToolbarItemBase)
        Me.Item = Item
    End Sub
End Class

''' <summary>A toolbar whose buttons raise ButtonClick with the clicked entry.</summary>
Public Class ToolBar
    Inherits ToolStrip

    Public Event ButtonClick(ByVal sender As Object, ByVal e As ToolBarItemEventArgs)

    Public Property DockLine As Integer
    Public Property Guid As Guid
    Public Property TextAlign As ToolBarTextAlign
    Public Property DrawActionsButton As Boolean
    Public Property AllowRightToLeft As Boolean

    Public Sub New()
        MyBase.New()
        GripStyle = ToolStripGripStyle.Hidden
    End Sub

    Friend Sub OnButtonClick(ByVal Item As ToolbarItemBase)
        RaiseEvent ButtonClick(Me, New ToolBarItemEventArgs(Item))
    End Sub
End Class

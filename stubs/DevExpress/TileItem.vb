' Stand-in for the vendor's tile items (DevExpress.XtraEditors), which no package registry here
' serves: only the members PRIRIDEX calls, written from its callers.

Public Class TileGroup
    Public ReadOnly Property Items As New List(Of TileItem)
    Public Property Name As String
    Public Property Text As String
End Class

Public Class TileItem
    Public ReadOnly Property AppearanceItem As New TileItemAppearances
    Public Property BackgroundImage As Image
    Public ReadOnly Property Elements As New List(Of TileItemElement)
    Public ReadOnly Property Frames As New List(Of TileItemFrame)
    Public Property FrameAnimationInterval As Integer
    Public Property Id As Integer
    Public Property IsLarge As Boolean
    Public Property Name As String

    ' Laid out and animated by the TileControl that shows the item.
    Friend Bounds As Rectangle
    Friend frameIndex As Integer
    Friend frameShown As Integer = Environment.TickCount

    Public Event ItemClick(ByVal sender As Object, ByVal e As TileItemEventArgs)

    ''' <summary>
    ''' The first element's text, the one the tile shows.
    ''' </summary>
    Public Property Text As String
        Get
            Return If(Elements.Count > 0, Elements(0).Text, "")
        End Get
        Set(ByVal value As String)
            If Elements.Count = 0 Then Elements.Add(New TileItemElement)
            Elements(0).Text = value
        End Set
    End Property

    Friend Sub OnItemClick()
        RaiseEvent ItemClick(Me, New TileItemEventArgs(Me))
    End Sub
End Class

Public Class TileItemElement
    Public Property Text As String
    Public Property Image As Image
    Public Property ImageAlignment As TileItemContentAlignment
    Public Property ImageScaleMode As TileItemImageScaleMode
    Public Property TextAlignment As TileItemContentAlignment
End Class

Public Class TileItemFrame
    Public Property BackgroundImage As Image
    Public ReadOnly Property Elements As New List(Of TileItemElement)
End Class

Public Class TileItemEventArgs
    Inherits EventArgs

    Public Sub New(ByVal item As TileItem)
        Me.Item = item
    End Sub

    Public ReadOnly Property Item As TileItem
End Class

Public Class TileItemAppearances
    Public ReadOnly Property Normal As New TileItemAppearance
    Public ReadOnly Property Hovered As New TileItemAppearance
    Public ReadOnly Property Selected As New TileItemAppearance
End Class

Public Class TileItemAppearance
    Public Property BackColor As Color
    Public Property BackColor2 As Color
    Public Property BorderColor As Color
    Public ReadOnly Property Options As New TileItemAppearanceOptions
End Class

Public Class TileItemAppearanceOptions
    Public Property UseBackColor As Boolean
    Public Property UseBorderColor As Boolean
End Class

' Default places content at the top left, or shows an image at its own size.
Public Enum TileItemContentAlignment
    [Default]
    BottomLeft
    BottomRight
    MiddleCenter
End Enum

Public Enum TileItemImageScaleMode
    [Default]
    Squeeze
End Enum

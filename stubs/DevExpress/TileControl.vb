' Stand-in for the vendor's tile control (DevExpress.XtraEditors.TileControl), which no package
' registry here serves: only the members PRIRIDEX calls, written from its callers.
Imports System.Drawing.Drawing2D
Imports System.Xml.Linq

Public Class TileControl
    Inherits Control

    ''' <summary>
    ''' Item size and the two indents are fixed here, where the DevExpress control makes them
    ''' settable properties.
    ''' </summary>
    Private Const ItemSize As Integer = 120
    Private Const Indent As Integer = 8
    Private Const GroupIndent As Integer = 56

    Private selectedItemValue As TileItem
    Private hoveredItem As TileItem
    Private WithEvents frameTimer As New Timer With {.Interval = 100, .Enabled = True}

    Public Event SelectedItemChanged(ByVal sender As Object, ByVal e As TileItemEventArgs)

    Public ReadOnly Property Groups As New List(Of TileGroup)
    Public Property AllowSelectedItem As Boolean
    Public Property MaxId As Integer

    Public Sub New()
        DoubleBuffered = True
    End Sub

    Public Property SelectedItem As TileItem
        Get
            Return selectedItemValue
        End Get
        Set(ByVal value As TileItem)
            If value Is selectedItemValue Then Return
            selectedItemValue = value
            Invalidate()
            RaiseEvent SelectedItemChanged(Me, New TileItemEventArgs(value))
        End Set
    End Property

    Private ReadOnly Property AllItems As IEnumerable(Of TileItem)
        Get
            Return Groups.SelectMany(Function(g) g.Items)
        End Get
    End Property

    ''' <summary>
    ''' Writes every group with its items in order.
    ''' </summary>
    Public Sub SaveLayoutToXml(ByVal path As String)
        Dim layout As New XElement("TileControl",
            Groups.Select(Function(g) New XElement("Group", New XAttribute("Name", g.Name),
                g.Items.Select(Function(i) New XElement("Item", New XAttribute("Name", i.Name),
                    New XAttribute("Id", i.Id), New XAttribute("IsLarge", i.IsLarge))))))
        layout.Save(path)
    End Sub

    ''' <summary>
    ''' Puts each item the file names at the head of its group, in the file's order and size.
    ''' An empty or malformed file throws before anything moves.
    ''' </summary>
    Public Sub RestoreLayoutFromXml(ByVal path As String)
        Dim layout As XElement = XDocument.Load(path).Root
        For Each groupXml In layout.Elements("Group")
            Dim group = Groups.FirstOrDefault(Function(g) g.Name = groupXml.Attribute("Name").Value)
            If group Is Nothing Then Continue For
            Dim placed As New List(Of TileItem)
            For Each itemXml In groupXml.Elements("Item")
                Dim item = AllItems.FirstOrDefault(Function(i) i.Name = itemXml.Attribute("Name").Value)
                If item Is Nothing Then Continue For
                Groups.ForEach(Sub(g) g.Items.Remove(item))
                item.IsLarge = CBool(itemXml.Attribute("IsLarge").Value)
                placed.Add(item)
            Next
            group.Items.InsertRange(0, placed)
        Next
        Invalidate()
    End Sub

    ''' <summary>
    ''' Groups run left to right from Padding. A group fills columns two small tiles wide from the
    ''' top down; a large tile takes a whole row.
    ''' </summary>
    Private Sub ArrangeItems()
        Dim x As Integer = Padding.Left
        Dim wide As Integer = 2 * ItemSize + Indent
        For Each group In Groups.Where(Function(g) g.Items.Count > 0)
            Dim y As Integer = Padding.Top
            Dim half As Boolean = False
            For Each item In group.Items
                If half AndAlso Not item.IsLarge Then
                    item.Bounds = New Rectangle(x + ItemSize + Indent, y, ItemSize, ItemSize)
                    half = False
                    y += ItemSize + Indent
                    Continue For
                End If
                If half Then y += ItemSize + Indent
                If y > Padding.Top AndAlso y + ItemSize > ClientSize.Height - Padding.Bottom Then
                    x += wide + Indent
                    y = Padding.Top
                End If
                item.Bounds = New Rectangle(x, y, If(item.IsLarge, wide, ItemSize), ItemSize)
                half = Not item.IsLarge
                If item.IsLarge Then y += ItemSize + Indent
            Next
            x += wide + GroupIndent
        Next
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        ArrangeItems()
        For Each group In Groups.Where(Function(g) g.Items.Count > 0)
            If Not String.IsNullOrEmpty(group.Text) Then
                TextRenderer.DrawText(e.Graphics, group.Text, Font, New Point(group.Items(0).Bounds.X, Padding.Top - Font.Height - Indent), ForeColor)
            End If
            For Each item In group.Items
                PaintItem(e.Graphics, item)
            Next
        Next
    End Sub

    Private Sub PaintItem(ByVal g As Graphics, ByVal item As TileItem)
        Dim look As TileItemAppearance = item.AppearanceItem.Normal
        If AllowSelectedItem AndAlso item Is selectedItemValue Then
            look = item.AppearanceItem.Selected
        ElseIf item Is hoveredItem Then
            look = item.AppearanceItem.Hovered
        End If
        Dim r As Rectangle = item.Bounds
        If look.Options.UseBackColor Then
            ' The gradient always runs at 90 degrees here, whereas DevExpress takes its direction
            ' from the appearance's gradient mode.
            Using brush As New LinearGradientBrush(r, look.BackColor, If(look.BackColor2.IsEmpty, look.BackColor, look.BackColor2), 90.0F)
                g.FillRectangle(brush, r)
            End Using
        Else
            ' An item without a back color of its own is filled steel blue here, whereas
            ' DevExpress takes the color from the current skin.
            g.FillRectangle(Brushes.SteelBlue, r)
        End If
        If look.Options.UseBorderColor Then
            Using pen As New Pen(look.BorderColor)
                g.DrawRectangle(pen, r.X, r.Y, r.Width - 1, r.Height - 1)
            End Using
        End If

        Dim background As Image = item.BackgroundImage
        Dim elements As List(Of TileItemElement) = item.Elements
        If item.Frames.Count > 0 Then
            Dim frame As TileItemFrame = item.Frames(item.frameIndex Mod item.Frames.Count)
            background = frame.BackgroundImage
            elements = frame.Elements
        End If
        If background IsNot Nothing Then g.DrawImage(background, r)
        For Each element In elements
            If element.Image IsNot Nothing Then
                Dim size As Size = element.Image.Size
                Dim scale As Double = Math.Min((r.Width - 2 * Indent) / size.Width, (r.Height - 2 * Indent) / size.Height)
                If element.ImageScaleMode = TileItemImageScaleMode.Squeeze AndAlso scale < 1 Then
                    size = New Size(CInt(size.Width * scale), CInt(size.Height * scale))
                End If
                g.DrawImage(element.Image, New Rectangle(Place(size, r, element.ImageAlignment), size))
            End If
            If Not String.IsNullOrEmpty(element.Text) Then
                Dim size As Size = TextRenderer.MeasureText(element.Text, Font)
                ' Text is always drawn white in the control's font here, whereas DevExpress uses
                ' the appearance's fore color and font.
                TextRenderer.DrawText(g, element.Text, Font, Place(size, r, element.TextAlignment), Color.White)
            End If
        Next
    End Sub

    Private Shared Function Place(ByVal size As Size, ByVal r As Rectangle, ByVal alignment As TileItemContentAlignment) As Point
        Select Case alignment
            Case TileItemContentAlignment.MiddleCenter
                Return New Point(r.X + (r.Width - size.Width) \ 2, r.Y + (r.Height - size.Height) \ 2)
            Case TileItemContentAlignment.BottomLeft
                Return New Point(r.X + Indent, r.Bottom - Indent - size.Height)
            Case TileItemContentAlignment.BottomRight
                Return New Point(r.Right - Indent - size.Width, r.Bottom - Indent - size.Height)
            Case Else
                Return New Point(r.X + Indent, r.Y + Indent)
        End Select
    End Function

    Private Function ItemAt(ByVal point As Point) As TileItem
        ArrangeItems()
        Return AllItems.FirstOrDefault(Function(i) i.Bounds.Contains(point))
    End Function

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        Dim item As TileItem = ItemAt(e.Location)
        If item IsNot hoveredItem Then
            hoveredItem = item
            Invalidate()
        End If
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        MyBase.OnMouseLeave(e)
        hoveredItem = Nothing
        Invalidate()
    End Sub

    ''' <summary>
    ''' A click on an item selects it first, where selection is allowed, then raises its ItemClick.
    ''' </summary>
    Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
        MyBase.OnMouseClick(e)
        Dim item As TileItem = ItemAt(e.Location)
        If item Is Nothing Then Return
        If AllowSelectedItem Then SelectedItem = item
        item.OnItemClick()
    End Sub

    Private Sub frameTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles frameTimer.Tick
        For Each item In AllItems.Where(Function(i) i.Frames.Count > 0 AndAlso i.FrameAnimationInterval > 0)
            If Environment.TickCount - item.frameShown >= item.FrameAnimationInterval Then
                item.frameIndex = (item.frameIndex + 1) Mod item.Frames.Count
                item.frameShown = Environment.TickCount
                Invalidate(item.Bounds)
            End If
        Next
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then frameTimer.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class

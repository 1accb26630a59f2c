' Stand-in for mirabyte.Mobile.TouchControls.TouchListBox, a third-party touch list control for
' Windows Mobile that can't be had here. Written from what the forms call: it draws its items as
' rows, a click selects a row, a drag or the mouse wheel scrolls. The icon and background-image
' properties have nothing to draw in these forms and are plain properties; LicenseKey is only kept,
' no key is checked.
Imports System.Drawing
Imports System.Windows.Forms

Namespace mirabyte.Mobile.TouchControls

    ''' <summary>
    ''' Draws a list of text rows that can be scrolled, with the view placed by a pixel offset that
    ''' ClampScroll keeps between 0 and the total height of the rows minus the client height.
    ''' OnPaint starts at the first row the offset reaches and stops at the first row below the
    ''' client area. It fills even and odd rows with the two background colours, and the selected
    ''' row with its own colour. A press records the pointer's Y and the offset, and a move beyond
    ''' MoveThreshold becomes a drag that sets the offset from those two values. A release that was
    ''' not a drag sets SelectedIndex, which scrolls the row into view; with ItemHeight 40, a
    ''' release at Y 50 with offset 30 picks row (50+30)\40 = 2. Each 120 units of wheel delta
    ''' scroll by one row.
    ''' </summary>
    Public Class TouchListBox
        Inherits Control

        Public Enum DrawModes
            Normal
            Text
        End Enum

        Public Class TouchListItem
            Public Property Text As String = ""
            Public Property SubText As String = ""
        End Class

        Private ReadOnly _items As New List(Of TouchListItem)()
        Private _selectedIndex As Integer = -1
        Private _itemHeight As Integer = 40
        Private _scrollOffset As Integer
        Private _mouseDownY As Integer
        Private _mouseDownOffset As Integer
        Private _pressed As Boolean
        Private _dragging As Boolean

        Public Sub New()
            DoubleBuffered = True
        End Sub

        Public ReadOnly Property Items As List(Of TouchListItem)
            Get
                Return _items
            End Get
        End Property

        ''' <summary>
        ''' -1 for none. Setting it repaints and scrolls the item into view.
        ''' </summary>
        Public Property SelectedIndex As Integer
            Get
                Return _selectedIndex
            End Get
            Set(value As Integer)
                _selectedIndex = value
                If value >= 0 Then
                    If value * _itemHeight < _scrollOffset Then _scrollOffset = value * _itemHeight
                    If (value + 1) * _itemHeight > _scrollOffset + ClientSize.Height Then _scrollOffset = (value + 1) * _itemHeight - ClientSize.Height
                    ClampScroll()
                End If
                Invalidate()
            End Set
        End Property

        Public Property ItemHeight As Integer
            Get
                Return _itemHeight
            End Get
            Set(value As Integer)
                _itemHeight = value
                Invalidate()
            End Set
        End Property

        Public Property DrawMode As DrawModes
        Public Property HorizontalAlignment As StringAlignment
        Public Property VerticalAlignment As StringAlignment
        Public Property ItemBackgroundColor As Color = Color.White
        Public Property ItemBackgroundColor2 As Color = Color.White
        Public Property ItemBackgroundColorSelected As Color = Color.Gray
        Public Property ItemBackgroundImage As Image
        Public Property ItemBackgroundImage2 As Image
        Public Property ItemBackgroundImageSelected As Image
        Public Property TextColor As Color = Color.Black
        Public Property TextColorSelected As Color = Color.White
        Public Property ShowSubText As Boolean
        Public Property SubTextFont As Font = Control.DefaultFont
        Public Property SubTextColor As Color = Color.Gray
        Public Property SubTextColorSelected As Color = Color.White
        Public Property SpaceLeft As Integer
        Public Property SpaceRight As Integer
        Public Property ShowIcons As Boolean
        Public Property ShowCategoryIcons As Boolean
        Public Property SpaceBetweenIconAndText As Integer
        Public Property SpaceBetweenCategoryIconAndText As Integer
        Public Property MoveThreshold As Integer = 15
        Public Property LicenseKey As String

        ''' <summary>
        ''' Moves the item at index one place up. An index with no item above it changes nothing.
        ''' </summary>
        Public Sub MoveItemUp(index As Integer)
            If index < 1 Or index >= _items.Count Then Exit Sub
            Dim item As TouchListItem = _items(index)
            _items.RemoveAt(index)
            _items.Insert(index - 1, item)
            Invalidate()
        End Sub

        Public Sub UpdateList()
            ClampScroll()
            Invalidate()
        End Sub

        Private Sub ClampScroll()
            Dim most As Integer = Math.Max(0, _items.Count * _itemHeight - ClientSize.Height)
            _scrollOffset = Math.Max(0, Math.Min(_scrollOffset, most))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(BackColor)
            For index As Integer = _scrollOffset \ _itemHeight To _items.Count - 1
                Dim row As New Rectangle(0, index * _itemHeight - _scrollOffset, ClientSize.Width, _itemHeight)
                If row.Top >= ClientSize.Height Then Exit For
                Dim selected As Boolean = index = _selectedIndex
                Dim back As Color = If(selected, ItemBackgroundColorSelected, If(index Mod 2 = 0, ItemBackgroundColor, ItemBackgroundColor2))
                Using brush As New SolidBrush(back)
                    e.Graphics.FillRectangle(brush, row)
                End Using
                Dim area As New Rectangle(row.Left + SpaceLeft, row.Top, row.Width - SpaceLeft - SpaceRight, row.Height)
                Dim item As TouchListItem = _items(index)
                Using format As New StringFormat() With {.Alignment = HorizontalAlignment, .LineAlignment = VerticalAlignment}
                    If ShowSubText AndAlso Not String.IsNullOrEmpty(item.SubText) Then
                        ' The text and the subtext under it are placed as one block.
                        Dim block As Integer = Font.Height + SubTextFont.Height
                        Dim top As Integer = area.Top
                        If VerticalAlignment = StringAlignment.Center Then top += (area.Height - block) \ 2
                        If VerticalAlignment = StringAlignment.Far Then top += area.Height - block
                        format.LineAlignment = StringAlignment.Near
                        Using brush As New SolidBrush(If(selected, TextColorSelected, TextColor))
                            e.Graphics.DrawString(item.Text, Font, brush, New Rectangle(area.Left, top, area.Width, Font.Height), format)
                        End Using
                        Using brush As New SolidBrush(If(selected, SubTextColorSelected, SubTextColor))
                            e.Graphics.DrawString(item.SubText, SubTextFont, brush, New Rectangle(area.Left, top + Font.Height, area.Width, SubTextFont.Height), format)
                        End Using
                    Else
                        Using brush As New SolidBrush(If(selected, TextColorSelected, TextColor))
                            e.Graphics.DrawString(item.Text, Font, brush, area, format)
                        End Using
                    End If
                End Using
            Next
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            Focus()
            _pressed = True
            _dragging = False
            _mouseDownY = e.Y
            _mouseDownOffset = _scrollOffset
        End Sub

        ''' <summary>
        ''' A move of more than MoveThreshold pixels with the button down scrolls the list.
        ''' </summary>
        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If Not _pressed Then Exit Sub
            If Math.Abs(e.Y - _mouseDownY) > MoveThreshold Then _dragging = True
            If _dragging Then
                _scrollOffset = _mouseDownOffset - (e.Y - _mouseDownY)
                ClampScroll()
                Invalidate()
            End If
        End Sub

        ''' <summary>
        ''' A release that was not a drag selects the item under the pointer.
        ''' </summary>
        Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If _pressed And Not _dragging Then
                Dim index As Integer = (e.Y + _scrollOffset) \ _itemHeight
                If e.Y >= 0 And index < _items.Count Then SelectedIndex = index
            End If
            _pressed = False
            _dragging = False
        End Sub

        Protected Overrides Sub OnMouseWheel(e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            _scrollOffset -= e.Delta \ 120 * _itemHeight
            ClampScroll()
            Invalidate()
        End Sub
    End Class

End Namespace

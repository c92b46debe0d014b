' Provides WinForms pieces for arranging a floor plan. TableLayout holds lists of TableControl and
' DraggableBox instances along with placement defaults. TablePanel is a colored, captioned
' control: a left-button drag moves it, a double-click edits its caption in place, and a confirmed
' middle-click raises QuickAction so the subscriber can decide what to remove. DraggableBox moves
' when its body is dragged, resizes from an 8-pixel corner handle, and removes itself from its
' parent on a confirmed middle-click. In both controls, mouse-down sets the drag state and
' mouse-up clears it, so moves and resizes apply only between those two events.
Namespace Singletons
Public NotInheritable Class TableLayout
    Public Property CustomTableName As String = ""
    Public Property Mesas As New List(Of TableControl)()
    Public Property Cuadros As New List(Of DraggableBox)()

    Private _baseValue As Integer = 20

    ''' <summary>
    ''' Pixel defaults for placement; nothing in this class reads or applies them.
    ''' </summary>
    Public Property StartX As Integer = 20
    Public Property StartY As Integer = 20
    Public Property Spacing As Integer = 20
    Public Property MesaSize As Size = New Size(100, 100)
    Public Property CuadroDefaultSize As Size = New Size(160, 25)

    Public Property CuadroStartX As Integer = 120
    Public Property CuadroStartY As Integer = 120
    Public Property CuadroSpacing As Integer = 20

End Class

Partial Public NotInheritable Class TablePanel
    Inherits Control

    Public Delegate Sub ClickHandler(sender As Object, e As EventArgs)

    ''' <summary>
    ''' With e left True, construction blocks on a modal color picker. Cancelling it gives
    ''' Gainsboro, the same color as passing False.
    ''' </summary>
    Public Sub New(Optional e As Boolean = True)
        Size = New Size(100, 100)
        AllowDrop = True
        ForeColor = Color.White
        If e Then
            Dim cd As New ColorDialog()
            If cd.ShowDialog() = DialogResult.OK Then
                Me.BackColor = cd.Color
            Else
                Me.BackColor = Color.Gainsboro
            End If
        Else
            Me.BackColor = Color.Gainsboro
        End If

        ' The inline caption editor copies this font, so the edited text matches the painted
        ' caption.
        Font = New Font("Segoe UI", 12)
    End Sub

    Public Event QuickAction As ClickHandler

    Private _draggingMesa As Boolean = False
    Private _dragStartPointMesa As Point

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)

        Dim g = e.Graphics
        Dim sf As New StringFormat() With {
        .Alignment = StringAlignment.Center,
        .LineAlignment = StringAlignment.Center
    }
        Using textBrush As New SolidBrush(ForeColor)
            ' The caption is drawn centered in the whole client area, so edits to Text only show
            ' after Invalidate.
            g.DrawString(Text, Font, textBrush, ClientRectangle, sf)
        End Using
        sf.Dispose()
    End Sub
    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        If e.Button = MouseButtons.Left Then
            ' Stores the grab point in the panel's own coordinates, so the panel keeps the same
            ' offset under the cursor while it moves.
            _dragStartPointMesa = e.Location
            _draggingMesa = True
        End If
    End Sub
    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)
        If _draggingMesa Then
            If e.Button = MouseButtons.Left Then
                ' MousePosition is in screen coordinates and is converted into the parent's client
                ' space, so the panel must have a parent. For example, a grab at (10,5) with the
                ' cursor at (200,100) in the parent places the panel at (190,95).
                Dim currentScreenPoint = Parent.PointToClient(MousePosition)
                Dim newLocation = New Point(
                currentScreenPoint.X - _dragStartPointMesa.X,
                currentScreenPoint.Y - _dragStartPointMesa.Y
                )
                Location = newLocation
            End If
        End If
    End Sub
    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        _draggingMesa = False
    End Sub
    Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
        MyBase.OnMouseClick(e)

        ' The panel never removes itself; on Yes it only signals QuickAction, and on No nothing
        ' happens.
        If e.Button = MouseButtons.Middle Then
            Dim result = MessageBox.Show("¿Deseas eliminar este tipo de despliegue?",
                                    "Confirmar eliminación",
                                    MessageBoxButtons.YesNo,
                                    MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                RaiseEvent QuickAction(Me, EventArgs.Empty)
            End If
        End If
    End Sub
    Protected Overrides Sub OnDoubleClick(e As EventArgs)
        MyBase.OnDoubleClick(e)

        ' Only one editor can exist at a time, so repeated double-clicks don't stack text boxes.
        If Not Me.Controls.OfType(Of TextBox)().Any() Then
            Dim txt As New TextBox() With {
            .Multiline = True,
            .Text = Me.Text,
            .Font = Me.Font,
            .ForeColor = Me.ForeColor,
            .BackColor = Color.White,
            .BorderStyle = BorderStyle.FixedSingle,
            .Location = New Point(3, 3),
            .Size = Me.ClientSize
        }

            ' LostFocus is the single path that commits and closes the editor; the key handler
            ' ends editing only by moving focus away.
            AddHandler txt.LostFocus, AddressOf TextBox_LostFocus
            AddHandler txt.KeyDown, AddressOf TextBox_KeyDown
            Me.Controls.Add(txt)
            txt.BringToFront()
            txt.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Leaving the editor keeps its text as the panel's caption and closes it.
    ''' </summary>
    Private Sub TextBox_LostFocus(sender As Object, e As EventArgs)
        Dim txt = CType(sender, TextBox)
        Me.Text = txt.Text
        Me.Controls.Remove(txt)
        txt.Dispose()
        Invalidate()
    End Sub

    ''' <summary>
    ''' Enter keeps the text (Shift+Enter starts a new line); Escape closes the editor without it.
    ''' </summary>
    Private Sub TextBox_KeyDown(sender As Object, e As KeyEventArgs)
        Dim txt = CType(sender, TextBox)
        If e.KeyCode = Keys.Escape Then
            ' Restoring the old caption before moving focus makes the LostFocus commit write back
            ' the unchanged text, which in effect cancels the edit.
            txt.Text = Me.Text
            Me.Focus()
        ElseIf e.KeyCode = Keys.Enter AndAlso Not e.Shift Then
            ' Suppressing the key press stops the multiline box from inserting a newline before
            ' focus leaves.
            e.SuppressKeyPress = True
            Me.Focus()
        End If
    End Sub
End Class

Public NotInheritable Class DraggableBox
    Inherits Control
    Private _draggingCuadroControl As Boolean = False
    Private _draggingCuadroControlLocation As Boolean = False
    Private _dragStartPointCuadroControl As Point
    Private _dragStartLocationCuadroControl As Point
    Private _initialSize As Size
    Private Shared _defaultFontSize As Integer
    Public Sub New()
        Size = New Size(160, 25)
        AllowDrop = False
    End Sub

    Protected Overrides Sub OnPaint(e As PaintEventArgs)
        MyBase.OnPaint(e)

        Dim g = e.Graphics

        Using backBrush As New SolidBrush(BackColor)
            g.FillRectangle(backBrush, ClientRectangle)
        End Using
        g.DrawRectangle(Pens.DarkGray, 0, 0, Width - 1, Height - 1)

        ' Draw resize handle
        Dim resizeHandle = New Rectangle(Width - 8, Height - 8, 8, 8)
        g.FillRectangle(Brushes.Black, resizeHandle)
        g.DrawRectangle(Pens.DarkGray, resizeHandle)
    End Sub

    Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        Dim handleRect As Rectangle
        If e.Button = MouseButtons.Left Then
            ' This must match the handle rectangle drawn in OnPaint; otherwise visible and
            ' clickable handles diverge.
            handleRect = New Rectangle(Width - 8, Height - 8, 8, 8)
            If handleRect.Contains(e.Location) Then
                _draggingCuadroControl = True
                _dragStartPointCuadroControl = e.Location
                _initialSize = Me.Size
            Else
                ' Any left press outside the handle starts a move instead of a resize.
                _draggingCuadroControlLocation = True
                _dragStartLocationCuadroControl = e.Location
            End If
        End If
    End Sub

    Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
        MyBase.OnMouseMove(e)

        If _draggingCuadroControl Then
            ' Uses local coordinates because resizing keeps the top-left fixed. For example,
            ' starting at 160x25 with a press at (155,20) and a move to (175,30) gives 180x35.
            Dim newWidth = _initialSize.Width + (e.X - _dragStartPointCuadroControl.X)
            Dim newHeight = _initialSize.Height + (e.Y - _dragStartPointCuadroControl.Y)
            ' Lower bounds keep the handle usable; a drag down to local (10,0) from the example
            ' above would give 15x15, which clamps to 25x15.
            If newWidth < 25 Then newWidth = 25
            ' Likewise, a height that would fall below 8 is raised to 8, the size of the handle
            ' itself.
            If newHeight < 8 Then newHeight = 8
            Me.Size = New Size(newWidth, newHeight)

            Me.Invalidate()
            ' Returning here means a resize never also shifts the location during the same move
            ' event.
            Return
        End If
        If _draggingCuadroControlLocation Then
            ' Same parent-relative calculation as TablePanel: the cursor point minus the grab
            ' offset, which requires a parent.
            Dim currentScreenPoint = Parent.PointToClient(MousePosition)
            Dim newLocation = New Point(
            currentScreenPoint.X - _dragStartLocationCuadroControl.X,
            currentScreenPoint.Y - _dragStartLocationCuadroControl.Y
            )
            Location = newLocation
        End If
    End Sub

    Protected Overrides Sub OnMouseUp(e As MouseEventArgs)
        MyBase.OnMouseUp(e)
        ' Clearing both flags ends either kind of drag, whichever one was active.
        _draggingCuadroControl = False
        _draggingCuadroControlLocation = False
    End Sub

    Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
        MyBase.OnMouseClick(e)

        If e.Button = MouseButtons.Middle Then
            Dim result = MessageBox.Show("¿Deseas eliminar este Item?",
                                "Confirmar eliminación",
                                MessageBoxButtons.YesNo,
                                MessageBoxIcon.Question)
            If result = DialogResult.Yes Then
                ' The box detaches itself directly from its parent; the confirmation guards
                ' against accidental middle-clicks.
                If Me.Parent IsNot Nothing Then
                    CType(Me.Parent, Control).Controls.Remove(Me)
                End If
            End If
        End If
    End Sub

End Class

End Namespace

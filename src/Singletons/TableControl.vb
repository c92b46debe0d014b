' A Windows Forms control that draws one table with its chairs and lets the user select it and
' drag it around its parent. When Kind is "TEMP-PICKING" (any case) it draws a rectangle with
' chairs spread over its four sides; otherwise it draws an ellipse with chairs on a surrounding
' circle. The fill color comes from Shape. Both branches stack Text, Shape and Label in the middle
' and can put Caption under the lowest chair. Each drawn property invalidates in its setter, so
' OnPaint redraws from the current fields. The mouse handlers share pStart and bStartMove to tell
' a drag from a small jitter.
Namespace Singletons
#Region "CONTROL MESA"
    Public NotInheritable Class TableControl

        Inherits Control

        ' Tamaño de cada silla y espesor de borde
        Private siz As New Size(16, 16)
        ''' <summary>
        ''' Inset of the drawn table from the top-left corner. Width and height shrink by three
        ''' times this value, so the default 100x80 control gives the rectangle (2, 2, 94, 74),
        ''' which leaves 4 pixels free on the right and bottom.
        ''' </summary>
        Private borderSize As Integer = 2
        ''' <summary>
        ''' Set once the left-button drag passes the 10-pixel threshold in OnMouseMove. It is
        ''' cleared on every mouse down and mouse up.
        ''' </summary>
        Private bStartMove As Boolean = False
        ''' <summary>
        ''' Cursor position at left-button press, in this control's own client coordinates. It is
        ''' kept as the grab offset for the whole drag.
        ''' </summary>
        Private pStart As Point
        Private bSelected As Boolean = False
        Private nCapacity As Integer = 5
        ''' <summary>
        ''' The default "MESA" matches none of the color cases, so a new control is filled white.
        ''' </summary>
        Private sShape As String = "MESA"
        Private sLabel As String = ""
        ''' <summary>
        ''' The default "0" is not "TEMP-PICKING", so a new control draws the round-table branch.
        ''' </summary>
        Private sKind As String = "0"
        Private sCaption As String = ""
        Private _IDDocumento As Integer

        Public Sub New()
            Me.TabIndex = 0
            Me.Size = New Size(100, 80)
            ' Double buffering avoids flicker from the frequent repaints while the control is
            ' dragged.
            Me.DoubleBuffered = True
        End Sub

        ''' <summary>
        ''' Only OnClick sets this to True inside the class. Clearing it to False is left to
        ''' callers, and the setter redraws so the yellow outline appears or disappears.
        ''' </summary>
        Public Property IsSelected() As Boolean
            Get
                Return bSelected
            End Get
            Set(ByVal Value As Boolean)
                bSelected = Value
                Me.Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Number of chairs drawn. In the rectangle branch, zero or a negative value draws no
        ''' chairs, because integer division and Mod leave every side at zero or below. In the
        ''' ellipse branch, zero makes the loop empty.
        ''' </summary>
        Public Property Capacity() As Integer
            Get
                Return nCapacity
            End Get
            Set(ByVal Value As Integer)
                nCapacity = Value
                Me.Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Chooses the fill color ("0" to "4", anything else white) and is also drawn as the middle
        ''' text line at twice the font size.
        ''' </summary>
        Public Property Shape() As String
            Get
                Return sShape
            End Get
            Set(ByVal Value As String)
                sShape = Value
                Me.Invalidate()
            End Set
        End Property

        Public Property Label() As String
            Get
                Return sLabel
            End Get
            Set(ByVal Value As String)
                sLabel = Value
                Me.Invalidate()
            End Set
        End Property

        Public Property Kind() As String
            Get
                Return sKind
            End Get
            Set(ByVal Value As String)
                sKind = Value
                Me.Invalidate()
            End Set
        End Property

        Public Property Caption() As String
            Get
                Return sCaption
            End Get
            Set(ByVal Value As String)
                sCaption = Value
                Me.Invalidate()
            End Set
        End Property

        ''' <summary>
        ''' Not drawn, so unlike the other setters this one does not invalidate.
        ''' </summary>
        Public Property IDDocumento As Integer
            Get
                Return _IDDocumento
            End Get
            Set(ByVal value As Integer)
                _IDDocumento = value
            End Set
        End Property

        ''' <summary>
        ''' Shadows the inherited Click. Handlers attached through a TableControl reference receive
        ''' this event, while handlers attached through a plain Control reference receive the base
        ''' one.
        ''' </summary>
        Public Shadows Event Click As ClickHandler

        Protected Overrides Sub OnClick(ByVal e As EventArgs)

            ' Raises the base Click first, then marks the control selected (which triggers a
            ' repaint), then raises the shadowing Click. Subscribers to either event are therefore
            ' notified, and the second group sees IsSelected already True.
            MyBase.OnClick(e)

            IsSelected = True

            ' Invocamos el evento.
            RaiseEvent Click(Me, e)

        End Sub

        ' Método OnPaint para dibujar el control.
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)

            Dim g As Graphics = e.Graphics
            ' Wipes the whole client area first, so chairs and the caption from an earlier
            ' position or capacity do not linger.
            g.Clear(Me.BackColor)

            Dim rect As Rectangle

            ' Obtenemos el color de fondo de la mesa
            Dim brush As Brush

            'SELECCIONA EL COLOR
            Select Case UCase(Shape)
                ' Compared against UCase(Shape). Digits are unaffected by upper-casing, so only
                ' the exact strings "0" to "4" pick a color. The brushes are shared system brushes
                ' and must not be disposed.
                Case "0".ToString
                    brush = Brushes.LightGreen
                Case "1".ToString
                    brush = Brushes.LightBlue
                Case "2".ToString
                    brush = Brushes.LightYellow
                Case "3".ToString
                    brush = Brushes.LightGray
                Case "4".ToString
                    brush = Brushes.LightPink
                Case Else
                    brush = Brushes.White
            End Select

            ' Kind is upper-cased first, so "temp-picking" also selects the rectangular layout.
            If UCase(Kind) = "TEMP-PICKING" Then
                rect = New Rectangle(borderSize, borderSize, Me.Width - 3 * borderSize, Me.Height - 3 * borderSize)
                g.FillRectangle(brush, rect)
                g.DrawRectangle(Pens.Black, rect)

                ' Repartimos las sillas entre los cuatro lados de la mesa
                Dim margenSuperior As Integer = 10
                ' Splits the chairs evenly, and the remainder is handed out one at a time in the
                ' order top, right, bottom, left. For example, Capacity 5 gives 1 per side plus 1
                ' extra at the top, which is 2, 1, 1, 1. Capacity 7 gives 2, 2, 2, 1.
                Dim nSillasPorLado As Integer = Me.Capacity \ 4
                Dim nSillasRestantes As Integer = Me.Capacity Mod 4

                Dim nSillasArriba As Integer = nSillasPorLado
                Dim nSillasDerecha As Integer = nSillasPorLado
                Dim nSillasAbajo As Integer = nSillasPorLado
                Dim nSillasIzquierda As Integer = nSillasPorLado

                If nSillasRestantes > 0 Then
                    nSillasArriba += 1
                    nSillasRestantes -= 1
                End If
                If nSillasRestantes > 0 Then
                    nSillasDerecha += 1
                    nSillasRestantes -= 1
                End If
                If nSillasRestantes > 0 Then
                    nSillasAbajo += 1
                    nSillasRestantes -= 1
                End If
                If nSillasRestantes > 0 Then
                    nSillasIzquierda += 1
                    nSillasRestantes -= 1
                End If

                ' Dibujamos las sillas de cada lado
                Dim rectSilla As Rectangle
                If nSillasArriba > 0 Then
                    ' Splits the side into n+1 equal gaps so chair centers sit evenly with a gap
                    ' at each end. For 2 chairs on width 94, the step is 31.33, the centers are at
                    ' x 33.33 and 64.67, and the lefts are 25 and 57 after subtracting half a
                    ' chair.
                    Dim nEspacio As Single = rect.Width / (nSillasArriba + 1)

                    For i As Integer = 1 To nSillasArriba
                        Dim nLeft As Integer = CInt(rect.X + i * nEspacio - siz.Width / 2)
                        ' Places the chair 10 pixels above the table plus its own height. With the
                        ' default rectangle this is 2 - 10 - 16 = -24.
                        Dim nTop As Integer = rect.Y - margenSuperior - siz.Height
                        rectSilla = New Rectangle(nLeft, nTop, siz.Width, siz.Height)
                        g.FillRectangle(Brushes.Transparent, rectSilla)
                        g.DrawRectangle(Pens.Black, rectSilla)
                    Next
                End If
                ' Lowest painted y used to position the caption. It starts at the bottom-chair
                ' row's lower edge (76 + 10 + 16 = 102 by default) even when the bottom side has
                ' no chairs.
                Dim nBordeInferior As Integer = rect.Bottom + margenSuperior + siz.Height
                If nSillasAbajo > 0 Then
                    Dim nEspacio As Single = rect.Width / (nSillasAbajo + 1)

                    For i As Integer = 1 To nSillasAbajo
                        Dim nLeft As Integer = CInt(rect.X + i * nEspacio - siz.Width / 2)
                        Dim nTop As Integer = rect.Bottom + margenSuperior
                        rectSilla = New Rectangle(nLeft, nTop, siz.Width, siz.Height)
                        g.FillRectangle(Brushes.Transparent, rectSilla)
                        g.DrawRectangle(Pens.Black, rectSilla)
                        Dim nFondo As Integer = nTop + siz.Height
                        ' Every bottom chair has the same nTop, so this only ever matches the
                        ' starting value, but it keeps the caption below the chairs if the row
                        ' layout changes.
                        If nFondo > nBordeInferior Then
                            nBordeInferior = nFondo
                        End If
                    Next
                End If
                If nSillasIzquierda > 0 Then
                    ' Same even spacing as the top and bottom rows, but along the height and
                    ' shifted by half a chair vertically.
                    Dim nEspacio As Single = rect.Height / (nSillasIzquierda + 1)

                    For i As Integer = 1 To nSillasIzquierda
                        Dim nTop As Integer = CInt(rect.Y + i * nEspacio - siz.Height / 2)
                        ' Left chairs sit 10 pixels left of the table, at 2 - 10 - 16 = -24 with
                        ' the default rectangle.
                        Dim nLeft As Integer = rect.X - margenSuperior - siz.Width
                        rectSilla = New Rectangle(nLeft, nTop, siz.Width, siz.Height)
                        g.FillRectangle(Brushes.Transparent, rectSilla)
                        g.DrawRectangle(Pens.Black, rectSilla)
                    Next
                End If
                If nSillasDerecha > 0 Then
                    Dim nEspacio As Single = rect.Height / (nSillasDerecha + 1)

                    For i As Integer = 1 To nSillasDerecha
                        Dim nTop As Integer = CInt(rect.Y + i * nEspacio - siz.Height / 2)
                        ' Right chairs start 10 pixels past the table's right edge, at 96 + 10 =
                        ' 106 with the default rectangle.
                        Dim nLeft As Integer = rect.Right + margenSuperior
                        rectSilla = New Rectangle(nLeft, nTop, siz.Width, siz.Height)
                        g.FillRectangle(Brushes.Transparent, rectSilla)
                        g.DrawRectangle(Pens.Black, rectSilla)
                    Next
                End If

                ' Primero creamos las opciones de formateo
                Dim sf As New StringFormat()
                sf.Alignment = StringAlignment.Center
                sf.LineAlignment = StringAlignment.Center

                ' Calculamos el rectangulo donde dibujar los textos
                Dim sizeTextMesa As SizeF = g.MeasureString(Text, Font)
                ' The three lines use 1x, 2x and 3x the control font. Each is measured so the
                ' block can be centered as a whole rather than line by line.
                Dim fntTextForma As New Font(Font.FontFamily, Font.Size * 2.0)
                Dim sizeTextForma As SizeF = g.MeasureString(Shape, fntTextForma)
                Dim fntTextEtiqueta As New Font(Font.FontFamily, Font.Size * 3.0)
                Dim sizeTextEtiqueta As SizeF = g.MeasureString(Label, fntTextEtiqueta)

                Dim nTotalHeight As Single = sizeTextMesa.Height + sizeTextForma.Height + sizeTextEtiqueta.Height
                ' Centers the stacked block vertically inside the table. If the text is taller
                ' than the rectangle, this goes above rect.Y and the text overflows both edges.
                Dim nCenterVertical As Single = rect.Y + (rect.Height - nTotalHeight) / 2

                ' Each line spans the full table width, and the centered StringFormat handles the
                ' horizontal alignment.
                Dim rectTextMesa As New RectangleF(rect.X, nCenterVertical, rect.Width, sizeTextMesa.Height)
                Dim rectTextForma As New RectangleF(rect.X, nCenterVertical + sizeTextMesa.Height, rect.Width, sizeTextForma.Height)
                Dim rectTextEtiqueta As New RectangleF(rect.X, nCenterVertical + sizeTextMesa.Height + sizeTextForma.Height, rect.Width, sizeTextEtiqueta.Height)

                ' Dibujamos los textos dentro del rectangulo interior
                g.DrawString(Text, Font, Brushes.Black, rectTextMesa, sf)
                g.DrawString(Shape, fntTextForma, Brushes.Black, rectTextForma, sf)
                g.DrawString(Label, fntTextEtiqueta, Brushes.Black, rectTextEtiqueta, sf)
                ' The caption is a bold copy of the control font in gray, placed 30 pixels below
                ' nBordeInferior. By default that is y = 132, so it only shows if the control is
                ' tall enough.
                If Not String.IsNullOrEmpty(Caption) Then
                    Dim fntTextLeyenda As New Font(Font, FontStyle.Bold)
                    Dim nMargenInferior As Integer = 30
                    Dim nTextY As Integer = nBordeInferior + nMargenInferior
                    Dim rectTextLeyenda As New RectangleF(rect.X, nTextY, rect.Width, fntTextLeyenda.Height)
                    g.DrawString(Caption, fntTextLeyenda, Brushes.DimGray, rectTextLeyenda, sf)
                    fntTextLeyenda.Dispose()
                End If
                ' The StringFormat and the fonts created in this paint are disposed here. The Pens
                ' and Brushes in use are shared stock objects and are left alone.
                sf.Dispose()
                fntTextForma.Dispose()
                fntTextEtiqueta.Dispose()
                ' Drawn last so the 3-pixel yellow outline sits on top of the table border.
                If IsSelected Then
                    Using pSelection As New Pen(Color.Yellow, 3)
                        g.DrawRectangle(pSelection, rect)
                    End Using
                End If
            Else

                ' Same inset rectangle as the rectangle branch; the ellipse fills it.
                rect = New Rectangle(borderSize, borderSize, Me.Width - 3 * borderSize, Me.Height - 3 * borderSize)
                g.FillEllipse(brush, rect)
                g.DrawEllipse(Pens.Black, rect)

                ' Colocamos las sillas alrededor de la mesa redonda
                Dim nCentroX As Double = rect.X + rect.Width / 2
                Dim nCentroY As Double = rect.Y + rect.Height / 2
                ' Even angular step between chairs. With Capacity 0 this becomes infinity as a
                ' Double, but the loop below does not run.
                Dim nAngulo As Double = 2 * Math.PI / Capacity
                ' Uses the width for the radius on both axes, so the chairs follow a circle rather
                ' than the ellipse's shape. By default the center is (49, 39) and the radius is 47
                ' + 10 = 57.
                Dim nRadio As Double = rect.Width / 2 + 10
                Dim nBordeInferior As Integer = rect.Bottom

                For i As Integer = 0 To Capacity - 1
                    Dim nAnguloSilla As Double = i * nAngulo
                    ' Angle 0 is the right side, and angles grow clockwise because screen y points
                    ' down. For Capacity 5, chair 0 is centered at (106, 39) and chair 1 (72°) at
                    ' about (66.6, 93.2), so its left and top are 59 and 85.
                    Dim nX As Double = nCentroX + nRadio * Math.Cos(nAnguloSilla)
                    Dim nY As Double = nCentroY + nRadio * Math.Sin(nAnguloSilla)
                    Dim nLeft As Integer = CInt(nX - siz.Width / 2)
                    Dim nTop As Integer = CInt(nY - siz.Height / 2)
                    Dim rectSilla As New Rectangle(nLeft, nTop, siz.Width, siz.Height)
                    g.FillRectangle(Brushes.Transparent, rectSilla)
                    g.DrawRectangle(Pens.Black, rectSilla)
                    ' Tracks the lowest chair edge. In the Capacity 5 example, chair 1 pushes it
                    ' from rect.Bottom 76 to 101, so the caption starts at y 131.
                    If nTop + siz.Height > nBordeInferior Then
                        nBordeInferior = nTop + siz.Height
                    End If
                Next

                ' Primero creamos las opciones de formateo
                Dim sf As New StringFormat()
                sf.Alignment = StringAlignment.Center
                sf.LineAlignment = StringAlignment.Center

                ' Calculamos el rectangulo donde dibujar los textos
                Dim sizeTextMesa As SizeF = g.MeasureString(Text, Font)
                Dim fntTextForma As New Font(Font.FontFamily, Font.Size * 2.0)
                Dim sizeTextForma As SizeF = g.MeasureString(Shape, fntTextForma)
                Dim fntTextEtiqueta As New Font(Font.FontFamily, Font.Size * 3.0)
                Dim sizeTextEtiqueta As SizeF = g.MeasureString(Label, fntTextEtiqueta)

                Dim nTotalHeight As Single = sizeTextMesa.Height + sizeTextForma.Height + sizeTextEtiqueta.Height
                Dim nCenterVertical As Single = rect.Y + (rect.Height - nTotalHeight) / 2

                Dim rectTextMesa As New RectangleF(rect.X, nCenterVertical, rect.Width, sizeTextMesa.Height)
                Dim rectTextForma As New RectangleF(rect.X, nCenterVertical + sizeTextMesa.Height, rect.Width, sizeTextForma.Height)
                Dim rectTextEtiqueta As New RectangleF(rect.X, nCenterVertical + sizeTextMesa.Height + sizeTextForma.Height, rect.Width, sizeTextEtiqueta.Height)

                ' Dibujamos los textos dentro del rectangulo interior
                g.DrawString(Text, Font, Brushes.Black, rectTextMesa, sf)
                g.DrawString(Shape, fntTextForma, Brushes.Black, rectTextForma, sf)
                g.DrawString(Label, fntTextEtiqueta, Brushes.Black, rectTextEtiqueta, sf)
                If Not String.IsNullOrEmpty(Caption) Then
                    Dim fntTextLeyenda As New Font(Font, FontStyle.Bold)
                    Dim nMargenInferior As Integer = 30
                    ' Same 30-pixel gap as the rectangle branch, measured from the lowest chair on
                    ' the circle or the ellipse bottom.
                    Dim nTextY As Integer = nBordeInferior + nMargenInferior
                    Dim rectTextLeyenda As New RectangleF(rect.X, nTextY, rect.Width, fntTextLeyenda.Height)
                    g.DrawString(Caption, fntTextLeyenda, Brushes.DimGray, rectTextLeyenda, sf)
                    fntTextLeyenda.Dispose()
                End If
                sf.Dispose()
                fntTextForma.Dispose()
                fntTextEtiqueta.Dispose()
                ' The outline follows the ellipse instead of the bounding rectangle.
                If IsSelected Then
                    Using pSelection As New Pen(Color.Yellow, 3)
                        g.DrawEllipse(pSelection, rect)
                    End Using
                End If

            End If

        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)

            MyBase.OnMouseDown(e)
            ' Only the left button arms dragging. Every press resets bStartMove, so a new drag
            ' always has to pass the threshold again.
            If e.Button = MouseButtons.Left Then
                pStart = e.Location
                bStartMove = False
            End If
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)

            MyBase.OnMouseMove(e)

            ' Nos movemos si se cumplen las siguientes condiciones
            If e.Button = MouseButtons.Left Then
                ' Drag starts only after the cursor moves more than 10 pixels on either axis from
                ' the press point, so a click with slight jitter does not shift the table. Once
                ' started, it stays on until the button is released.
                If bStartMove = False Then

                    Dim difx As Integer = Math.Abs(e.X - pStart.X)
                    Dim dify As Integer = Math.Abs(e.Y - pStart.Y)

                    Const movedif As Integer = 10
                    If difx > movedif Or dify > movedif Then
                        bStartMove = True
                    End If

                End If

                If bStartMove = True Then
                    ' The cursor is read in the parent's coordinates, so the control must have a
                    ' Parent while it is dragged.
                    Dim p2 As Point = Me.Parent.PointToClient(Control.MousePosition)

                    ' Subtracting the press offset keeps the grabbed point under the cursor. For
                    ' example, a press at (20, 15) and a cursor at (200, 100) in the parent place
                    ' the control at (180, 85).
                    Me.Location = New Point(p2.X - pStart.X, p2.Y - pStart.Y)
                End If
            End If
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)

            MyBase.OnMouseUp(e)
            ' Ends the drag, so the next move without a fresh press cannot move the control.
            bStartMove = False
        End Sub

        ''' <summary>
        ''' Signature of the shadowing Click event, with the same parameters as the standard
        ''' EventHandler.
        ''' </summary>
        Public Delegate Sub ClickHandler(ByVal sender As Object, ByVal e As EventArgs)

    End Class
#End Region
End Namespace

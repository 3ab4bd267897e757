' The smooth progress-bar control whose members stood inside Item (Item.GroupsAndOptions.vb);
' moved here unchanged but for the class head.
Public Class SmoothProgressBar
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' These back the progress bar properties. The Maximum and Value setters keep val between min
    ''' and max.
    ''' </summary>
    Private max As Integer
    Private min As Integer
    Private val As Integer
    Private barColor As Color
    '=============================================
    'NEW ProgressBar PROPERTIES AND METHODS
    '=============================================
    Public Property Minimum() As Integer
        Get
            Return min
        End Get
        Set(ByVal value As Integer)
            ' Prevent a negative value. 
            If value < 0 Then
                min = 0
            End If

            ' Make sure that the minimum value is never set higher than the maximum value. 
            If value > max Then
                min = value
                min = value
            End If

            ' Ensure value is still in range
            If val < min Then
                val = min
            End If

            ' Invalidate the control to get a repaint. 
            Me.Invalidate()
        End Set
    End Property

    Public Property Maximum() As Integer
        Get
            Return max
        End Get
        Set(ByVal value As Integer)
            ' Make sure that the maximum value is never set lower than the minimum value. 
            If value < min Then
                min = value
            End If

            max = value

            ' Make sure that value is still in range. 
            If val > max Then
                val = max
            End If

            ' Invalidate the control to get a repaint. 
            Me.Invalidate()
        End Set
    End Property

    Public Property Value() As Integer
        Get
            Return val
        End Get
        Set(ByVal value As Integer)
            Dim oldValue As Integer = val

            ' Make sure that the value does not stray outside the valid range. 
            If value < min Then
                val = min
            ElseIf value > max Then
                val = max
            Else
                val = value
            End If

            ' Invalidate only the changed area. 
            Dim newValueRect As Rectangle = Me.ClientRectangle
            Dim oldValueRect As Rectangle = Me.ClientRectangle

            ' Each width is the fill fraction times the client width. For example, with width 200,
            ' min 0 and max 100, moving from 25 to 60 gives old 50 and new 120 pixels.
            newValueRect.Width = CInt(newValueRect.Width * CDec((val - min) / (max - min)))
            oldValueRect.Width = CInt(oldValueRect.Width * CDec((oldValue - min) / (max - min)))

            ' Use a new variable because we are working
            ' in pixel units here. 
            Dim updateRect As New Rectangle()

            ' Only the strip between the two fill edges is repainted. In the example above that is
            ' X 50, width 70, at full height, whichever way the value moved.
            If newValueRect.Width > oldValueRect.Width Then
                updateRect.X = oldValueRect.Size.Width
                updateRect.Width = newValueRect.Width - oldValueRect.Width
            Else
                updateRect.X = newValueRect.Size.Width
                updateRect.Width = oldValueRect.Width - newValueRect.Width
            End If
            updateRect.Height = Me.Height

            ' Invalidate the intersection region only.
            Me.Invalidate(updateRect)
        End Set
    End Property

    Public Property ProgressBarColor() As Color
        Get
            Return barColor
        End Get
        Set(ByVal value As Color)

            barColor = value
            Me.Invalidate()

        End Set
    End Property

    '=============================================
    'NEW ProgressBar EVENTS
    '=============================================
    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        ' Invalidate the control to get a repaint. 
        Me.Invalidate()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics

        Dim sb As New SolidBrush(barColor)
        ' This is the filled fraction of the range. With min 0, max 100 and val 40 it is 0.4, so a
        ' 250 pixel client area fills 100 pixels.
        Dim percent As Decimal = CDec((val - min) / (max - min))

        ' Calculate area for drawing the bar. 
        Dim rect As Rectangle = Me.ClientRectangle

        rect.Width = CInt(rect.Width * percent)
        g.FillRectangle(sb, rect)

        ' Draw the diffuse '3-Dimensional' border.  
        Draw3DBorder(g)

        ' Clean up graphics and show we are done.
        sb.Dispose()
        g.Dispose()

    End Sub

    Private Sub Draw3DBorder(ByVal g As Graphics)
        ' Pens.White is one pixel wide. Subtracting it keeps the right and bottom lines on the
        ' last pixel inside the client area, which is at Width - 1 and Height - 1.
        Dim PenWidth As Integer = CInt(Pens.White.Width)
        ' Dark gray on top and left with white on bottom and right gives the sunken look. The fill
        ' is drawn first so the border stays on top of it.
        g.DrawLine(Pens.DarkGray, Me.ClientRectangle.Left, Me.ClientRectangle.Top, Me.ClientRectangle.Width - PenWidth, Me.ClientRectangle.Top)
        g.DrawLine(Pens.DarkGray, Me.ClientRectangle.Left, Me.ClientRectangle.Top, Me.ClientRectangle.Left, Me.ClientRectangle.Height - PenWidth)
        g.DrawLine(Pens.White, Me.ClientRectangle.Left, Me.ClientRectangle.Height - PenWidth, Me.ClientRectangle.Width - PenWidth, Me.ClientRectangle.Height - PenWidth)
        g.DrawLine(Pens.White, Me.ClientRectangle.Width - PenWidth, Me.ClientRectangle.Top, Me.ClientRectangle.Width - PenWidth, Me.ClientRectangle.Height - PenWidth)
    End Sub

End Class

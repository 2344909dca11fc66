''' <summary>
''' Etched horizontal separator: a line in colorUp over a line in colorDown.
''' </summary>
Public Class Line3Dh
    Inherits System.Windows.Forms.Control

    ''' <summary>
    ''' The default colours make the line look sunken, with the dark line on top and the light line
    ''' below. OnPaint reads these fields directly.
    ''' </summary>
    Private mColorUp As Color = SystemColors.ControlDark
    Private mColorDown As Color = SystemColors.ControlLightLight

    Public Sub New()
        ' UserPaint and AllPaintingInWmPaint hand all drawing to OnPaint. ResizeRedraw repaints on
        ' every resize, so the lines always span the current width. SupportsTransparentBackColor
        ' lets BackColor be set to Transparent.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or _
                    ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
        Me.TabStop = False
        ' The control is two pixels tall, one row for each line OnPaint draws; any extra height
        ' just shows the background.
        Me.Size = New Size(100, 2)
    End Sub

    Public Property colorUp As Color
        Get
            Return mColorUp
        End Get
        Set(ByVal value As Color)
            mColorUp = value
            ' Invalidating here makes the new colour appear at once instead of waiting for some
            ' other repaint.
            Me.Invalidate()
        End Set
    End Property

    Public Property colorDown As Color
        Get
            Return mColorDown
        End Get
        Set(ByVal value As Color)
            mColorDown = value
            Me.Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' Each paint creates both pens, and the Using block disposes them when it ends.
        Using p1 As New Pen(mColorUp), p2 As New Pen(mColorDown)
            ' Row 0 takes colorUp and row 1 takes colorDown, each running from x 0 to Width.
            e.Graphics.DrawLine(p1, 0, 0, Me.Width, 0)
            e.Graphics.DrawLine(p2, 0, 1, Me.Width, 1)
        End Using
    End Sub

End Class

''' <summary>
''' Etched vertical separator: a line in colorLeft beside a line in colorRight.
''' </summary>
Public Class Line3Dv
    Inherits System.Windows.Forms.Control

    Private mColorLeft As Color = SystemColors.ControlDark
    Private mColorRight As Color = SystemColors.ControlLightLight

    Public Sub New()
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.ResizeRedraw Or _
                    ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
        Me.TabStop = False
        ' This is the vertical counterpart, two pixels wide, with one column for each line.
        Me.Size = New Size(2, 100)
    End Sub

    Public Property colorLeft As Color
        Get
            Return mColorLeft
        End Get
        Set(ByVal value As Color)
            mColorLeft = value
            Me.Invalidate()
        End Set
    End Property

    Public Property colorRight As Color
        Get
            Return mColorRight
        End Get
        Set(ByVal value As Color)
            mColorRight = value
            Me.Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        Using p1 As New Pen(mColorLeft), p2 As New Pen(mColorRight)
            ' Column 0 takes colorLeft and column 1 takes colorRight, each running from y 0 to
            ' Height.
            e.Graphics.DrawLine(p1, 0, 0, 0, Me.Height)
            e.Graphics.DrawLine(p2, 1, 0, 1, Me.Height)
        End Using
    End Sub

End Class

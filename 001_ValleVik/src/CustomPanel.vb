''' <summary>
''' Panel with a two-colour gradient (BackColor to BackColor2), rounded corners and a border.
''' </summary>
Public Class CustomPanel
    Inherits System.Windows.Forms.Panel

    Private mBackColor2 As Color = Color.White
    Private mGradientMode As LinearGradientMode = LinearGradientMode.None
    Private mBorderColor As Color = SystemColors.ActiveBorder
    Private mBorderWidth As Integer = 1
    Private mCurvature As Integer = 0
    Private mCurveMode As CornerCurveMode = CornerCurveMode.All

    Public Sub New()
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or _
                    ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.SupportsTransparentBackColor, True)
    End Sub

    Public Property BackColor2 As Color
        Get
            Return mBackColor2
        End Get
        Set(ByVal value As Color)
            mBackColor2 = value
            Me.Invalidate()
        End Set
    End Property

    Public Property GradientMode As LinearGradientMode
        Get
            Return mGradientMode
        End Get
        Set(ByVal value As LinearGradientMode)
            mGradientMode = value
            Me.Invalidate()
        End Set
    End Property

    Public Property BorderColor As Color
        Get
            Return mBorderColor
        End Get
        Set(ByVal value As Color)
            mBorderColor = value
            Me.Invalidate()
        End Set
    End Property

    Public Property BorderWidth As Integer
        Get
            Return mBorderWidth
        End Get
        Set(ByVal value As Integer)
            mBorderWidth = Math.Max(0, value)
            Me.Invalidate()
        End Set
    End Property

    Public Property Curvature As Integer
        Get
            Return mCurvature
        End Get
        Set(ByVal value As Integer)
            mCurvature = Math.Max(0, value)
            Me.Invalidate()
        End Set
    End Property

    ''' <summary>
    ''' Corners that Curvature rounds.
    ''' </summary>
    Public Property CurveMode As CornerCurveMode
        Get
            Return mCurveMode
        End Get
        Set(ByVal value As CornerCurveMode)
            mCurveMode = value
            Me.Invalidate()
        End Set
    End Property

    Private Function GetPath(ByVal r As Rectangle) As Drawing2D.GraphicsPath
        Dim path As New Drawing2D.GraphicsPath
        Dim d As Integer = Math.Min(mCurvature * 2, Math.Min(r.Width, r.Height))
        If d <= 0 Then
            path.AddRectangle(r)
            Return path
        End If
        If (mCurveMode And CornerCurveMode.TopLeft) <> 0 Then
            path.AddArc(r.X, r.Y, d, d, 180, 90)
        Else
            path.AddLine(r.X, r.Y, r.X, r.Y)
        End If
        If (mCurveMode And CornerCurveMode.TopRight) <> 0 Then
            path.AddArc(r.Right - d, r.Y, d, d, 270, 90)
        Else
            path.AddLine(r.Right, r.Y, r.Right, r.Y)
        End If
        If (mCurveMode And CornerCurveMode.BottomRight) <> 0 Then
            path.AddArc(r.Right - d, r.Bottom - d, d, d, 0, 90)
        Else
            path.AddLine(r.Right, r.Bottom, r.Right, r.Bottom)
        End If
        If (mCurveMode And CornerCurveMode.BottomLeft) <> 0 Then
            path.AddArc(r.X, r.Bottom - d, d, d, 90, 90)
        Else
            path.AddLine(r.X, r.Bottom, r.X, r.Bottom)
        End If
        path.CloseFigure()
        Return path
    End Function

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        MyBase.OnPaintBackground(e)
        Try
            Dim r As New Rectangle(0, 0, Me.ClientSize.Width - 1, Me.ClientSize.Height - 1)
            If r.Width <= 0 OrElse r.Height <= 0 Then Exit Sub
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using path As Drawing2D.GraphicsPath = GetPath(r)
                If mGradientMode <> LinearGradientMode.None Then
                    Using b As New Drawing2D.LinearGradientBrush(r, Me.BackColor, mBackColor2, CType(CInt(mGradientMode), System.Drawing.Drawing2D.LinearGradientMode))
                        e.Graphics.FillPath(b, path)
                    End Using
                End If
                If mBorderWidth > 0 AndAlso mBorderColor <> Color.Empty Then
                    Using p As New Pen(mBorderColor, mBorderWidth)
                        e.Graphics.DrawPath(p, path)
                    End Using
                End If
            End Using
        Catch ex As Exception
        End Try
    End Sub

End Class

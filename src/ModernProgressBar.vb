Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms.VisualStyles
Public Class ModernProgressBar
    Inherits Control

    Private _BorderColor As Color = Color.Black
    ''' <summary>
    ''' Every setter here and below stores the new value and calls Invalidate, so a change repaints
    ''' the bar on the next paint cycle rather than at once.
    ''' </summary>
    Public Property BorderColor() As Color
        Get
            Return _BorderColor
        End Get
        Set(ByVal value As Color)
            _BorderColor = value
            Me.Invalidate()
        End Set
    End Property

    Private _BorderExists As Boolean = True
    ''' <summary>
    ''' When True, the fill is inset one pixel on every side and a one-pixel outline is drawn around
    ''' it; when False, the fill covers the whole client area.
    ''' </summary>
    Public Property BorderExists() As Boolean
        Get
            Return _BorderExists
        End Get
        Set(ByVal value As Boolean)
            _BorderExists = value
            Me.Invalidate()
        End Set
    End Property

    Private _ProgressColor As Color = Color.FromArgb(10, 150, 40)
    Public Property ProgressColor() As Color
        Get
            Return _ProgressColor
        End Get
        Set(ByVal value As Color)
            _ProgressColor = value
            Me.Invalidate()
        End Set
    End Property

    Public Sub New()
        MyBase.New()
        ' Painting happens only in OnPaint, so OnPaint clears with BackColor first.
        Me.SetStyle(ControlStyles.OptimizedDoubleBuffer Or
                    ControlStyles.AllPaintingInWmPaint, True)
        ' Double buffering paints into an off-screen buffer, so the clear and the fill reach the
        ' screen together without flicker.
        Me.DoubleBuffered = True
    End Sub

    Private _Val As Integer = 0
    Public Property Value() As Integer
        Get
            Return _Val
        End Get
        Set(ByVal value As Integer)
            ' Only the upper bound is checked, so a negative Value is stored and draws no fill.
            ' When raising both, set Maximum first; when lowering both, set Value first.
            If value <= _Max Then
                _Val = value
            Else
                Throw New Exception("The entered value is not valid.")
            End If

            Me.Invalidate()
        End Set
    End Property

    Private _Max As Integer = 100
    Public Property Maximum() As Integer
        Get
            Return _Max
        End Get
        Set(ByVal value As Integer)
            ' Maximum may equal Value but not fall below it. With Maximum 0 and Value 0, OnPaint
            ' divides 0 by 0 as Double and gets NaN, so W > 0 is false and no fill is drawn.
            If value >= _Val Then
                _Max = value
            Else
                Throw New Exception("The entered value is not valid.")
            End If

            Me.Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim G As Graphics = e.Graphics
        G.Clear(Me.BackColor)
        If BorderExists = True Then
            ' Floating division keeps the ratio from truncating: Value 50, Maximum 100 and Width
            ' 202 give a 100-pixel fill inside the border.
            Dim W As Double = (_Val / _Max) * CType((Me.Width - 2), Double)
            If W > 0 Then
                Using B As New SolidBrush(_ProgressColor)
                    ' CType from Double to Integer rounds to the nearest whole number, ties to
                    ' even, so a W of 100.5 gives 100 pixels and 100.7 gives 101.
                    G.FillRectangle(B, New Rectangle(1, 1, CType(W, Integer), Me.Height - 2))
                End Using
            End If
            Using P As New Pen(_BorderColor)
                ' DrawRectangle covers one pixel more than the given width and height, so Width -
                ' 1 and Height - 1 keep the outline on the last visible column and row.
                G.DrawRectangle(P, New Rectangle(0, 0, Me.Width - 1, Me.Height - 1))
            End Using
        Else
            Dim W As Double = (_Val / _Max) * CType(Me.Width, Double)
            If W > 0 Then
                Using B As New SolidBrush(_ProgressColor)
                    G.FillRectangle(B, New Rectangle(0, 0, CType(W, Integer), Me.Height))
                End Using
            End If
        End If

        ' Calling the base last raises the Paint event after the bar is drawn, so handlers draw on
        ' top of it.
        MyBase.OnPaint(e)
    End Sub
End Class

' Draws a progress bar as a custom Control, filling a left-aligned share of the client area in
' proportion to Value. The Minimum, Maximum and Value setters keep Minimum <= Value <= Maximum, by
' dragging the other bounds along or by clamping, then request a repaint that OnPaint serves.
' OnPaint paints either a solid fill or a two-color horizontal gradient, and OnResize invalidates
' so the width is recomputed. CreateParams turns BorderStyle into window style flags.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Partial Public Class SmoothProgressBar
    Inherits Control

    ' Private vars for properties
    Private _minimum As Integer = 0
    ''' <summary>
    ''' Both bounds start at 0, so OnPaint draws nothing until Maximum is raised above Minimum.
    ''' </summary>
    Private _maximum As Integer = 0
    Private _value As Integer = 0

    ''' <summary>
    ''' Used only by the solid fill; the gradient uses the two colors below instead.
    ''' </summary>
    Private _fillColor As Color = SystemColors.Highlight
    Private _useGradient As Boolean = False
    Private _borderStyle As BorderStyle = BorderStyle.Fixed3D

    ''' <summary>
    ''' Gradient end colors for UseGradient; no property exposes them.
    ''' </summary>
    Private _progressLeftColor As Color = Color.FromArgb(169, 196, 213)
    Private _progressRightColor As Color = Color.FromArgb(68, 101, 118)

    ' Properties
    Public Property Minimum() As Integer
        Get
            Return _minimum
        End Get
        Set(ByVal value As Integer)
            ' Raising Minimum past Maximum drags Maximum along, which keeps Minimum <=
            ' Maximum, and past Value drags Value along.
            If value > _maximum Then
                _maximum = value
            End If
            If value > _value Then
                _value = value
            End If
            ' Example: with 0, Value 5, Maximum 10, setting Minimum to 20 makes Maximum and Value
            ' 20 as well.
            _minimum = value
            Invalidate()
        End Set
    End Property

    Public Property Maximum() As Integer
        Get
            Return _maximum
        End Get
        Set(ByVal value As Integer)
            ' Lowering Maximum below Minimum drags Minimum along, for the same reason, and
            ' below Value drags Value along.
            If value < _minimum Then
                _minimum = value
            End If
            If value < _value Then
                _value = value
            End If
            ' Example: with Minimum 0, Value 5, setting Maximum to -5 makes Minimum and Value -5
            ' as well.
            _maximum = value
            Invalidate()
        End Set
    End Property

    Public Property Value() As Integer
        Get
            Return _value
        End Get
        Set(ByVal value As Integer)
            ' Out-of-range input is clamped, not rejected: with range 0 to 100, 150 stores 100 and
            ' -3 stores 0.
            If value < _minimum Then
                _value = _minimum
            ElseIf value > _maximum Then
                _value = _maximum
            Else
                _value = value
            End If
            ' Refresh paints at once instead of waiting for the next paint message, so each change
            ' shows even during a busy loop.
            Refresh()
        End Set
    End Property

    Public Property ProgressBarColor() As Color
        Get
            Return _fillColor
        End Get
        Set(ByVal value As Color)
            _fillColor = value
            Invalidate()
        End Set
    End Property

    Public Property UseGradient() As Boolean
        Get
            Return _useGradient
        End Get
        Set(ByVal value As Boolean)
            _useGradient = value
            Refresh()
        End Set
    End Property

    Public Property BorderStyle() As BorderStyle
        Get
            Return _borderStyle
        End Get
        Set(ByVal value As BorderStyle)
            _borderStyle = value
            ' UpdateStyles reapplies the window styles, which runs the CreateParams getter again
            ' with the new border.
            UpdateStyles()
        End Set
    End Property
    Public Sub New()
        ' This call optimizes the drawing of the control slightly.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        ' With AllPaintingInWmPaint, painting goes through an off-screen buffer, so frequent Value
        ' changes do not flicker.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)

        InitializeComponent()
    End Sub

    <Flags()>
    Private Enum WindowStyles As Integer
        ''' <summary>
        ''' Win32 thin-line border bit, applied for FixedSingle.
        ''' </summary>
        WS_BORDER = &H800000
    End Enum

    <Flags()>
    Private Enum ExtendedWindowStyles As Integer
        ''' <summary>
        ''' Win32 sunken-edge bit, applied for Fixed3D.
        ''' </summary>
        WS_EX_CLIENTEDGE = &H200
    End Enum

#Region "Overridden methods"
    Protected Overrides ReadOnly Property CreateParams() As CreateParams
        Get
            Dim cp As CreateParams = MyBase.CreateParams
            If cp IsNot Nothing Then
                ' BorderStyle.None matches no case, so the window keeps the base styles and has no
                ' border.
                Select Case Me.BorderStyle
                    Case System.Windows.Forms.BorderStyle.Fixed3D
                        cp.ExStyle = cp.ExStyle Or ExtendedWindowStyles.WS_EX_CLIENTEDGE
                    Case System.Windows.Forms.BorderStyle.FixedSingle
                        cp.Style = cp.Style Or WindowStyles.WS_BORDER
                End Select
            End If
            Return cp
        End Get
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        ' An empty or inverted range draws nothing, which also avoids dividing by zero below.
        If _maximum > _minimum Then
            ' Draw filled part
            Dim g As Graphics = e.Graphics
            Dim percent As Single = CSng((_value - _minimum) / (_maximum - _minimum))
            Dim rect As New Rectangle(Me.ClientRectangle.Left, Me.ClientRectangle.Top, Me.ClientRectangle.Width, Me.ClientRectangle.Height)

            ' Example: Minimum 0, Maximum 200, Value 50 gives 0.25, so a 120-pixel client area
            ' gets a 30-pixel fill.
            rect.Width = CInt(rect.Width * percent)

            If _useGradient Then
                ' A Value at Minimum, or one too small to fill a pixel, gives a zero-width
                ' rectangle, which LinearGradientBrush does not accept.
                If rect.Width > 0 Then
                    Using gradientBrush As New LinearGradientBrush(rect, _progressLeftColor, _progressRightColor, LinearGradientMode.Horizontal)
                        g.FillRectangle(gradientBrush, rect)
                    End Using
                End If
            Else
                Using fillBrush As New SolidBrush(_fillColor)
                    g.FillRectangle(fillBrush, rect)
                End Using
            End If
        End If

        ' Called last so Paint event handlers draw on top of the fill.
        MyBase.OnPaint(e)
    End Sub


    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        ' Invalidating the whole area recomputes the fill width from the new size; otherwise only
        ' newly exposed parts might repaint.
        Me.Invalidate()
        MyBase.OnResize(e)
    End Sub
#End Region

End Class

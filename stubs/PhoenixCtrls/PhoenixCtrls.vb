' Stand-in for the vendor's control library PhoenixCtrls, which cannot be had here.
' Only the members that the program's designers and code use, drawn in the plainest form:
' a ColorButton shows GlowText over ThemeColor, ColorPanel and ColorLabel paint FillColor
' (to GradientColor when gradients are on) with their border. Members with no visible part
' only keep their value.
Imports System.Drawing.Drawing2D

Namespace PhoenixCtrls

    Friend Module Pintura
        ''' <summary>Fills the rectangle with the colour, or with a vertical gradient to the second one.</summary>
        Public Sub Rellenar(ByVal g As Graphics, ByVal r As Rectangle, ByVal color1 As Color, ByVal color2 As Color, ByVal gradiente As Boolean, ByVal opacidad As Integer)
            If r.Width <= 0 Or r.Height <= 0 Then Exit Sub
            Dim alfa As Integer = Math.Max(0, Math.Min(255, opacidad))
            Dim c1 As Color = Color.FromArgb(alfa, color1)
            If gradiente Then
                Using b As New LinearGradientBrush(r, c1, Color.FromArgb(alfa, color2), LinearGradientMode.Vertical)
                    g.FillRectangle(b, r)
                End Using
            Else
                Using b As New SolidBrush(c1)
                    g.FillRectangle(b, r)
                End Using
            End If
        End Sub
    End Module

    Public Class ColorButton
        Inherits Control

        Public Enum GlowTypes
            NONE
            Text
            Outer
            Inner
            Aqua
            External
            Send_To_Back
        End Enum
        Public Enum ToggleState
            None
            Normal
            Hot
            Hover
            Off
            RELEASED
            Untoggled
        End Enum

        Private _glowText As String = ""
        Private _themeColor As Color = Color.DimGray

        Public Property BorderColor As Color = Color.Black
        Public Property BorderGlowType As GlowTypes
        Public Property FillRounded As Boolean
        Public Property GlowAnimationSpeed As Integer
        Public Property GlowColor As Color
        Public Property GradientColor As Color = Color.Black
        Public Property GradientDirection As LinearGradientMode = LinearGradientMode.Vertical
        Public Property GradientEnable As Boolean
        Public Property GradientStrength As Integer
        Public Property RoundRadius As Integer
        Public Property TextAlign As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property TextGlowColor As Color
        Public Property TextGlowItensity As Integer
        Public Property TextGlowType As GlowTypes
        Public Property ThemeOpacity As Integer = 255
        Public Property Toggle_State As ToggleState
        Public Property Toggled As Boolean
        Public Property UseCompatibleTextRendering As Boolean

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property GlowText As String
            Get
                Return _glowText
            End Get
            Set(ByVal value As String)
                _glowText = value
                Invalidate()
            End Set
        End Property

        Public Property ThemeColor As Color
            Get
                Return _themeColor
            End Get
            Set(ByVal value As Color)
                _themeColor = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
            Rellenar(e.Graphics, r, _themeColor, GradientColor, GradientEnable, ThemeOpacity)
            Using p As New Pen(BorderColor)
                e.Graphics.DrawRectangle(p, r)
            End Using
            Dim formato As TextFormatFlags = TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter Or TextFormatFlags.WordBreak
            Dim color As Color = ForeColor
            If Not Enabled Then color = SystemColors.GrayText
            TextRenderer.DrawText(e.Graphics, _glowText, Font, r, color, formato)
        End Sub
    End Class

    Public Class ColorPanel
        Inherits Panel

        Public Enum DropShadowPositions
            Bottom
            BottomRight
            Bottom_Right
            MiddleCenter
        End Enum
        Public Enum EmboseTypes
            None
            Classic
            Deboss
            DiagonalDown
            Embossed
            External_Lower
            Flat
            Inset
            Insetted
            BottomLeft
            Superior
        End Enum

        Private _fillColor As Color = Color.DimGray
        Private _gradientColor As Color = Color.Black
        Private _gradientEnable As Boolean

        Public Property Border As Boolean
        Public Property BorderColor As Color = Color.Black
        Public Property BorderSize As Integer = 1
        Public Property DragMainForm As Boolean
        Public Property DropShadow As Boolean
        Public Property DropShadowColor As Color
        Public Property DropShadowIntensity As Integer
        Public Property DropShadowPosition As DropShadowPositions
        Public Property EmboseColor As Color
        Public Property EmboseOpacity As Byte
        Public Property EmboseType As EmboseTypes
        Public Property FillOpacity As Integer = 255
        Public Property GradientStrength As Integer
        Public Property Moveable As Boolean
        Public Property RoundRadius As Integer
        Public Property SplitterH As Integer
        Public Property SplitterV As Integer

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(ByVal value As Color)
                _fillColor = value
                Invalidate()
            End Set
        End Property

        Public Property GradientColor As Color
            Get
                Return _gradientColor
            End Get
            Set(ByVal value As Color)
                _gradientColor = value
                Invalidate()
            End Set
        End Property

        Public Property GradientEnable As Boolean
            Get
                Return _gradientEnable
            End Get
            Set(ByVal value As Boolean)
                _gradientEnable = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            MyBase.OnPaintBackground(e)
            If BackgroundImage Is Nothing Then
                Rellenar(e.Graphics, ClientRectangle, _fillColor, _gradientColor, _gradientEnable, FillOpacity)
            End If
            If Border And BorderSize > 0 Then
                Using p As New Pen(BorderColor, BorderSize)
                    e.Graphics.DrawRectangle(p, 0, 0, Width - BorderSize, Height - BorderSize)
                End Using
            End If
        End Sub
    End Class

    Public Class ColorLabel
        Inherits Control

        Public Enum BorderType
            None
            BOXED
            Bottom
            BottomLeft
            Custom
            Left
            Rectangular
            Rounded_Corners
        End Enum
        Public Enum GlowTypes
            None
            Background
            BottomLeft
            BottomLeftGlow
            Bundle
            TEXT
            TYPE_2
            Full
            Basic
        End Enum
        Public Enum ImageAlignments
            Center
            MiddleCenter
            MiddleLeft
            MiddleMiddle
        End Enum

        Private _image As Image
        Private _fillColor As Color = Color.Transparent

        Public Property Border As BorderType
        Public Property BorderColor As Color = Color.Black
        Public Property FillOpacity As Integer = 255
        Public Property GlowAnimationSpeed As Integer
        Public Property GlowColor As Color
        Public Property GlowItensity As Integer
        Public Property GlowType As GlowTypes
        Public Property GradientStrength As Integer
        Public Property ImageAlign As ImageAlignments
        Public Property RoundRadius As Integer
        Public Property TextAlign As StringAlignment = StringAlignment.Near

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property FillColor As Color
            Get
                Return _fillColor
            End Get
            Set(ByVal value As Color)
                _fillColor = value
                Invalidate()
            End Set
        End Property

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(ByVal value As Image)
                _image = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim r As New Rectangle(0, 0, Width - 1, Height - 1)
            Rellenar(e.Graphics, r, _fillColor, _fillColor, False, Math.Min(FillOpacity, CInt(_fillColor.A)))
            If Border <> BorderType.None Then
                Using p As New Pen(BorderColor)
                    If Border = BorderType.Left Then
                        e.Graphics.DrawLine(p, 0, 0, 0, r.Bottom)
                    ElseIf Border = BorderType.Bottom Then
                        e.Graphics.DrawLine(p, 0, r.Bottom, r.Right, r.Bottom)
                    Else
                        e.Graphics.DrawRectangle(p, r)
                    End If
                End Using
            End If
            If _image IsNot Nothing Then
                Dim x As Integer = (Width - _image.Width) \ 2
                If ImageAlign = ImageAlignments.MiddleLeft Then x = 0
                e.Graphics.DrawImage(_image, x, (Height - _image.Height) \ 2, _image.Width, _image.Height)
            End If
            Using formato As New StringFormat()
                formato.Alignment = TextAlign
                formato.LineAlignment = StringAlignment.Center
                Using b As New SolidBrush(ForeColor)
                    e.Graphics.DrawString(Text, Font, b, New RectangleF(2, 2, Width - 4, Height - 4), formato)
                End Using
            End Using
        End Sub
    End Class

End Namespace

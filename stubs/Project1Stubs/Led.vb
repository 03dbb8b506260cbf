' Stand-in for the lamp control NationalInstruments.UI.WindowsForms.Led, part of a commercial
' control library that no registry serves. It paints a round lamp: bright when Value is True,
' dark when it is False.

Namespace NationalInstruments.UI
    Public Enum LedStyle
        Round3D
    End Enum
End Namespace

Namespace NationalInstruments.UI.WindowsForms
    Public Class Led
        Inherits Control
        Implements ISupportInitialize

        Private lit As Boolean

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property LedStyle As Global.NationalInstruments.UI.LedStyle

        Public Property Value As Boolean
            Get
                Return lit
            End Get
            Set(ByVal value As Boolean)
                lit = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim lamp As New Rectangle(1, 1, Width - 3, Height - 3)
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using fill As New SolidBrush(If(lit, Color.Lime, Color.DarkGreen))
                e.Graphics.FillEllipse(fill, lamp)
            End Using
            e.Graphics.DrawEllipse(Pens.Black, lamp)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

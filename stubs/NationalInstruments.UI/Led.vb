' Stand-in for the NI Measurement Studio Windows Forms controls: a round indicator, lit in
' OnColor when Value is True and dark when it is False.
Namespace NationalInstruments.UI.WindowsForms

    ''' <summary>
    ''' The dark shade is fixed here at a quarter of each OnColor channel. The Measurement Studio
    ''' Led takes its off colour from its own OffColor property instead.
    ''' </summary>
    Public Class Led
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private m_Value As Boolean
        Private m_OnColor As Color = Color.Lime

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Value() As Boolean
            Get
                Return m_Value
            End Get
            Set(ByVal value As Boolean)
                m_Value = value
                Invalidate()
            End Set
        End Property

        Public Property OnColor() As Color
            Get
                Return m_OnColor
            End Get
            Set(ByVal value As Color)
                m_OnColor = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim lamp As Rectangle = Rectangle.Inflate(ClientRectangle, -3, -3)
            Dim shade As Color = If(m_Value, m_OnColor, Color.FromArgb(m_OnColor.R \ 4, m_OnColor.G \ 4, m_OnColor.B \ 4))
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using lampBrush As New SolidBrush(shade)
                e.Graphics.FillEllipse(lampBrush, lamp)
            End Using
            e.Graphics.DrawEllipse(SystemPens.ControlDarkDark, lamp)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace

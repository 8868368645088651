' Stand-in for the NI Measurement Studio Windows Forms controls: a two-state switch that a click
' flips. It draws its caption above a slot whose lever stands green at the top (or right) when on
' and grey at the bottom (or left) when off.
Namespace NationalInstruments.UI.WindowsForms

    Public Class Switch
        Inherits Control
        Implements System.ComponentModel.ISupportInitialize

        Private m_Value As Boolean
        Private m_Caption As String = ""
        Private m_CaptionBackColor As Color = SystemColors.Control
        Private m_CaptionForeColor As Color = SystemColors.ControlText
        Private m_CaptionPosition As NationalInstruments.UI.CaptionPosition = NationalInstruments.UI.CaptionPosition.Top

        Public Event StateChanged(ByVal sender As Object, ByVal e As NationalInstruments.UI.ActionEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property Value() As Boolean
            Get
                Return m_Value
            End Get
            Set(ByVal value As Boolean)
                If value <> m_Value Then
                    m_Value = value
                    Invalidate()
                    RaiseEvent StateChanged(Me, New NationalInstruments.UI.ActionEventArgs())
                End If
            End Set
        End Property

        Public Property Caption() As String
            Get
                Return m_Caption
            End Get
            Set(ByVal value As String)
                m_Caption = value
                Invalidate()
            End Set
        End Property

        Public Property CaptionBackColor() As Color
            Get
                Return m_CaptionBackColor
            End Get
            Set(ByVal value As Color)
                m_CaptionBackColor = value
                Invalidate()
            End Set
        End Property

        Public Property CaptionForeColor() As Color
            Get
                Return m_CaptionForeColor
            End Get
            Set(ByVal value As Color)
                m_CaptionForeColor = value
                Invalidate()
            End Set
        End Property

        Public Property CaptionPosition() As NationalInstruments.UI.CaptionPosition
            Get
                Return m_CaptionPosition
            End Get
            Set(ByVal value As NationalInstruments.UI.CaptionPosition)
                m_CaptionPosition = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            Value = Not Value
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim body As Rectangle = ClientRectangle

            ' The caption is always drawn above the switch here, whatever CaptionPosition holds.
            ' The Measurement Studio switch places the caption on the side that property names.
            If m_Caption <> "" Then
                Dim band As New Rectangle(0, 0, Width, Font.Height + 4)
                Using back As New SolidBrush(m_CaptionBackColor)
                    g.FillRectangle(back, band)
                End Using
                TextRenderer.DrawText(g, m_Caption, Font, band, m_CaptionForeColor, TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
                body = New Rectangle(0, band.Height + 2, Width, Height - band.Height - 2)
            End If

            ' The slot, with the lever in the half that shows the state: top or right for on.
            Dim slot As Rectangle = Rectangle.Inflate(body, -Math.Max(2, body.Width \ 6), -2)
            Dim lever As Rectangle
            ' Orientation follows the control's shape here. The Measurement Studio switch draws
            ' whatever layout its SwitchStyle property selects.
            If slot.Width > slot.Height Then
                slot = Rectangle.Inflate(body, -2, -Math.Max(2, body.Height \ 6))
                lever = New Rectangle(If(m_Value, slot.Right - slot.Width \ 2, slot.Left), slot.Top, slot.Width \ 2, slot.Height)
            Else
                lever = New Rectangle(slot.Left, If(m_Value, slot.Top, slot.Bottom - slot.Height \ 2), slot.Width, slot.Height \ 2)
            End If
            g.FillRectangle(SystemBrushes.ControlLightLight, slot)
            g.DrawRectangle(SystemPens.ControlDarkDark, slot)
            Using leverBrush As New SolidBrush(If(m_Value, Color.LimeGreen, Color.DimGray))
                g.FillRectangle(leverBrush, lever)
            End Using
            g.DrawRectangle(SystemPens.ControlDarkDark, lever)
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

End Namespace

' Stand-in for the NationalInstruments.UI Windows Forms controls (Measurement Studio), which are
' outside code that can't be had here: Gauge, Tank, Slide, Switch and LedArray with the members
' the program's designer code and handlers use, drawn plainly with GDI+.
Imports System.ComponentModel
Imports System.Collections.ObjectModel
Imports System.Drawing.Drawing2D

Namespace Global.NationalInstruments.UI

    Public Class Range
        Public Sub New(ByVal minimum As Double, ByVal maximum As Double)
            Me.Minimum = minimum
            Me.Maximum = maximum
        End Sub
        Public ReadOnly Property Minimum As Double
        Public ReadOnly Property Maximum As Double
    End Class

    ''' <summary>Angles in degrees, counterclockwise from three o'clock.</summary>
    Public Class Arc
        Public Sub New(ByVal startAngle As Single, ByVal sweepAngle As Single)
            Me.StartAngle = startAngle
            Me.SweepAngle = sweepAngle
        End Sub
        Public ReadOnly Property StartAngle As Single
        Public ReadOnly Property SweepAngle As Single
    End Class

    Public Enum FormatStringMode
        Numeric
    End Enum

    Public Class FormatString
        Public Sub New(ByVal mode As FormatStringMode, ByVal format As String)
            ' The mode argument is dropped in this stub, unlike the NationalInstruments.UI
            ' FormatString, which keeps it.
            Me.Format = format
        End Sub
        Public ReadOnly Property Format As String
    End Class

    Public Class NumericFormatMode
        Private Sub New(ByVal format As String)
            Me.Format = format
        End Sub
        Public ReadOnly Property Format As String
        Public Shared Function CreateGenericMode(ByVal format As String) As NumericFormatMode
            Return New NumericFormatMode(format)
        End Function
    End Class

    Public Enum CaptionPosition
        Top
        Bottom
        Left
        Right
    End Enum

    Public Enum LedStyle
        Round
        Round3D
        Square
    End Enum

    Public Enum SwitchStyle
        PushButton
        HorizontalRocker3D
    End Enum

    Public Class ActionEventArgs
        Inherits EventArgs
    End Class

    Public Class AfterChangeNumericValueEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>A mark on a scale; its owner is redrawn when it changes.</summary>
    Public Class ScaleCustomDivision
        Friend Owner As Control
        Private _value As Double
        Private _tickVisible As Boolean = True
        Public Property LineWidth As Single = 1.0!
        Public Property TickColor As Color = Color.Black
        Public Property Value As Double
            Get
                Return _value
            End Get
            Set(ByVal value As Double)
                _value = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property
        Public Property TickVisible As Boolean
            Get
                Return _tickVisible
            End Get
            Set(ByVal value As Boolean)
                _tickVisible = value
                If Owner IsNot Nothing Then Owner.Invalidate()
            End Set
        End Property
    End Class

    Public Class ScaleCustomDivisionCollection
        Inherits Collection(Of ScaleCustomDivision)
        Private ReadOnly _owner As Control
        Friend Sub New(ByVal owner As Control)
            _owner = owner
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal division As ScaleCustomDivision)
            division.Owner = _owner
            MyBase.InsertItem(index, division)
            _owner.Invalidate()
        End Sub
        Public Sub AddRange(ByVal items As ScaleCustomDivision())
            For Each division In items
                Add(division)
            Next
        End Sub
    End Class

    Public Class ScaleRangeFillStyle
        Friend ReadOnly FillColor As Color
        Private Sub New(ByVal fillColor As Color)
            Me.FillColor = fillColor
        End Sub
        Public Shared Function CreateGradientStyle(ByVal startColor As Color, ByVal endColor As Color, ByVal position As Double) As ScaleRangeFillStyle
            ' Only the end color is kept in this stub, so range fills are drawn in one color. The
            ' library's gradient style blends from the start color to the end color at the given
            ' position.
            Return New ScaleRangeFillStyle(endColor)
        End Function
    End Class

    Public Class ScaleRangeFill
        Public Property Range As Range
        Public Property Style As ScaleRangeFillStyle
    End Class

End Namespace

Namespace Global.NationalInstruments.UI.WindowsForms

    ''' <summary>A control showing a value within its Range under its Caption.</summary>
    Public MustInherit Class NumericPointer
        Inherits Control
        Implements ISupportInitialize

        Private _value As Double
        Private _caption As String = ""
        Private _range As New Range(0, 10)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Property CaptionPosition As CaptionPosition
        Public Property ToolTipFormat As FormatString
        Public Property EditRangeNumericFormatMode As NumericFormatMode

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(ByVal value As String)
                _caption = value
                Invalidate()
            End Set
        End Property

        Public Property Range As Range
            Get
                Return _range
            End Get
            Set(ByVal value As Range)
                _range = value
                Invalidate()
            End Set
        End Property

        Public Property Value As Double
            Get
                Return _value
            End Get
            Set(ByVal value As Double)
                If value = _value Then Return
                _value = value
                Invalidate()
                OnAfterChangeValue()
            End Set
        End Property

        Protected Overridable Sub OnAfterChangeValue()
        End Sub

        ''' <summary>Where Value lies in the Range, from 0 to 1.</summary>
        Protected Function Fraction(ByVal v As Double) As Double
            If Range.Maximum = Range.Minimum Then Return 0
            Return Math.Max(0, Math.Min(1, (v - Range.Minimum) / (Range.Maximum - Range.Minimum)))
        End Function

        Protected Function ValueText() As String
            Dim format As String = "0.##"
            If EditRangeNumericFormatMode IsNot Nothing Then format = EditRangeNumericFormatMode.Format
            Return Value.ToString(format)
        End Function

        Protected Sub DrawCaption(ByVal g As Graphics)
            Using brush As New SolidBrush(ForeColor)
                g.DrawString(Caption, Font, brush, 0, 0)
            End Using
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public MustInherit Class RadialNumericPointer
        Inherits NumericPointer

        Public Property ScaleArc As New Arc(225, -270)
        Public ReadOnly Property RangeFills As New List(Of ScaleRangeFill)

        Private Function PointAt(ByVal center As PointF, ByVal radius As Single, ByVal v As Double) As PointF
            Dim angle As Double = (ScaleArc.StartAngle + ScaleArc.SweepAngle * Fraction(v)) * Math.PI / 180
            Return New PointF(center.X + radius * CSng(Math.Cos(angle)), center.Y - radius * CSng(Math.Sin(angle)))
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.SmoothingMode = SmoothingMode.AntiAlias
            DrawCaption(g)
            Dim top As Single = Font.Height + 2
            Dim radius As Single = Math.Max(10, Math.Min(Width, Height - top) / 2.0! - 4)
            Dim center As New PointF(Width / 2.0!, top + radius + 2)
            g.DrawEllipse(Pens.Gray, center.X - radius, center.Y - radius, 2 * radius, 2 * radius)
            For Each fill In RangeFills
                Dim fillColor As Color = If(fill.Style Is Nothing, Color.LimeGreen, fill.Style.FillColor)
                Using pen As New Pen(fillColor, 5)
                    For v As Double = fill.Range.Minimum To fill.Range.Maximum Step (Range.Maximum - Range.Minimum) / 100
                        g.DrawLine(pen, PointAt(center, radius - 6, v), PointAt(center, radius - 1, v))
                    Next
                End Using
            Next
            For i As Integer = 0 To 10
                Dim v As Double = Range.Minimum + (Range.Maximum - Range.Minimum) * i / 10
                g.DrawLine(Pens.Black, PointAt(center, radius - 8, v), PointAt(center, radius, v))
            Next
            Using small As New Font(Font.FontFamily, 7)
                g.DrawString(Range.Minimum.ToString("0.##"), small, Brushes.Black, PointAt(center, radius - 22, Range.Minimum))
                g.DrawString(Range.Maximum.ToString("0.##"), small, Brushes.Black, PointAt(center, radius - 22, Range.Maximum))
            End Using
            Using needle As New Pen(Color.Red, 2)
                g.DrawLine(needle, center, PointAt(center, radius - 10, Value))
            End Using
            Dim text As String = ValueText()
            Dim size As SizeF = g.MeasureString(text, Font)
            g.DrawString(text, Font, Brushes.Black, center.X - size.Width / 2, center.Y + radius / 3)
        End Sub
    End Class

    Public Class Gauge
        Inherits RadialNumericPointer
    End Class

    Public Class Tank
        Inherits NumericPointer

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            DrawCaption(e.Graphics)
            Dim top As Integer = Font.Height + 4
            Dim body As New Rectangle(Width \ 4, top, Width \ 2, Height - top - Font.Height - 6)
            Dim level As Integer = CInt(body.Height * Fraction(Value))
            e.Graphics.FillRectangle(If(Enabled, Brushes.SteelBlue, Brushes.LightGray), body.X, body.Bottom - level, body.Width, level)
            e.Graphics.DrawRectangle(Pens.Black, body)
            e.Graphics.DrawString(ValueText(), Font, Brushes.Black, body.X, body.Bottom + 2)
        End Sub
    End Class

    ''' <summary>A vertical slide the user drags; AfterChangeValue follows every change of Value.</summary>
    Public Class Slide
        Inherits NumericPointer

        Public Event AfterChangeValue(ByVal sender As Object, ByVal e As AfterChangeNumericValueEventArgs)

        Public ReadOnly Property CustomDivisions As ScaleCustomDivisionCollection

        Public Sub New()
            CustomDivisions = New ScaleCustomDivisionCollection(Me)
        End Sub

        Protected Overrides Sub OnAfterChangeValue()
            RaiseEvent AfterChangeValue(Me, New AfterChangeNumericValueEventArgs())
        End Sub

        Private Function Track() As Rectangle
            Dim top As Integer = Font.Height + 8
            Return New Rectangle(Width \ 2 - 3, top, 6, Height - top - Font.Height - 10)
        End Function

        Private Function YOf(ByVal v As Double) As Integer
            Dim t As Rectangle = Track()
            Return t.Bottom - CInt(t.Height * Fraction(v))
        End Function

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            MoveTo(e.Y)
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If e.Button = MouseButtons.Left Then MoveTo(e.Y)
        End Sub

        Private Sub MoveTo(ByVal y As Integer)
            Dim t As Rectangle = Track()
            Dim f As Double = Math.Max(0, Math.Min(1, (t.Bottom - y) / CDbl(t.Height)))
            Value = Math.Round(Range.Minimum + f * (Range.Maximum - Range.Minimum))
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            DrawCaption(g)
            Dim t As Rectangle = Track()
            g.FillRectangle(Brushes.LightGray, t)
            g.DrawRectangle(Pens.Gray, t)
            Using small As New Font(Font.FontFamily, 7)
                g.DrawString(Range.Maximum.ToString(), small, Brushes.Black, t.Right + 14, t.Top - 6)
                g.DrawString(Range.Minimum.ToString(), small, Brushes.Black, t.Right + 14, t.Bottom - 6)
            End Using
            For Each division In CustomDivisions
                If division.TickVisible Then
                    Using pen As New Pen(division.TickColor, division.LineWidth)
                        g.DrawLine(pen, t.Left - 12, YOf(division.Value), t.Left - 2, YOf(division.Value))
                    End Using
                End If
            Next
            Dim thumb As New Rectangle(t.Left - 8, YOf(Value) - 4, t.Width + 16, 8)
            g.FillRectangle(If(Enabled, Brushes.RoyalBlue, Brushes.DarkGray), thumb)
            g.DrawString(ValueText() & " %", Font, Brushes.Black, 0, t.Bottom + 4)
        End Sub
    End Class

    ''' <summary>An on/off switch that toggles on a click and raises StateChanged.</summary>
    Public Class Switch
        Inherits Control
        Implements ISupportInitialize

        Private _value As Boolean

        Public Event StateChanged(ByVal sender As Object, ByVal e As ActionEventArgs)

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Property Caption As String = ""
        Public Property OnColor As Color = Color.Lime
        Public Property SwitchStyle As SwitchStyle

        Public Property Value As Boolean
            Get
                Return _value
            End Get
            Set(ByVal value As Boolean)
                If value = _value Then Return
                _value = value
                Invalidate()
                RaiseEvent StateChanged(Me, New ActionEventArgs())
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            Value = Not Value
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim g As Graphics = e.Graphics
            g.DrawString(Caption, Font, Brushes.Black, 0, 0)
            Dim body As New Rectangle(4, Font.Height + 4, Width - 9, Height - Font.Height - 9)
            Using brush As New SolidBrush(If(Value, OnColor, Color.DarkGray))
                g.FillRectangle(brush, body)
            End Using
            g.DrawRectangle(Pens.Black, body)
            Dim text As String = If(Value, "EIN", "AUS")
            Dim size As SizeF = g.MeasureString(text, Font)
            g.DrawString(text, Font, Brushes.Black, body.X + (body.Width - size.Width) / 2, body.Y + (body.Height - size.Height) / 2)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class Led
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>
        ''' LedStyle is stored but never used in drawing in this stub. LedArray always paints round
        ''' lamps, unlike the library, where the style sets the lamp shape.
        ''' </summary>
        Public Property LedStyle As LedStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A column of lamps, one for each value that SetValues gets.</summary>
    Public Class LedArray
        Inherits Control

        Private _values As Boolean() = New Boolean() {}

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        ''' <summary>
        ''' Changes to ItemTemplate do not affect the lamps drawn in this stub. In the library, the
        ''' template sets the look of every lamp in the array.
        ''' </summary>
        Public ReadOnly Property ItemTemplate As New Led

        Public Sub SetValues(ByVal values As Boolean())
            _values = CType(values.Clone(), Boolean())
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            e.Graphics.SmoothingMode = SmoothingMode.AntiAlias
            For i As Integer = 0 To _values.Length - 1
                Dim lamp As New Rectangle(2, 2 + i * 24, 18, 18)
                e.Graphics.FillEllipse(If(_values(i), Brushes.Lime, Brushes.DarkGreen), lamp)
                e.Graphics.DrawEllipse(Pens.Black, lamp)
            Next
        End Sub
    End Class

End Namespace

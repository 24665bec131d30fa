' Stand-in for the Measurement Studio ActiveX numeric edit (AxCWUIControlsLib.AxCWNumEdit), which
' is outside code that can't be had here and which Mono could not host: a plain numeric edit with
' Value, Minimum, Maximum and OcxState that raises ValueChanged on every change of Value.
Namespace Global.AxCWUIControlsLib

    Public Class _DCWNumEditEvents_ValueChangedEvent
        Public value As Object
        Public previousValue As Object

        Public Sub New(ByVal value As Object, ByVal previousValue As Object)
            Me.value = value
            Me.previousValue = previousValue
        End Sub
    End Class

    Public Class AxCWNumEdit
        Inherits NumericUpDown

        Private _previous As Double

        Public Shadows Event ValueChanged(ByVal sender As Object, ByVal e As _DCWNumEditEvents_ValueChangedEvent)

        Public Sub New()
            DecimalPlaces = 2
            MyBase.Maximum = 65535
        End Sub

        ''' <summary>Kept for the designer code; the ActiveX state has no meaning here.</summary>
        Public Property OcxState As AxHost.State

        ''' <summary>A value outside Minimum and Maximum is coerced to the range.</summary>
        Public Shadows Property Value As Double
            Get
                Return CDbl(MyBase.Value)
            End Get
            Set(ByVal value As Double)
                MyBase.Value = CDec(Math.Max(Minimum, Math.Min(Maximum, value)))
            End Set
        End Property

        Public Shadows Property Minimum As Double
            Get
                Return CDbl(MyBase.Minimum)
            End Get
            Set(ByVal value As Double)
                MyBase.Minimum = CDec(value)
            End Set
        End Property

        Public Shadows Property Maximum As Double
            Get
                Return CDbl(MyBase.Maximum)
            End Get
            Set(ByVal value As Double)
                MyBase.Maximum = CDec(value)
            End Set
        End Property

        Protected Overrides Sub OnValueChanged(ByVal e As EventArgs)
            MyBase.OnValueChanged(e)
            RaiseEvent ValueChanged(Me, New _DCWNumEditEvents_ValueChangedEvent(Value, _previous))
            _previous = Value
        End Sub
    End Class

End Namespace

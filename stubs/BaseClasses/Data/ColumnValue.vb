' Stands in for the original BaseClasses framework, which no package registry serves: the value
' of one column of a record, with the conversions the records call.
Imports System.Globalization

Namespace Data

    ''' <summary>A column's value, or no value (Nothing, shown as empty text).</summary>
    <Serializable()> Public Class ColumnValue
        Private ReadOnly _value As Object

        Public Sub New()
        End Sub
        Public Sub New(ByVal value As String)
            _value = value
        End Sub
        Public Sub New(ByVal value As Double)
            _value = CDec(value)
        End Sub
        Public Sub New(ByVal value As Decimal)
            _value = value
        End Sub
        Public Sub New(ByVal value As Long)
            _value = value
        End Sub
        Public Sub New(ByVal value As Boolean)
            _value = value
        End Sub
        Public Sub New(ByVal value As DateTime)
            _value = value
        End Sub
        Friend Sub New(ByVal value As Object, ByVal raw As Boolean)
            _value = value
        End Sub

        Public ReadOnly Property Value As Object
            Get
                Return _value
            End Get
        End Property

        Public ReadOnly Property IsNull As Boolean
            Get
                Return _value Is Nothing
            End Get
        End Property

        Public Overrides Function ToString() As String
            If _value Is Nothing Then Return ""
            If TypeOf _value Is DateTime Then
                Dim d As DateTime = DirectCast(_value, DateTime)
                Return If(d.TimeOfDay = TimeSpan.Zero, d.ToString("d", CultureInfo.CurrentCulture), d.ToString("g", CultureInfo.CurrentCulture))
            End If
            Return Convert.ToString(_value, CultureInfo.CurrentCulture)
        End Function

        Public Function ToInt16() As Short
            If _value Is Nothing Then Return 0
            Return Convert.ToInt16(_value, CultureInfo.CurrentCulture)
        End Function

        Public Function ToInt32() As Integer
            If _value Is Nothing Then Return 0
            Return Convert.ToInt32(_value, CultureInfo.CurrentCulture)
        End Function

        Public Function ToBoolean() As Boolean
            If _value Is Nothing Then Return False
            Return Convert.ToBoolean(_value, CultureInfo.CurrentCulture)
        End Function

        Public Function ToDateTime() As DateTime
            If _value Is Nothing Then Return DateTime.MinValue
            Return Convert.ToDateTime(_value, CultureInfo.CurrentCulture)
        End Function
    End Class

End Namespace

' Stands in for the original BaseClasses framework, which no package registry serves: the
' column classes that a table definition is made of, read from the definition XML.
Imports System.Globalization

Namespace Data

    ''' <summary>The foreign key a column declares: the table class, its key column and the column shown for it.</summary>
    Public Class ForeignKey
        Public Property Name As String
        Public Property TableClassName As String
        Public Property ColumnName As String
        Public Property DisplayColumnName As String
    End Class

    ''' <summary>One column of a table: its names, its type and the rules the definition gives it.</summary>
    Public MustInherit Class BaseColumn
        Public Property Name As String
        Public Property InternalName As String
        Public Property UIName As String
        Public Property DBType As String
        Public Property Length As Integer
        Public Property IsRequired As Boolean
        Public Property IsPrimaryKey As Boolean
        Public Property ColumnIndex As Integer
        Public Property ForeignKey As ForeignKey

        ''' <summary>The name that where texts and sort orders use for this column.</summary>
        Public ReadOnly Property UniqueName As String
            Get
                Return Name
            End Get
        End Property

        ''' <summary>Turns text typed by a user into the column's value; empty text is no value. Throws FormatException on text that is not of the column's type.</summary>
        Public Overridable Function Parse(ByVal text As String) As Object
            If text Is Nothing OrElse text.Trim() = "" Then Return Nothing
            Return text
        End Function

        ''' <summary>Turns what the database returns into the column's .NET type.</summary>
        Public Overridable Function FromDatabase(ByVal value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
            Return Convert.ToString(value, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>Turns the column's value into what the database stores.</summary>
        Public Overridable Function ToDatabase(ByVal value As Object) As Object
            Return value
        End Function

        Public Overridable Function ToDisplayString(ByVal value As ColumnValue) As String
            If value Is Nothing Then Return ""
            Return value.ToString()
        End Function

        Protected Function Refuse(ByVal text As String, ByVal what As String) As FormatException
            Return New FormatException(String.Format("{0}: '{1}' is not {2}.", UIName, text, what))
        End Function
    End Class

    Public Class StringColumn
        Inherits BaseColumn
    End Class

    Public Class ClobColumn
        Inherits BaseColumn
    End Class

    Public Class NumberColumn
        Inherits BaseColumn

        Private ReadOnly Property IsWhole As Boolean
            Get
                Return DBType IsNot Nothing AndAlso DBType.ToLowerInvariant().Contains("int")
            End Get
        End Property

        Public Overrides Function Parse(ByVal text As String) As Object
            If text Is Nothing OrElse text.Trim() = "" Then Return Nothing
            Dim d As Decimal
            If Not Decimal.TryParse(text.Trim(), NumberStyles.Number, CultureInfo.CurrentCulture, d) AndAlso
               Not Decimal.TryParse(text.Trim(), NumberStyles.Number, CultureInfo.InvariantCulture, d) Then
                Throw Refuse(text, "a number")
            End If
            If IsWhole Then
                If d <> Decimal.Truncate(d) Then Throw Refuse(text, "a whole number")
                If d < Integer.MinValue OrElse d > Integer.MaxValue Then Throw Refuse(text, String.Format(CultureInfo.CurrentCulture, "a whole number from {0} to {1}", Integer.MinValue, Integer.MaxValue))
                Return CLng(d)
            End If
            Return d
        End Function

        Public Overrides Function FromDatabase(ByVal value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
            If IsWhole Then Return Convert.ToInt64(value, CultureInfo.InvariantCulture)
            Return Convert.ToDecimal(value, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>A whole number is stored as the int its column holds: a fraction as the whole number it is read back as; one outside the int range throws OverflowException.</summary>
        Public Overrides Function ToDatabase(ByVal value As Object) As Object
            If value Is Nothing OrElse Not IsWhole Then Return value
            Return Convert.ToInt32(value, CultureInfo.InvariantCulture)
        End Function
    End Class

    Public Class DateColumn
        Inherits BaseColumn

        Public Overrides Function Parse(ByVal text As String) As Object
            If text Is Nothing OrElse text.Trim() = "" Then Return Nothing
            Dim d As DateTime
            If DateTime.TryParse(text.Trim(), CultureInfo.CurrentCulture, DateTimeStyles.None, d) OrElse
               DateTime.TryParse(text.Trim(), CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            Throw Refuse(text, "a date")
        End Function

        Public Overrides Function FromDatabase(ByVal value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
            If TypeOf value Is DateTime Then Return value
            Return DateTime.Parse(Convert.ToString(value, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)
        End Function
    End Class

    Public Class BooleanColumn
        Inherits BaseColumn

        Public Overrides Function Parse(ByVal text As String) As Object
            If text Is Nothing OrElse text.Trim() = "" Then Return Nothing
            Select Case text.Trim().ToLowerInvariant()
                Case "true", "yes", "on", "1"
                    Return True
                Case "false", "no", "off", "0"
                    Return False
            End Select
            Throw Refuse(text, "yes or no")
        End Function

        Public Overrides Function FromDatabase(ByVal value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
            Return Convert.ToBoolean(value, CultureInfo.InvariantCulture)
        End Function

        Public Overrides Function ToDisplayString(ByVal value As ColumnValue) As String
            If value Is Nothing OrElse value.IsNull Then Return ""
            Return If(value.ToBoolean(), "Yes", "No")
        End Function
    End Class

    ''' <summary>The columns of a table in definition order, found by index or by any of their names.</summary>
    Public Class ColumnList
        Inherits List(Of BaseColumn)

        Default Public Overloads ReadOnly Property Item(ByVal name As String) As BaseColumn
            Get
                Return GetByAnyName(name)
            End Get
        End Property

        ''' <summary>The column whose name, internal name or UI name is the given one (case ignored), or Nothing.</summary>
        Public Function GetByAnyName(ByVal name As String) As BaseColumn
            For Each c As BaseColumn In Me
                If String.Equals(c.Name, name, StringComparison.OrdinalIgnoreCase) OrElse
                   String.Equals(c.InternalName, name, StringComparison.OrdinalIgnoreCase) OrElse
                   String.Equals(c.UIName, name, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function
    End Class

End Namespace

Imports System.ComponentModel
Imports System.Globalization

'Mono's Binding reads a bound box's text back through the column type's TypeConverter, which takes neither the
'thousands separators of the amounts the screens show ("1,500.00") nor an empty box. Registered once at start-up
'(Main.Load), these read an amount as the screens show it and an empty amount, key or date box as no value. A text
'that is not an amount is read as no value too, so that the screen's own check decides when the box is left.
Public Class AmountTextConverter
    Inherits DecimalConverter

    Public Shared Sub Register()
        TypeDescriptor.AddAttributes(GetType(Decimal), New TypeConverterAttribute(GetType(AmountTextConverter)))
        TypeDescriptor.AddAttributes(GetType(Long), New TypeConverterAttribute(GetType(KeyTextConverter)))
        TypeDescriptor.AddAttributes(GetType(Date), New TypeConverterAttribute(GetType(DateTextConverter)))
    End Sub

    Public Overrides Function ConvertFrom(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object) As Object
        If Not TypeOf value Is String Then Return MyBase.ConvertFrom(context, culture, value)
        Dim amount As Decimal
        If Not Decimal.TryParse(value, NumberStyles.Currency, If(culture, CultureInfo.CurrentCulture), amount) Then Return DBNull.Value
        Return amount
    End Function
End Class

Public Class KeyTextConverter
    Inherits Int64Converter

    Public Overrides Function ConvertFrom(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object) As Object
        If TypeOf value Is String AndAlso Trim(value) = "" Then Return DBNull.Value
        Return MyBase.ConvertFrom(context, culture, value)
    End Function
End Class

Public Class DateTextConverter
    Inherits DateTimeConverter

    Public Overrides Function ConvertFrom(ByVal context As ITypeDescriptorContext, ByVal culture As CultureInfo, ByVal value As Object) As Object
        If TypeOf value Is String AndAlso Trim(value) = "" Then Return DBNull.Value
        Return MyBase.ConvertFrom(context, culture, value)
    End Function
End Class

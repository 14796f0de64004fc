''' <summary>
''' Checks the text typed in the numeric boxes of the forms.
''' </summary>
Public Class Validar

    ''' <summary>
    ''' True for an unsigned decimal number written in the current culture; False for "" or any other text.
    ''' </summary>
    Public Function valida_numeric(ByVal texto As String) As Boolean
        Dim valor As Decimal
        Return Decimal.TryParse(texto, Globalization.NumberStyles.AllowDecimalPoint, Globalization.CultureInfo.CurrentCulture, valor)
    End Function

    ''' <summary>
    ''' True for an integer with an optional leading minus; False for "" or any other text.
    ''' </summary>
    Public Function valida_num_neg(ByVal texto As String) As Boolean
        Dim valor As Integer
        Return Integer.TryParse(texto, Globalization.NumberStyles.AllowLeadingSign, Globalization.CultureInfo.CurrentCulture, valor) AndAlso Not texto.StartsWith("+")
    End Function

    ''' <summary>
    ''' The number written in the current culture; 0 for "" or any other text.
    ''' </summary>
    Public Function valor_numerico(ByVal texto As String) As Double
        Dim valor As Double
        Double.TryParse(texto, valor)
        Return valor
    End Function

End Class

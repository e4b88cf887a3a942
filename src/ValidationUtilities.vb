Imports System.Globalization
Imports System.Text.RegularExpressions

''' <summary>
''' Input checks shared by the setup, report and e-mail screens. Each returns a plain Boolean and
''' shows nothing; the callers prepare and show their own messages.
''' </summary>
Public Module ValidationUtilities

    ''' <summary>True for Nothing, "" or only blanks.</summary>
    Public Function f_IsStringEmpty(ByVal strIn As String) As Boolean
        Return Len(Trim(strIn)) = 0
    End Function

    ''' <summary>True when the text holds one valid e-mail address.</summary>
    Public Function f_IsValidEmail(ByVal strIn As String) As Boolean
        Return Regex.IsMatch(Trim(strIn), "^[\w!#$%&'*+/=?^`{|}~-]+(\.[\w!#$%&'*+/=?^`{|}~-]+)*@([A-Za-z0-9]([A-Za-z0-9-]*[A-Za-z0-9])?\.)+[A-Za-z]{2,}$")
    End Function

    ''' <summary>True when the text is one digit.</summary>
    Public Function f_IsValidID1d(ByVal strIn As String) As Boolean
        Return Regex.IsMatch(strIn & "", "^[0-9]$")
    End Function

    ''' <summary>True when the text is exactly three digits, "000" too.</summary>
    Public Function f_IsValidID3d(ByVal strIn As String) As Boolean
        Return Regex.IsMatch(strIn & "", "^[0-9]{3}$")
    End Function

    ''' <summary>True for a whole number below zero, or text that is no whole number ("1,000" is one).</summary>
    Public Function f_IsLessThanZeroInt(ByVal strIn As String) As Boolean
        Dim v_Value As Integer
        If Not Integer.TryParse(Trim(strIn), NumberStyles.Number, CultureInfo.CurrentCulture, v_Value) Then Return True
        Return v_Value < 0
    End Function

    ''' <summary>True for an amount below zero, or text that is no amount ("1,234.50" is one).</summary>
    Public Function f_IsLessThanZeroDec(ByVal strIn As String) As Boolean
        Dim v_Value As Decimal
        If Not Decimal.TryParse(Trim(strIn), NumberStyles.Number Or NumberStyles.AllowCurrencySymbol, CultureInfo.CurrentCulture, v_Value) Then Return True
        Return v_Value < 0
    End Function

    ''' <summary>True for a whole number below one, such as a port of 0, or text that is no whole number.</summary>
    Public Function f_IsLessThanOneInt(ByVal strIn As String) As Boolean
        Dim v_Value As Integer
        If Not Integer.TryParse(Trim(strIn), NumberStyles.Number, CultureInfo.CurrentCulture, v_Value) Then Return True
        Return v_Value < 1
    End Function

    ''' <summary>True when the input holds at least one character other than blanks.</summary>
    Public Function f_IsInputEmpty(ByVal strIn As String) As Boolean
        Return Len(Trim(strIn)) >= 1
    End Function

    ''' <summary>True when the input holds at least two characters other than blanks.</summary>
    Public Function f_IsInputEmpty2(ByVal strIn As String) As Boolean
        Return Len(Trim(strIn)) >= 2
    End Function

End Module

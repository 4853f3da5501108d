' Stand-in for Artinsoft's VB6 upgrade helpers (Artinsoft.VB6.Utils): VB6's Format for the
' number patterns that the program uses, where a space between digit placeholders groups the
' thousands, written with the current culture so that CDbl reads the text back.
Imports System.Globalization

Namespace Artinsoft.VB6.Utils

    Public NotInheritable Class StringsHelper

        Public Shared Function Format(ByVal value As Object, ByVal formatString As String) As String
            Dim number As Double
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If TypeOf value Is String Then
                If Not Double.TryParse(CStr(value), NumberStyles.Any, CultureInfo.CurrentCulture, number) Then Return CStr(value)
            Else
                number = CDbl(value)
            End If
            Dim start As Integer = formatString.IndexOfAny("#0".ToCharArray())
            Dim prefix As String = formatString.Substring(0, Math.Max(start, 0))
            Dim pattern As String = formatString.Substring(prefix.Length)
            If pattern.Contains(" ") Then pattern = pattern.Replace(" ", "").Insert(1, ",")
            Return prefix & number.ToString(pattern, CultureInfo.CurrentCulture)
        End Function

        Public Shared Function ToDoubleSafe(ByVal value As Object) As Double
            Dim number As Double
            If value Is Nothing OrElse IsDBNull(value) Then Return 0
            If Not TypeOf value Is String Then Return CDbl(value)
            If Double.TryParse(CStr(value), NumberStyles.Any, CultureInfo.CurrentCulture, number) Then Return number
            Return 0
        End Function

    End Class

    Public NotInheritable Class DateTimeHelper

        Public Shared Shadows Function ToString(ByVal value As Date) As String
            Return CStr(value)
        End Function

    End Class

End Namespace

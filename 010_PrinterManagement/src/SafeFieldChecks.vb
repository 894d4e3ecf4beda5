' Reads loosely typed values, such as database fields, into Integer, String or Boolean, turning
' DBNull, Nothing, empty text and failed conversions into 0, empty string or False, so callers
' never get an exception.
Option Explicit On

Module SafeFieldChecks

    Public Function SafeIntegerValue(ByVal InInteger As Object) As Integer
        SafeIntegerValue = 0
        Try
            If IsDBNull(InInteger) Then Return 0
            ' CStr throws on objects that cannot become text, and the Catch turns that into 0;
            ' "abc" also gives 0, while "42" gives 42 and 3.7 rounds to 4.
            If InInteger Is Nothing OrElse String.IsNullOrEmpty(CStr(InInteger)) Then Return 0
            Return Convert.ToInt32(InInteger)
        Catch ex As Exception
            Return 0
        End Try
    End Function


    Public Function SafeStringValue(ByVal InString As Object) As String
        If IsDBNull(InString) Then
            Return String.Empty
        Else
            If InString Is Nothing Then
                Return String.Empty
            Else
                ' DBNull and Nothing give String.Empty; any other value uses its own string
                ' conversion.
                Return Convert.ToString(InString)
            End If
        End If
    End Function

    Public Function SafeBooleanValue(ByVal InBoolean As Object) As Boolean
        SafeBooleanValue = False
        Try
            If IsDBNull(InBoolean) Then Return False
            If InBoolean Is Nothing OrElse String.IsNullOrEmpty(CStr(InBoolean)) Then Return False
            ' The text "true" or "False" parses in any letter case, a number is True when
            ' non-zero, and text such as "1" or "yes" throws and returns False.
            Return Convert.ToBoolean(InBoolean)
        Catch ex As Exception
            Return False
        End Try
    End Function


End Module

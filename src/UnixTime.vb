''' <summary>
''' Returns whole seconds from 1970-01-01 00:00 to the current Pacific Standard Time wall-clock
''' reading, rounded to an Integer by CInt.
''' </summary>
Public Class UnixTime
    Function unixTime() As Integer
        Dim datenow As DateTime = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DateTime.Now, "Pacific Standard Time")
        Dim timestamp As Integer = CInt((datenow - New DateTime(1970, 1, 1, 0, 0, 0, 0)).TotalSeconds)
        Return timestamp
    End Function


End Class

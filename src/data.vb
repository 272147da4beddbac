'mikatype.sei の1行分の成績: 「点数,練習時間,日付」(例: 1234,00:05:30,2015/07/14)
Public Structure data
    Public score As Integer
    Public time As Date
    Public sdate As Date
End Structure

Public Module seifile
    Function parseline(ByVal line As String) As data
        ' Fields are taken by position as score, time, date; fewer than three fields or
        ' unconvertible text throws instead of returning a partial record.
        Dim f() As String = line.Split(","c)
        Dim result As New data
        result.score = CInt(f(0))
        result.time = CDate(f(1))
        result.sdate = CDate(f(2))
        Return result
    End Function
End Module

' Stand-in for SQL Server: the T-SQL functions and the default collation that SQLite lacks,
' registered with Mono.Data.Sqlite so that every connection of the stand-in has them.
Imports System.Globalization
Imports Mono.Data.Sqlite

''' <summary>Dates as the stand-in keeps them: sortable text 'yyyy-MM-dd HH:mm:ss'.</summary>
Public Module TsqlDates
    Private ReadOnly IsoFormats As String() = {"yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm",
        "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyyMMdd", "yyyyMMdd HH:mm:ss",
        "yyyy.MM.dd", "yyyy.MM.dd HH:mm:ss", "yyyy/MM/dd", "yyyy/MM/dd HH:mm:ss"}
    Private ReadOnly DmyFormats As String() = {"d/M/yyyy", "d/M/yyyy H:mm:ss", "d/M/yyyy H:mm", "d-M-yyyy", "d.M.yyyy"}
    Private ReadOnly MdyFormats As String() = {"M/d/yyyy", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm:ss tt", "M/d/yyyy H:mm"}

    Public Function Format(d As DateTime) As String
        ' Sub-second parts are dropped, so a time of 12:30:45.500 is kept as 12:30:45. SQL
        ' Server's datetime keeps milliseconds.
        Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Reads a value as a date; style is CONVERT's style number (103 = d/m/yyyy, 101 = m/d/yyyy)
    ''' or Nothing. Text that is no date throws, as SQL Server's conversion does.</summary>
    Public Function Parse(value As Object, Optional style As Object = Nothing) As DateTime?
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
        If TypeOf value Is DateTime Then Return CDate(value)
        If TypeOf value Is Long OrElse TypeOf value Is Integer OrElse TypeOf value Is Double Then
            Return New DateTime(1900, 1, 1).AddDays(CDbl(value))
        End If
        Dim s = CStr(value).Trim()
        If s = "" Then Return New DateTime(1900, 1, 1)
        Dim st = 0
        If style IsNot Nothing AndAlso Not TypeOf style Is DBNull Then st = CInt(style)
        Dim d As DateTime
        Dim inv = CultureInfo.InvariantCulture
        If (st = 103 OrElse st = 3 OrElse st = 104 OrElse st = 105) AndAlso
            DateTime.TryParseExact(s, DmyFormats, inv, DateTimeStyles.None, d) Then Return d
        If (st = 101 OrElse st = 1) AndAlso DateTime.TryParseExact(s, MdyFormats, inv, DateTimeStyles.None, d) Then Return d
        If DateTime.TryParseExact(s, IsoFormats, inv, DateTimeStyles.None, d) Then Return d
        If DateTime.TryParse(s, inv, DateTimeStyles.None, d) Then Return d
        If DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
        Throw New FormatException("Conversion failed when converting date and/or time from character string.")
    End Function
End Module

''' <summary>SQL Server's default collation: case-insensitive, trailing spaces ignored.</summary>
<SqliteFunction(Name:="SQL_Latin1_General_CP1_CI_AS", FuncType:=FunctionType.Collation)>
Public Class SqlServerCollation
    Inherits SqliteFunction
    Public Overrides Function Compare(param1 As String, param2 As String) As Integer
        Return CultureInfo.InvariantCulture.CompareInfo.Compare(param1.TrimEnd(" "c), param2.TrimEnd(" "c), CompareOptions.IgnoreCase)
    End Function
End Class

''' <summary>TSQL_DATE(x, style, 'date'|'datetime'): what CONVERT/CAST to a date type become.</summary>
<SqliteFunction(Name:="TSQL_DATE", Arguments:=3, FuncType:=FunctionType.Scalar)>
Public Class TsqlDateFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Dim d = TsqlDates.Parse(args(0), args(1))
        If Not d.HasValue Then Return DBNull.Value
        If String.Equals(CStr(args(2)), "date", StringComparison.OrdinalIgnoreCase) Then Return TsqlDates.Format(d.Value.Date)
        Return TsqlDates.Format(d.Value)
    End Function
End Class

''' <summary>DATENAME(part, x); the rewrite passes the date part as a string.</summary>
<SqliteFunction(Name:="DATENAME", Arguments:=2, FuncType:=FunctionType.Scalar)>
Public Class DateNameFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Dim d = TsqlDates.Parse(args(1))
        If Not d.HasValue Then Return DBNull.Value
        Select Case CStr(args(0)).ToLowerInvariant()
            Case "dw", "weekday" : Return d.Value.DayOfWeek.ToString()
            Case "month", "mm", "m" : Return CultureInfo.InvariantCulture.DateTimeFormat.GetMonthName(d.Value.Month)
            Case "year", "yy", "yyyy" : Return d.Value.Year.ToString()
            Case "quarter", "qq", "q" : Return ((d.Value.Month + 2) \ 3).ToString()
            Case "dayofyear", "dy", "y" : Return d.Value.DayOfYear.ToString()
            Case "day", "dd", "d" : Return d.Value.Day.ToString()
            Case "hour", "hh" : Return d.Value.Hour.ToString()
            Case "minute", "mi", "n" : Return d.Value.Minute.ToString()
            Case "second", "ss", "s" : Return d.Value.Second.ToString()
        End Select
        ' Week, millisecond and other date parts that SQL Server's DATENAME accepts throw here
        ' instead of giving a name.
        Throw New ArgumentException("'" & CStr(args(0)) & "' is not a recognized datename option.")
    End Function
End Class

''' <summary>DATEADD(part, n, x); the rewrite passes the date part as a string.</summary>
<SqliteFunction(Name:="DATEADD", Arguments:=3, FuncType:=FunctionType.Scalar)>
Public Class DateAddFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args As Object()) As Object
        Dim d = TsqlDates.Parse(args(2))
        If Not d.HasValue OrElse TypeOf args(1) Is DBNull Then Return DBNull.Value
        Dim n = CInt(Math.Truncate(CDbl(args(1))))
        Dim r As DateTime
        Select Case CStr(args(0)).ToLowerInvariant()
            Case "year", "yy", "yyyy" : r = d.Value.AddYears(n)
            Case "quarter", "qq", "q" : r = d.Value.AddMonths(3 * n)
            Case "month", "mm", "m" : r = d.Value.AddMonths(n)
            Case "day", "dd", "d", "dayofyear", "dy", "y", "weekday", "dw", "w" : r = d.Value.AddDays(n)
            Case "week", "wk", "ww" : r = d.Value.AddDays(7 * n)
            Case "hour", "hh" : r = d.Value.AddHours(n)
            Case "minute", "mi", "n" : r = d.Value.AddMinutes(n)
            Case "second", "ss", "s" : r = d.Value.AddSeconds(n)
            ' SQL Server's DATEADD accepts millisecond, microsecond and nanosecond, but here they
            ' throw.
            Case Else : Throw New ArgumentException("'" & CStr(args(0)) & "' is not a recognized dateadd option.")
        End Select
        Return TsqlDates.Format(r)
    End Function
End Class

Imports System
Imports VB = Microsoft.VisualBasic
Imports System.Globalization
''' <summary>
''' Every result is built from Integer parts, so leading zeros drop: "05/03/2009" becomes
''' "3/5/2009". Cultures outside both lists get the input back unchanged.
''' </summary>
Public Class TranslateDates

    'use the Dates class IsDayMonthYear function to test which type of date
    'draw to use this function to yank the pieces and rebuild regional settings to US
    Public Function USRegionalDate() As Boolean
        ' True only when the current culture name is exactly "en-US"; every other English culture
        ' gives False.
        USRegionalDate = True
        If System.Globalization.CultureInfo.CurrentCulture.ToString <> "en-US" Then
            USRegionalDate = False
        End If
    End Function
    ''' <summary>
    ''' Only the culture names listed below count as day/month/year; any other name gives False.
    ''' </summary>
    Public Function IsDayMonthYear(ByVal Region) As Boolean
        IsDayMonthYear = False  'default assumption
        'put each of the day, month, year regions here
        If Region = "en-CA" Or Region = "en-AU" Or Region = "en-GB" Or Region = "en-NZ" _
                Or Region = "en-IN" Or Region = "es-MX" Or Region = "es-PR" Then
            IsDayMonthYear = True
        End If
    End Function
    Public Function IsYearMonthDay(ByVal Region) As Boolean
        IsYearMonthDay = False  'default assumption
        'put each of the YYYY MM DD reigions here
        If Region = "en-ZA" Then
            IsYearMonthDay = True
        End If
    End Function
    Public Function MakeUSDate(ByVal DateToChange As String) As String
        ' Any failure, such as fewer than three parts or a part that is not a number, falls back
        ' to the input. Parts after the third are ignored.
        MakeUSDate = DateToChange 'this is the default condition when nothing works
        Dim CurrCulture As String = System.Globalization.CultureInfo.CurrentCulture.ToString
        Dim strDate As String = ""
        Dim intDay As Integer = 0
        Dim intMonth As Integer = 0
        Dim intYear As Integer = 0
        Dim strArray() As String
        If IsDayMonthYear(CurrCulture) Then
            Try
                strDate = DateToChange
                strArray = strDate.Split("/".ToCharArray)
                ' "22/12/2009" becomes "12/22/2009".
                intDay = CInt(strArray(0))
                intMonth = CInt(strArray(1))
                intYear = CInt(strArray(2))
                MakeUSDate = intMonth & "/" & intDay & "/" & intYear
            Catch ex As Exception
                'do nothing
                MakeUSDate = DateToChange
            End Try
        ElseIf IsYearMonthDay(CurrCulture) Then
            Try
                strDate = DateToChange
                strArray = strDate.Split("/".ToCharArray)
                ' "2009/12/22" becomes "12/22/2009".
                intYear = CInt(strArray(0))
                intMonth = CInt(strArray(1))
                intDay = CInt(strArray(2))
                MakeUSDate = intMonth & "/" & intDay & "/" & intYear
            Catch ex As Exception
                'do nothing
                MakeUSDate = DateToChange
            End Try
        End If
    End Function
    Public Function MakeUSDateLongDate(ByVal DateToChange As String) As String
        MakeUSDateLongDate = DateToChange  'when nothing works, give back the original date as a short date
        Dim CurrCulture As String = System.Globalization.CultureInfo.CurrentCulture.ToString
        Dim strDate As String = ""
        Dim intDay As Integer = 0
        Dim intMonth As Integer = 0
        Dim intYear As Integer = 0
        Dim strArray() As String
        Dim strArrayDate() As String
        If IsDayMonthYear(CurrCulture) Then
            Try
                'got to split on the space char first
                strDate = DateToChange
                ' Expects date, time and AM/PM separated by single spaces. A doubled space leaves
                ' an empty piece and shifts the time and AM/PM pieces.
                strArray = strDate.Split(" ".ToCharArray)
                'we now should have the date and time in seperate arrays
                'we now need to get the actual date
                strArrayDate = (strArray(0).Split("/".ToCharArray))
                '[0]=day, [1]=month, [2]=year
                intDay = CInt(strArrayDate(0))
                intMonth = CInt(strArrayDate(1))
                intYear = CInt(strArrayDate(2))

                'see if period in the PM/AM
                If InStr(strDate, ".") > 0 Then
                    ' "p.m." becomes "PM". The test looks at the whole string, so a period with no
                    ' third piece throws and the input comes back unchanged.
                    strArray(2) = Replace(strArray(2), ".", "")
                    strArray(2) = UCase(strArray(2))
                End If

                ' Only en-GB leaves out the third piece, so "22/12/2009 8:57" gives "12/22/2009
                ' 8:57". Other day-first cultures need an AM/PM piece, or the input comes back
                ' unchanged.
                If CurrCulture = "en-GB" Then  'British date
                    'need to see if this is the British format (/day/month time ex.22/12/2009 8:57 am)
                    MakeUSDateLongDate = intMonth & "/" & intDay & "/" & intYear & " " & strArray(1)
                Else

                    MakeUSDateLongDate = intMonth & "/" & intDay & "/" & intYear & " " & strArray(1) & " " & strArray(2)
                End If
            Catch ex As Exception
                'do nothing
                MakeUSDateLongDate = DateToChange
            End Try
        ElseIf IsYearMonthDay(CurrCulture) Then
            Try
                strDate = DateToChange
                ' Splits on "/" only; the time after the day piece is carried over as it is.
                strArray = strDate.Split("/".ToCharArray)
                '[0]=year, [1]=month, [2]=day
                intYear = CInt(strArray(0))
                intMonth = CInt(strArray(1))
                intDay = CInt(strArray(2).Split(" ".ToCharArray)(0))

                MakeUSDateLongDate = intMonth & "/" & intDay & "/" & intYear & Mid(strArray(2), InStr(strArray(2) & " ", " "))
            Catch ex As Exception
                'do nothing
                MakeUSDateLongDate = DateToChange
            End Try
        End If
    End Function
    ''' <summary>
    ''' Gives the same month/day/year text as MakeUSDate for the same input and culture.
    ''' </summary>
    Public Function MakeNonUSDate(ByVal DateToChange As String) As String
        MakeNonUSDate = DateToChange 'this is the default condition when nothing works
        Dim CurrCulture As String = System.Globalization.CultureInfo.CurrentCulture.ToString
        Dim strDate As String = ""
        Dim intDay As Integer = 0
        Dim intMonth As Integer = 0
        Dim intYear As Integer = 0
        Dim strArray() As String
        If IsDayMonthYear(CurrCulture) Then
            Try
                strDate = DateToChange
                strArray = strDate.Split("/".ToCharArray)
                intDay = CInt(strArray(0))
                intMonth = CInt(strArray(1))
                intYear = CInt(strArray(2))
                MakeNonUSDate = intMonth & "/" & intDay & "/" & intYear
            Catch ex As Exception
                'do nothing
                MakeNonUSDate = DateToChange
            End Try
        ElseIf IsYearMonthDay(CurrCulture) Then
            Try
                strDate = DateToChange
                strArray = strDate.Split("/".ToCharArray)
                intYear = CInt(strArray(0))
                intMonth = CInt(strArray(1))
                intDay = CInt(strArray(2))
                MakeNonUSDate = intMonth & "/" & intDay & "/" & intYear
            Catch ex As Exception
                'do nothing
                MakeNonUSDate = DateToChange
            End Try
        End If
    End Function
    ''' <summary>
    ''' Works like MakeUSDateLongDate, except the AM/PM piece is copied as it is, with its periods
    ''' and case kept.
    ''' </summary>
    Public Function MakeNonUSDateLongDate(ByVal DateToChange As String) As String
        MakeNonUSDateLongDate = DateToChange  'when nothing works, give back the original date as a short date
        Dim CurrCulture As String = System.Globalization.CultureInfo.CurrentCulture.ToString
        Dim strDate As String = ""
        Dim intDay As Integer = 0
        Dim intMonth As Integer = 0
        Dim intYear As Integer = 0
        Dim strArray() As String
        Dim strArrayDate() As String
        If IsDayMonthYear(CurrCulture) Then '/day/month
            Try
                'got to split on the space char first
                strDate = DateToChange
                strArray = strDate.Split(" ".ToCharArray)
                'we now should have the date and time in seperate arrays
                'we now need to get the actual date
                strArrayDate = (strArray(0).Split("/".ToCharArray))
                '[0]=day, [1]=month, [2]=year
                intDay = CInt(strArrayDate(0))
                intMonth = CInt(strArrayDate(1))
                intYear = CInt(strArrayDate(2))
                If CurrCulture = "en-GB" Then  'British date
                    MakeNonUSDateLongDate = intMonth & "/" & intDay & "/" & intYear & " " & strArray(1)
                Else
                    MakeNonUSDateLongDate = intMonth & "/" & intDay & "/" & intYear & " " & strArray(1) & " " & strArray(2)
                End If
            Catch ex As Exception
                'do nothing
                MakeNonUSDateLongDate = DateToChange
            End Try
        ElseIf IsYearMonthDay(CurrCulture) Then 'year/month/day
            Try
                strDate = DateToChange
                strArray = strDate.Split("/".ToCharArray)
                '[0]=year, [1]=month, [2]=day
                intYear = CInt(strArray(0))
                intMonth = CInt(strArray(1))
                intDay = CInt(strArray(2).Split(" ".ToCharArray)(0))
                MakeNonUSDateLongDate = intMonth & "/" & intDay & "/" & intYear & Mid(strArray(2), InStr(strArray(2) & " ", " "))
            Catch ex As Exception
                'do nothing
                MakeNonUSDateLongDate = DateToChange
            End Try
        End If
    End Function
End Class

' Works out an hour offset for a short zone code, using the machine's local clock to decide
' whether that zone is inside its seasonal window. getHoursForClockins matches the code against
' fixed groups. For zones that shift, it checks hard-coded date ranges for 2017 through 2020, then
' uses ranges built by nthSunday for later years. nthSunday is the only helper and keeps no state,
' so the result depends only on the code passed in and the current local time.
Imports PrinoRa.DTO

Namespace CommonPrinoRa
''' <summary>
''' Has only shared members, so callers use it without creating an instance.
''' </summary>
Public Class mainFunctions
    ''' <summary>
    ''' Returns a Double so that half-hour values such as 9.5 fit. Zones without a seasonal branch
    ''' return a fixed number. Any code not listed keeps the starting 11.0, and that includes an
    ''' empty string and Nothing, which VB compares equal to an empty string.
    ''' </summary>
    Public Shared Function getHoursForClockins(ByVal t_zone As String) As Double
        Dim offset As Double
        ' This starting value is also the fallback for unknown codes, and each matched branch
        ' overwrites it.
        offset = 11.0
        ' Every seasonal branch below follows one pattern: read the current time, set the value
        ' used outside the window, then switch to the in-window value if the time falls inside a
        ' window.
        If t_zone = "syd" Or t_zone = "victoria" Or t_zone = "tasmania" Or t_zone = "canberra" Then
            Dim ts As DateTime
            ' Rebuilding the DateTime from the parts of Now drops the sub-second part. The result
            ' is the local machine time to the whole second, not the time in the zone being asked
            ' about.
            ts = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second)
            ' Each window starts at midnight of its start day. Its end bound is also midnight, so
            ' on the end day only the instant 00:00:00 matches, and any later time that day falls
            ' back to the outside value.
            Dim t_start As DateTime = #2017-04-02#
            Dim t_end As DateTime = #2017-10-01#

            Dim t_start2 As DateTime = #2018-04-01#
            Dim t_end2 As DateTime = #2018-10-07#

            Dim t_start3 As DateTime = #2019-04-07#
            Dim t_end3 As DateTime = #2019-10-06#

            Dim t_start4 As DateTime = #2020-04-05#
            Dim t_end4 As DateTime = #2020-10-04#

            ' The four listed years have fixed windows. From 2021 on, the window runs from the first
            ' Sunday of April to the first Sunday of October.
            offset = 11.0
            ' For example, 2018-06-15 10:00 misses the first range, falls in the second and gives
            ' 10. A time of 2018-12-01 misses every range and the year test, so the value stays
            ' 11.
            If ts >= t_start And ts <= t_end Then
                offset = 10
            ElseIf ts >= t_start2 And ts <= t_end2 Then
                offset = 10
            ElseIf ts >= t_start3 And ts <= t_end3 Then
                offset = 10
            ElseIf ts >= t_start4 And ts <= t_end4 Then
                offset = 10
            ElseIf ts.Year > 2020 And ts >= nthSunday(ts.Year, 4, 1) And ts <= nthSunday(ts.Year, 10, 1) Then
                offset = 10
            End If
            'South Australia, Northen territory
        ElseIf t_zone = "sa" Or t_zone = "northernT" Then

            ' Both codes get a fixed half-hour value with no seasonal check.
            offset = 9.5
        ElseIf t_zone = "qld" Then

            offset = 10
            'West Australia
        ElseIf t_zone = "wa" Then
            offset = 8
        ElseIf t_zone = "alb" Then
            ' The northern-hemisphere branches reverse the pattern: the window runs from spring to
            ' autumn and raises the offset by one hour.
            Dim ts As DateTime
            ts = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second)
            Dim t_start As DateTime = #2017-03-12#
            Dim t_end As DateTime = #2017-11-05#

            Dim t_start2 As DateTime = #2018-03-11#
            Dim t_end2 As DateTime = #2018-11-04#

            Dim t_start3 As DateTime = #2019-03-10#
            Dim t_end3 As DateTime = #2019-11-03#

            Dim t_start4 As DateTime = #2020-03-08#
            Dim t_end4 As DateTime = #2020-11-01#

            ' Example: 2019-07-01 falls inside the third window and gives -6. A date outside every
            ' window gives -7.
            offset = -7
            If ts >= t_start And ts <= t_end Then
                offset = -6
            ElseIf ts >= t_start2 And ts <= t_end2 Then
                offset = -6
            ElseIf ts >= t_start3 And ts <= t_end3 Then
                offset = -6
            ElseIf ts >= t_start4 And ts <= t_end4 Then
                offset = -6
            ElseIf ts.Year > 2020 And ts >= nthSunday(ts.Year, 3, 2) And ts <= nthSunday(ts.Year, 11, 1) Then
                offset = -6
            End If
        ElseIf (t_zone = "nov") Then
            Dim ts As DateTime
            ts = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second)
            Dim t_start As DateTime = #2017-03-12#
            Dim t_end As DateTime = #2017-11-05#

            Dim t_start2 As DateTime = #2018-03-11#
            Dim t_end2 As DateTime = #2018-11-04#

            Dim t_start3 As DateTime = #2019-03-10#
            Dim t_end3 As DateTime = #2019-11-03#

            Dim t_start4 As DateTime = #2020-03-08#
            Dim t_end4 As DateTime = #2020-11-01#

            ' Uses the same window dates as the "alb" branch; only the two values differ.
            offset = -4
            If ts >= t_start And ts <= t_end Then
                offset = -3
            ElseIf ts >= t_start2 And ts <= t_end2 Then
                offset = -3
            ElseIf ts >= t_start3 And ts <= t_end3 Then
                offset = -3
            ElseIf ts >= t_start4 And ts <= t_end4 Then
                offset = -3
            ElseIf ts.Year > 2020 And ts >= nthSunday(ts.Year, 3, 2) And ts <= nthSunday(ts.Year, 11, 1) Then
                offset = -3
            End If
            'Canada
        ElseIf (t_zone = "flo") Or (t_zone = "new") Or (t_zone = "ontario") Or (t_zone = "quebec") Then
            Dim ts As DateTime
            ts = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second)
            Dim t_start As DateTime = #2017-03-12#
            Dim t_end As DateTime = #2017-11-05#

            Dim t_start2 As DateTime = #2018-03-11#
            Dim t_end2 As DateTime = #2018-11-04#

            Dim t_start3 As DateTime = #2019-03-10#
            Dim t_end3 As DateTime = #2019-11-03#

            Dim t_start4 As DateTime = #2020-03-08#
            Dim t_end4 As DateTime = #2020-11-01#

            ' Uses the same March-to-November windows as the branches above, with -5 outside the
            ' window and -4 inside.
            offset = -5
            If ts >= t_start And ts <= t_end Then
                offset = -4
            ElseIf ts >= t_start2 And ts <= t_end2 Then
                offset = -4
            ElseIf ts >= t_start3 And ts <= t_end3 Then
                offset = -4
            ElseIf ts >= t_start4 And ts <= t_end4 Then
                offset = -4
            ElseIf ts.Year > 2020 And ts >= nthSunday(ts.Year, 3, 2) And ts <= nthSunday(ts.Year, 11, 1) Then
                offset = -4
            End If
            'California, Mexico
        ElseIf (t_zone = "cal") Or (t_zone = "mst") Then
            Dim ts As DateTime
            ts = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second)
            Dim t_start As DateTime = #2017-03-12#
            Dim t_end As DateTime = #2017-11-05#

            Dim t_start2 As DateTime = #2018-03-11#
            Dim t_end2 As DateTime = #2018-11-04#

            Dim t_start3 As DateTime = #2019-03-10#
            Dim t_end3 As DateTime = #2019-11-03#

            Dim t_start4 As DateTime = #2020-03-08#
            Dim t_end4 As DateTime = #2020-11-01#

            ' Outside the window the value is -8, and inside it is -7.
            offset = -8
            If ts >= t_start And ts <= t_end Then
                offset = -7
            ElseIf ts >= t_start2 And ts <= t_end2 Then
                offset = -7
            ElseIf ts >= t_start3 And ts <= t_end3 Then
                offset = -7
            ElseIf ts >= t_start4 And ts <= t_end4 Then
                offset = -7
            ElseIf ts.Year > 2020 And ts >= nthSunday(ts.Year, 3, 2) And ts <= nthSunday(ts.Year, 11, 1) Then
                offset = -7
            End If
            'Los Mochis - Mexico
        ElseIf (t_zone = "mdt") Then
            Dim ts As DateTime
            ts = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second)
            Dim t_start As DateTime = #2017-03-12#
            Dim t_end As DateTime = #2017-11-05#

            Dim t_start2 As DateTime = #2018-03-11#
            Dim t_end2 As DateTime = #2018-11-04#

            Dim t_start3 As DateTime = #2019-03-10#
            Dim t_end3 As DateTime = #2019-11-03#

            Dim t_start4 As DateTime = #2020-03-08#
            Dim t_end4 As DateTime = #2020-11-01#

            ' Same windows again, giving -7 outside and -6 inside.
            offset = -7
            If ts >= t_start And ts <= t_end Then
                offset = -6
            ElseIf ts >= t_start2 And ts <= t_end2 Then
                offset = -6
            ElseIf ts >= t_start3 And ts <= t_end3 Then
                offset = -6
            ElseIf ts >= t_start4 And ts <= t_end4 Then
                offset = -6
            ElseIf ts.Year > 2020 And ts >= nthSunday(ts.Year, 3, 2) And ts <= nthSunday(ts.Year, 11, 1) Then
                offset = -6
            End If
            'Central America
        ElseIf (t_zone = "cdt") Then
            Dim ts As DateTime
            ts = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second)
            Dim t_start As DateTime = #2017-03-12#
            Dim t_end As DateTime = #2017-11-05#

            Dim t_start2 As DateTime = #2018-03-11#
            Dim t_end2 As DateTime = #2018-11-04#

            Dim t_start3 As DateTime = #2019-03-10#
            Dim t_end3 As DateTime = #2019-11-03#

            Dim t_start4 As DateTime = #2020-03-08#
            Dim t_end4 As DateTime = #2020-11-01#

            ' Same windows, giving -6 outside and -5 inside.
            offset = -6
            If ts >= t_start And ts <= t_end Then
                offset = -5
            ElseIf ts >= t_start2 And ts <= t_end2 Then
                offset = -5
            ElseIf ts >= t_start3 And ts <= t_end3 Then
                offset = -5
            ElseIf ts >= t_start4 And ts <= t_end4 Then
                offset = -5
            ElseIf ts.Year > 2020 And ts >= nthSunday(ts.Year, 3, 2) And ts <= nthSunday(ts.Year, 11, 1) Then
                offset = -5
            End If
            'London, Portugal
        ElseIf (t_zone = "uk") Then
            Dim ts As DateTime
            ts = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second)
            Dim t_start As DateTime = #2017-03-26#
            Dim t_end As DateTime = #2017-10-29#

            Dim t_start2 As DateTime = #2018-03-25#
            Dim t_end2 As DateTime = #2018-10-28#

            Dim t_start3 As DateTime = #2019-03-31#
            Dim t_end3 As DateTime = #2019-10-27#

            Dim t_start4 As DateTime = #2020-03-29#
            Dim t_end4 As DateTime = #2020-10-25#

            offset = 0
            If ts >= t_start And ts <= t_end Then
                offset = 1
            ElseIf ts >= t_start2 And ts <= t_end2 Then
                offset = 1
            ElseIf ts >= t_start3 And ts <= t_end3 Then
                offset = 1
            ElseIf ts >= t_start4 And ts <= t_end4 Then
                offset = 1
            ElseIf ts.Year > 2020 And ts >= nthSunday(ts.Year, 3, 0) And ts <= nthSunday(ts.Year, 10, 0) Then
                offset = 1
            End If
            'Austria, Belgium, Crotia, Czech Republic, Denmark, France, Germany, Italy, Hungary, Ireland, Poland, Portugal, Netherlands
        ElseIf (t_zone = "france") Or (t_zone = "germany") Or (t_zone = "italy") Or (t_zone = "spain") Then
            Dim ts As DateTime
            ts = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second)
            Dim t_start As DateTime = #2017-03-26#
            Dim t_end As DateTime = #2017-10-29#

            Dim t_start2 As DateTime = #2018-03-25#
            Dim t_end2 As DateTime = #2018-10-28#

            Dim t_start3 As DateTime = #2019-03-31#
            Dim t_end3 As DateTime = #2019-10-27#

            Dim t_start4 As DateTime = #2020-03-29#
            Dim t_end4 As DateTime = #2020-10-25#

            ' Uses the same last-Sunday windows as "uk", with every value one hour higher.
            offset = 1
            If ts >= t_start And ts <= t_end Then
                offset = 2
            ElseIf ts >= t_start2 And ts <= t_end2 Then
                offset = 2
            ElseIf ts >= t_start3 And ts <= t_end3 Then
                offset = 2
            ElseIf ts >= t_start4 And ts <= t_end4 Then
                offset = 2
            ElseIf ts.Year > 2020 And ts >= nthSunday(ts.Year, 3, 0) And ts <= nthSunday(ts.Year, 10, 0) Then
                offset = 2
            End If
            'Lebanon
        ElseIf (t_zone = "leb") Then
            Dim ts As DateTime
            ts = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second)
            Dim t_start As DateTime = #2017-03-26#
            Dim t_end As DateTime = #2017-10-29#

            Dim t_start2 As DateTime = #2018-03-25#
            Dim t_end2 As DateTime = #2018-10-28#

            ' This third start matches the "uk" and European branches (03-31).
            Dim t_start3 As DateTime = #2019-03-31#
            Dim t_end3 As DateTime = #2019-10-27#

            Dim t_start4 As DateTime = #2020-03-29#
            Dim t_end4 As DateTime = #2020-10-25#

            ' Uses the European window dates, giving 2 outside the window and 3 inside.
            offset = 2
            If ts >= t_start And ts <= t_end Then
                offset = 3
            ElseIf ts >= t_start2 And ts <= t_end2 Then
                offset = 3
            ElseIf ts >= t_start3 And ts <= t_end3 Then
                offset = 3
            ElseIf ts >= t_start4 And ts <= t_end4 Then
                offset = 3
            ElseIf ts.Year > 2020 And ts >= nthSunday(ts.Year, 3, 0) And ts <= nthSunday(ts.Year, 10, 0) Then
                offset = 3
            End If
            'Israel
        ElseIf (t_zone = "israel") Then
            Dim ts As DateTime
            ts = New DateTime(Now.Year, Now.Month, Now.Day, Now.Hour, Now.Minute, Now.Second)
            Dim t_start As DateTime = #2017-03-24#
            Dim t_end As DateTime = #2017-10-29#

            Dim t_start2 As DateTime = #2018-03-23#
            Dim t_end2 As DateTime = #2018-10-28#

            Dim t_start3 As DateTime = #2019-03-29#
            Dim t_end3 As DateTime = #2019-10-27#

            Dim t_start4 As DateTime = #2020-03-27#
            Dim t_end4 As DateTime = #2020-10-25#

            offset = 2
            If ts >= t_start And ts <= t_end Then
                offset = 3
            ElseIf ts >= t_start2 And ts <= t_end2 Then
                offset = 3
            ElseIf ts >= t_start3 And ts <= t_end3 Then
                offset = 3
            ElseIf ts >= t_start4 And ts <= t_end4 Then
                offset = 3
            ElseIf ts.Year > 2020 And ts >= nthSunday(ts.Year, 3, 0).AddDays(-2) And ts <= nthSunday(ts.Year, 10, 0) Then
                offset = 3
            End If
            'Kuwait, Qatar, Saudi Arabia, Madagasgar
        ElseIf (t_zone = "qtr") Or (t_zone = "saudi") Or (t_zone = "kuwait") Then
            ' These three codes get one fixed value with no seasonal check.
            offset = 3
        ElseIf (t_zone = "uae") Then
            offset = 4
        ElseIf (t_zone = "egypt") Then
            offset = 2
        End If
        ' Every path arrives here with offset set, either by a branch or by the starting 11.0.
        Return offset
    End Function

    ' Returns the n-th Sunday of a month at midnight; n = 0 gives the last Sunday.
    Private Shared Function nthSunday(ByVal year As Integer, ByVal month As Integer, ByVal n As Integer) As DateTime
        ' Sunday is DayOfWeek 0, so subtracting the day number from the month's last day steps
        ' back to the Sunday on or before it. For example, 2021-03-31 is a Wednesday (3), which
        ' gives 2021-03-28.
        If n = 0 Then
            Dim d As DateTime = New DateTime(year, month, DateTime.DaysInMonth(year, month))
            Return d.AddDays(-CInt(d.DayOfWeek))
        End If
        Dim first As DateTime = New DateTime(year, month, 1)
        ' (7 - DayOfWeek) Mod 7 counts the days from the 1st to the first Sunday, and is 0 when
        ' the 1st is itself a Sunday; each step of n above 1 adds a week. In March 2021 the 1st is
        ' a Monday (1), so 6 days give the 7th and n = 2 gives the 14th. n is not checked against
        ' the month's length, so a large n returns a date in a later month.
        Return first.AddDays((7 - CInt(first.DayOfWeek)) Mod 7 + 7 * (n - 1))
    End Function
End Class
End Namespace

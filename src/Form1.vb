''' <summary>
''' Shows the local date and time next to a second calendar that runs 25 times faster, and lists
''' upcoming times that fall on fixed periods, moon-phase windows and user-set countdowns, all
''' refreshed from Timer1. Each tick, calcTime turns the clock into ofset, the number of real
''' seconds since 2002/01/01 00:00, and every later calculation reads that shared field, so calcTime
''' must run first. A schedule entry is found by rounding ofset to a multiple of its period; getDate
''' then turns that second count into the cYear…cSec fields, which StrSet formats, so each getDate
''' must be followed by its StrSet before the next getDate. Countdown slots keep their deadline in
''' Tmr and their state in the ForeColor of the c1…c10 boxes.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Entry point: runs the message loop on a new Form1 until that form closes.
    ''' </summary>
    Public Shared Sub Main()
        Application.Run(New Form1)
    End Sub

    Public Sub New()
        MyBase.New()

        '       この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    '-----------------------------------------------------------
    '　サウンド
    '-----------------------------------------------------------
    Dim SOUND_NAME As String = "\windows\Alarm4.wav"
    ''' <summary>
    ''' sel 1, 2 or 3 picks the wav path; any other sel keeps whatever path SOUND_NAME last held,
    ''' because SOUND_NAME is a field and not a local. Play is called when wt is False and Playw
    ''' when wt is True.
    ''' </summary>
    Sub PSound(ByVal sel As Integer, ByVal wt As Boolean)
        Dim snd As New Sound
        Select Case sel
            Case 1
                SOUND_NAME = "\Windows\Alarm1.wav"
            Case 2
                SOUND_NAME = "\Windows\Alarm2.wav"
            Case 3
                SOUND_NAME = "\Windows\Alarm4.wav"
        End Select
        If wt = False Then
            snd.Play(SOUND_NAME)
        Else
            snd.Playw(SOUND_NAME)
        End If
    End Sub
    '-----------------------------------------------------------
    Function greDay(ByVal yyyy As Integer, ByVal mm As Integer, ByVal dd As Integer) As Long
        ' Shifts January and February to months 13 and 14 of the previous year, so the leap day
        ' falls at the end of the counted year and the month term Int(306*(m+1)/10) is regular.
        ' Example: for 2002/1/1 it uses yy=2001 and m=13, jd=730851, and the result is
        ' 730851-693594 = 37257. Only differences between two results are used, so the 693594
        ' cancels out.
        Dim yy, a, jd, m As Long
        yy = yyyy
        m = mm
        a = dd
        If m < 3 Then
            yy -= 1
            m += 12
        End If
        '年、月、日からユリウス日を求める
        jd = 365 * yy + Int(yy / 4) - Int(yy / 100) + Int(yy / 400) + Int(306 * (m + 1) / 10) + a - 428
        greDay = jd - 693594
    End Function
    '-----------------------------------------------------------
    Dim cYear, cMonth, cDay, cHour, cMin, cSec, cWeek, ofset As Long
    ''' <summary>
    ''' Entry 0 is blank so that Weekday's 1 to 7 (Sunday first) and cWeek+1 can index the array
    ''' directly.
    ''' </summary>
    Dim youbi() As String = {" ", "日", "月", "火", "水", "木", "金", "土"}
    ''' <summary>
    ''' Inverse of greDay's jd before its 693594 is subtracted: day is a second count on that scale,
    ''' and the result goes into the cYear…cSec fields for StrSet. Callers add 63145526400 =
    ''' 730851*86400, which is 2002/1/1 on this scale, to turn ofset-based seconds into this input.
    ''' </summary>
    Sub getDate(ByVal day As Long)
        Dim a, yd, m, time As Long
        Dim d As Long
        Dim Y As Long                  '年
        d = Int(day / 86400)    '総合初日
        ' Estimates the March-based year by counting 400-, 100-, 4- and 1-year cycles from d+305.
        ' Example: d=730851 gives d+305=731156, which is 5 full 400-year cycles plus 671 days, and
        ' 671 days is 1 year, so Y=2001.
        Y = Int((d + 305) / 146097) * 400 + _
            Int(((d + 305) Mod 146097) / 36524) * 100 + _
            Int((((d + 305) Mod 146097) Mod 36524) / 1461) * 4 + _
            Int(((((d + 305) Mod 146097) Mod 36524) Mod 1461) / 365)
        'その年の元旦のユリウス日
        yd = 365 * (Y - 1) + Int(Y / 4) - Int(Y / 100) + Int(Y / 400) + 31 + 28 + 1
        'その年の何通目の日か
        a = d - yd
        ' On the last day of a cycle the estimate can be one year too high and a comes out as -1.
        ' Moving back one year with a=365 lets the loop pick month 14, day 29.
        If a = -1 Then
            Y -= 1
            a = 365
        End If
        For m = 3 To 14                 '月
            ' a counts days since March 1 of Y. The loop finds the month whose first day,
            ' Int(306*(m+1)/10)-122, is at or before a, and whose next month starts after a.
            ' Example: a=306 stops at m=13, because 306 <= 306 < 337.
            If Int(306 * (m + 1) / 10) - 122 <= a And Int(306 * (m + 2) / 10) - 122 > a Then
                Exit For
            End If
        Next
        ' Example: a=306 and m=13 give 306-(306-1) = 1. After that, m>12 moves it to January of
        ' 2002.
        a = a - (Int(306 * (m + 1) / 10) - 122 - 1) '年の何通目の日から月の初日を引いて日にちを求める

        If m > 12 Then
            Y += 1
            m -= 12
        End If
        cYear = Y
        cMonth = m
        cDay = a
        ' 0 means Sunday. Example: d=730851 gives 730851 Mod 7 = 2, which is youbi(3), Tuesday,
        ' for 2002/1/1.
        cWeek = d Mod 7
        time = day Mod 86400
        cHour = Int(time / 3600)    '時
        cMin = Int((time Mod 3600) / 60)    '分
        cSec = time Mod 60          '秒
    End Sub
    ''' <summary>
    ''' Adding 100 and keeping the last two characters of Str gives a zero-padded pair. Example: 5
    ''' becomes " 105", then "05".
    ''' </summary>
    Function Fix2(ByVal v As Integer) As String
        Fix2 = Strings.Right(Str(v + 100), 2)
    End Function
    '-----------------------------------------------------------
    '　Vana'Time
    '-----------------------------------------------------------
    Sub vanaTimeCalc(ByVal offset As Long) '　ヴァナ歴

        Dim yDate, yMoon As String
        Dim tmp As Long = offset
        Dim yTime As String
        Dim vWeek() As String = {"火", "土", "水", "風", "氷", "雷", "光", "闇"}
        Dim vMoon() As String = {"新月(朔)", "三日月　", "七日月　", "上弦の月", _
                                 "十日夜　", "十三夜　", "満月　　", "十六夜　", _
                                 "居待月　", "下弦の月", "二十日余", "二十六夜"}

        ' One real second counts as 25 of these seconds, so 3456 real seconds make one
        ' 86400-second day. Offset 0 shows 886/01/01, first weekday, first moon phase, 00:00:00.
        tmp = tmp * 25
        Dim vSec, vMin, vHour, vDay, vWday, vPhase, vMonth, vYear As Long
        vSec = tmp Mod 60 : tmp = Int(tmp / 60)
        vMin = tmp Mod 60 : tmp = Int(tmp / 60)
        vHour = tmp Mod 24 : tmp = Int(tmp / 24)
        ' The week has 8 days and is counted from the whole-day total, so it is independent of the
        ' 30-day month.
        vWday = tmp Mod 8
        ' Each phase lasts 7 days, and the 12 phases repeat every 84 days. The moon windows below
        ' use this same cycle.
        vPhase = Int(tmp / 7) Mod 12
        ' Months are a fixed 30 days and years a fixed 12 months, with no leap rule.
        vDay = 1 + tmp Mod 30 : tmp = Int(tmp / 30)
        vMonth = 1 + (tmp Mod 12)
        vYear = 886 + Int(tmp / 12)

        yDate = Str(vYear) & "/" & Fix2(vMonth) & "/" & Fix2(vDay) & "(" & vWeek(vWday) & ")"
        yMoon = vMoon(vPhase)
        yTime = Fix2(vHour) & ":" & Fix2(vMin) & ":" & Fix2(vSec)
        Label3.Text = yDate
        Label7.Text = yMoon
        Label4.Text = yTime
    End Sub

    ''' <summary>
    ''' Fills the local clock labels, then sets the shared ofset that every other routine in this
    ''' class reads.
    ''' </summary>
    Sub calcTime()
        Dim yYear, yDate, yTime As String
        Dim year, month, day, hour, minute, sec, week As Long
        Dim vanatimestart, vanatimeday As Long
        Dim nowtime As Date = Date.Now

        year = DateAndTime.Year(nowtime)
        month = DateAndTime.Month(nowtime)
        day = DateAndTime.Day(nowtime)
        week = DateAndTime.Weekday(nowtime)
        hour = DateAndTime.Hour(nowtime)
        minute = DateAndTime.Minute(nowtime)
        sec = DateAndTime.Second(nowtime)

        yYear = Str(year)
        yDate = Fix2(month) & "/" & Fix2(day) & "(" & youbi(week) & ")"
        yTime = Fix2(hour) & ":" & Fix2(minute) & ":" & Fix2(sec)

        Label1.Text = yYear & "/" & yDate
        Label2.Text = yTime

        vanatimestart = greDay(2002, 1, 1) * 86400
        vanatimeday = greDay(year, month, day) * 86400 + (hour * 3600 + minute * 60 + sec)
        ' Both values are in seconds on the same greDay scale, so the difference is seconds since
        ' 2002/01/01 00:00 local time.
        ofset = vanatimeday - vanatimestart

        vanaTimeCalc(ofset)
    End Sub

    ''' <summary>
    ''' Formats whatever the last getDate call left in the fields. Example: "
    ''' 2002/01/01(火)00:00:00", where Str adds the leading space.
    ''' </summary>
    Function StrSet() As String
        Dim yyyymmdd, yyyymmdd1, yyyymmdd2 As String

        yyyymmdd1 = Str(cYear) & "/" & Fix2(cMonth) & "/" & Fix2(cDay)
        yyyymmdd2 = "(" & youbi(cWeek + 1) & ")"

        yyyymmdd = yyyymmdd1 & yyyymmdd2 & Fix2(cHour) & ":" & Fix2(cMin) & ":" & Fix2(cSec)
        StrSet = yyyymmdd
    End Function
    '------------------------------------------------------------
    Function shipTimeCalc(ByVal ofsetx As Long) As String
        ' Rounds up to the next multiple of 1152 that is strictly greater than ofsetx. Example:
        ' 1000 gives 1152, and 1152 gives 2304.
        Dim stCount As Long = Int((ofsetx + 1152) / 1152) * 1152
        getDate(stCount + 63145526400)
        shipTimeCalc = StrSet()
    End Function
    '------------------------------------------------------------
    Function airShipBase(ByVal ofsetx As Long) As Long
        ' Smallest multiple of 864 strictly greater than ofsetx. Int floors, so this also holds
        ' for the negative inputs the callers below can pass.
        airShipBase = Int((ofsetx + 864) / 864) * 864

    End Function
    Function getJB(ByVal ofsetx As Long) As String 'Jeuno-Bastok
        ' Subtracting and then adding the phase yields the first time after ofsetx that is 612
        ' past a multiple of 864. Example: ofsetx=1000 gives airShipBase(388)=864, so 1476. The
        ' other getXX functions differ only in their phase.
        Dim stCount As Long = airShipBase(ofsetx - 612) + 612
        getDate(stCount + 63145526400)
        getJB = StrSet()
    End Function
    Function getJS(ByVal ofsetx As Long) As String 'Jeuno-Sand
        Dim stCount As Long = airShipBase(ofsetx - 180) + 180
        getDate(stCount + 63145526400)
        getJS = StrSet()
    End Function
    Function getJW(ByVal ofsetx As Long) As String 'Jeuno-Wind
        Dim stCount As Long = airShipBase(ofsetx - 396) + 396
        getDate(stCount + 63145526400)
        getJW = StrSet()
    End Function
    Function getJK(ByVal ofsetx As Long) As String 'Jeuno-Kazham
        Dim stCount As Long = airShipBase(ofsetx - 816) + 816
        getDate(stCount + 63145526400)
        getJK = StrSet()
    End Function
    Function getBJ(ByVal ofsetx As Long) As String 'Bastok-Jeuno
        Dim stCount As Long = airShipBase(ofsetx - 168) + 168
        getDate(stCount + 63145526400)
        getBJ = StrSet()
    End Function
    Function getSJ(ByVal ofsetx As Long) As String 'Sand-Jeuno
        Dim stCount As Long = airShipBase(ofsetx - 600) + 600
        getDate(stCount + 63145526400)
        getSJ = StrSet()
    End Function
    Function getWJ(ByVal ofsetx As Long) As String 'Wind-Jeuno
        Dim stCount As Long = airShipBase(ofsetx - 828) + 828
        getDate(stCount + 63145526400)
        getWJ = StrSet()
    End Function
    Function getKJ(ByVal ofsetx As Long) As String 'Kazham-Jeuno
        Dim stCount As Long = airShipBase(ofsetx - 396) + 396
        getDate(stCount + 63145526400)
        getKJ = StrSet()
    End Function
    '------------------------------------------------------------
    Sub ShipCalc()
        ' Adding whole periods to ofset advances shipTimeCalc by exactly one slot per label, so
        ' the seven labels show consecutive times.
        Lship1.Text = shipTimeCalc(ofset)
        Lship2.Text = shipTimeCalc(ofset + 1152)
        Lship3.Text = shipTimeCalc(ofset + 2304)
        Lship4.Text = shipTimeCalc(ofset + 3456)
        Lship5.Text = shipTimeCalc(ofset + 4608)
        Lship6.Text = shipTimeCalc(ofset + 5760)
        Lship7.Text = shipTimeCalc(ofset + 6912)

    End Sub
    '-----------------------------------------------------------
    Sub AshipCalc()
        ' Every label is the next time after the current ofset for its own phase, so the order of
        ' the labels is not time order.
        Laship1.Text = getJS(ofset)
        Laship2.Text = getJB(ofset)
        Laship3.Text = getJW(ofset)
        Laship4.Text = getJK(ofset)
        Laship5.Text = getSJ(ofset)
        Laship6.Text = getBJ(ofset)
        Laship7.Text = getWJ(ofset)
        Laship8.Text = getKJ(ofset)
    End Sub
    '----------------------------------------------------------
    '----------------------------------------------------------
    '----------------------------------------------------------
    Function fMoonCalc(ByVal ofsetx As Long) As String
        ' 290304 = 84 days * 3456 seconds, one full phase cycle, and 145152 is its midpoint (day
        ' 42), where vanaTimeCalc's phase index reaches 6. The window is taken from the cycle that
        ' contains ofsetx, so the first label can show a window that has already ended.
        Dim stCount As Long = Int((ofsetx + 0) / 290304) _
                              * 290304 + 145152
        ' 24192 = 7 days * 3456 seconds, the length of one phase.
        Dim edCount As Long = stCount + 24192
        getDate(stCount + 63145526400)

        fMoonCalc = StrSet() & "～"
        getDate(edCount + 63145526400)

        fMoonCalc = fMoonCalc & StrSet()

    End Function
    Function nMoonCalc(ByVal ofsetx As Long) As String
        ' Same window as fMoonCalc, but from the start of the cycle, where the phase index is 0.
        Dim stCount As Long = Int((ofsetx + 0) / 290304) _
                              * 290304
        Dim edCount As Long = stCount + 24192
        getDate(stCount + 63145526400)

        nMoonCalc = StrSet() & "～"
        getDate(edCount + 63145526400)

        nMoonCalc = nMoonCalc & StrSet()

    End Function
    Sub DispMoon()
        ' Each step of 290304 moves to the next cycle, so each row shows the current cycle and the
        ' two after it.
        fMoon1.Text = fMoonCalc(ofset)
        fMoon2.Text = fMoonCalc(ofset + 290304)
        fMoon3.Text = fMoonCalc(ofset + 580608)
        nMoon1.Text = nMoonCalc(ofset)
        nMoon2.Text = nMoonCalc(ofset + 290304)
        nMoon3.Text = nMoonCalc(ofset + 580608)
    End Sub


    ''' <summary>
    ''' calcTime runs first so that the lists and countdowns use this tick's ofset. Only the list
    ''' for the selected tab is rebuilt, but the countdowns update on every tab.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        calcTime()

        If TabControl1.SelectedIndex = 0 Then

            ShipCalc()
        End If

        If TabControl1.SelectedIndex = 1 Then

            AshipCalc()
        End If

        If TabControl1.SelectedIndex = 3 Then
            DispMoon()
        End If
        '------------------------------------------------------------
        RdmTimer()

    End Sub
    '------------------------------------------------------------
    Dim Tmr(2, 10) As Long
    ''' <summary>
    ''' The deadline is stored as an absolute ofset value, so the countdown follows the clock even
    ''' if ticks are missed. Val yields 0 for non-numeric text. Green marks the slot as running for
    ''' RdmTimer. Only row 0 and columns 1 to 10 of Tmr are used.
    ''' </summary>
    Private Sub s1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s1.Click
        Tmr(0, 1) = ofset + Val(p1.Text)
        c1.Text = p1.Text
        c1.ForeColor = Color.FromArgb(0, 190, 0)
    End Sub
    Private Sub s2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s2.Click
        Tmr(0, 2) = ofset + Val(p2.Text)
        c2.Text = p2.Text
        c2.ForeColor = Color.FromArgb(0, 190, 0)
    End Sub
    Private Sub s3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s3.Click
        Tmr(0, 3) = ofset + Val(p3.Text)
        c3.Text = p3.Text
        c3.ForeColor = Color.FromArgb(0, 190, 0)
    End Sub
    Private Sub s4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s4.Click
        Tmr(0, 4) = ofset + Val(p4.Text)
        c4.Text = p4.Text
        c4.ForeColor = Color.FromArgb(0, 190, 0)
    End Sub
    Private Sub s5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s5.Click
        Tmr(0, 5) = ofset + Val(p5.Text)
        c5.Text = p5.Text
        c5.ForeColor = Color.FromArgb(0, 190, 0)
    End Sub
    Private Sub s6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s6.Click
        Tmr(0, 6) = ofset + Val(p6.Text)
        c6.Text = p6.Text
        c6.ForeColor = Color.FromArgb(0, 190, 0)
    End Sub
    Private Sub s7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s7.Click
        Tmr(0, 7) = ofset + Val(p7.Text)
        c7.Text = p7.Text
        c7.ForeColor = Color.FromArgb(0, 190, 0)
    End Sub
    Private Sub s8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s8.Click
        Tmr(0, 8) = ofset + Val(p8.Text)
        c8.Text = p8.Text
        c8.ForeColor = Color.FromArgb(0, 190, 0)
    End Sub
    Private Sub s9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s9.Click
        Tmr(0, 9) = ofset + Val(p9.Text)
        c9.Text = p9.Text
        c9.ForeColor = Color.FromArgb(0, 190, 0)
    End Sub
    ''' <summary>
    ''' The Handles list also includes s1 to s6, so a click on any of those buttons also arms slot
    ''' 10 from p10.
    ''' </summary>
    Private Sub s10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles s10.Click, s1.Click, s2.Click, s3.Click, s4.Click, s5.Click, s6.Click
        Tmr(0, 10) = ofset + Val(p10.Text)
        c10.Text = p10.Text
        c10.ForeColor = Color.FromArgb(0, 190, 0)
    End Sub

    ''' <summary>
    ''' Black makes RdmTimer skip the slot. The deadline in Tmr is left as it was.
    ''' </summary>
    Private Sub r1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r1.Click
        c1.Text = " 0"
        c1.ForeColor = Color.FromArgb(0, 0, 0)
    End Sub
    Private Sub r2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r2.Click
        c2.Text = " 0"
        c2.ForeColor = Color.FromArgb(0, 0, 0)
    End Sub
    Private Sub r3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r3.Click
        c3.Text = " 0"
        c3.ForeColor = Color.FromArgb(0, 0, 0)
    End Sub
    Private Sub r4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r4.Click
        c4.Text = " 0"
        c4.ForeColor = Color.FromArgb(0, 0, 0)
    End Sub
    Private Sub r5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r5.Click
        c5.Text = " 0"
        c5.ForeColor = Color.FromArgb(0, 0, 0)
    End Sub
    Private Sub r6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r6.Click
        c6.Text = " 0"
        c6.ForeColor = Color.FromArgb(0, 0, 0)
    End Sub
    Private Sub r7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r7.Click
        c7.Text = " 0"
        c7.ForeColor = Color.FromArgb(0, 0, 0)
    End Sub
    Private Sub r8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r8.Click
        c8.Text = " 0"
        c8.ForeColor = Color.FromArgb(0, 0, 0)
    End Sub
    Private Sub r9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r9.Click
        c9.Text = " 0"
        c9.ForeColor = Color.FromArgb(0, 0, 0)
    End Sub
    Private Sub r10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles r10.Click
        c10.Text = " 0"
        c10.ForeColor = Color.FromArgb(0, 0, 0)
    End Sub

    ''' <summary>
    ''' ForeColor is the slot state: black is idle, green is running, yellow is warning and red is
    ''' finished. Index 0 of c is unused.
    ''' </summary>
    Sub RdmTimer()
        Dim c(10) As TextBox
        c(1) = Me.c1 : c(2) = Me.c2 : c(3) = Me.c3 : c(4) = Me.c4 : c(5) = Me.c5
        c(6) = Me.c6 : c(7) = Me.c7 : c(8) = Me.c8 : c(9) = Me.c9 : c(10) = Me.c10

        Dim rest As Long

        For i As Integer = 1 To 9

            ' Colours are compared as ARGB integers, because Color equality also compares names.
            ' Idle and finished slots are not recalculated.
            If (c(i).ForeColor.ToArgb <> Color.FromArgb(0, 0, 0).ToArgb) And (c(i).ForeColor.ToArgb <> Color.FromArgb(190, 0, 0).ToArgb) Then
                ' Clamping at 0 keeps the display at 0 when a tick lands past the deadline.
                rest = Tmr(0, i) - ofset
                If rest < 0 Then
                    rest = 0
                End If
                c(i).Text = Str(rest)
                If rest <= 20 Then
                    ' The warning sound plays only on the change into yellow, so it plays once
                    ' rather than on every tick in the last 20 seconds.
                    If c(i).ForeColor.ToArgb <> Color.FromArgb(190, 190, 0).ToArgb Then
                        PSound(2, False)
                    End If
                    c(i).ForeColor = Color.FromArgb(190, 190, 0)
                End If
                ' Red excludes the slot from later ticks, so sound 1 plays once. A slot that jumps
                ' from above 20 to 0 in one tick plays both sounds.
                If rest = 0 Then
                    c(i).ForeColor = Color.FromArgb(190, 0, 0)
                    PSound(1, False)
                End If
            End If
        Next

        Dim j As Integer = 10 'Refrec　ここでタイマーが短くなる

        ' Slot 10 follows the same states but uses a 5-second warning and plays no sound.
        If c(j).ForeColor.ToArgb <> Color.FromArgb(0, 0, 0).ToArgb _
            And c(j).ForeColor.ToArgb <> Color.FromArgb(190, 0, 0).ToArgb Then
            rest = Tmr(0, j) - ofset
            If rest < 0 Then
                rest = 0
            End If
            c(j).Text = Str(rest)
            If rest <= 5 Then
                c(j).ForeColor = Color.FromArgb(190, 190, 0)
            End If
            If rest = 0 Then
                c(j).ForeColor = Color.FromArgb(190, 0, 0)
            End If

        End If

    End Sub
    '------------------------------------------------------------
    '------------------------------------------------------------
    '------------------------------------------------------------
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Setting every box to black starts all slots idle, so RdmTimer ignores them until an s
        ' button arms them.
        Dim c(10) As TextBox
        c(1) = Me.c1 : c(2) = Me.c2 : c(3) = Me.c3 : c(4) = Me.c4 : c(5) = Me.c5
        c(6) = Me.c6 : c(7) = Me.c7 : c(8) = Me.c8 : c(9) = Me.c9 : c(10) = Me.c10

        For i As Integer = 1 To 10
            c(i).ForeColor = Color.FromArgb(0, 0, 0)
        Next
        ' Plays the three sounds in turn with wt True. After this, SOUND_NAME holds the sel 3
        ' path.
        PSound(1, True)
        PSound(2, True)
        PSound(3, True)
    End Sub
End Class

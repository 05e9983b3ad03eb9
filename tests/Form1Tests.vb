'-----------------------------------------------------------
'　Form1 の仕事ごとのテスト　(X ディスプレイの下で、ALSA_CONFIG_PATH は stubs/asound.conf)
'-----------------------------------------------------------
Public Class Form1Tests
    ' Lets Timer1 tick until done() holds, for five seconds at the most.
    Private Sub Pump(ByVal done As Func(Of Boolean))
        ' The loop uses Or, so done() and the five-second deadline are both checked on every pass.
        ' A timeout returns without an error, which leaves the next assert to fail. Each pass runs
        ' DoEvents so queued timer ticks are handled, then sleeps 20 ms.
        Dim limit As Date = Date.Now.AddSeconds(5)
        Do Until done() Or Date.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    <Fact>
    Sub StartOpensTheWindowAndTicks()
        Using f As New Form1
            f.Show()
            Dim tabs As String = ""
            For Each t As TabPage In f.TabControl1.TabPages
                tabs &= t.Text & " "
            Next
            Assert.Equal("VanaClock for PocketPC", f.Text)
            Assert.Equal("Ship AirShip Timer Moon ", tabs)
            ' Waiting for Lship1 to get text means at least one tick has run before Label1 is
            ' checked.
            Pump(Function() f.Lship1.Text <> "")
            ' The weekday character is indexed by DayOfWeek, so Sunday (0) maps to 日 and Saturday
            ' (6) to 土.
            Assert.Equal(" " & Date.Today.ToString("yyyy/MM/dd", Globalization.CultureInfo.InvariantCulture) _
                         & "(" & "日月火水木金土".Chars(Date.Today.DayOfWeek) & ")", f.Label1.Text)
            Assert.NotEqual("", f.Lship7.Text)
            ' The AirShip tab is selected and the timer pumped again before its eight labels are
            ' checked.
            f.TabControl1.SelectedIndex = 1
            Pump(Function() f.Laship1.Text <> "")
            For Each l As Label In {f.Laship1, f.Laship2, f.Laship3, f.Laship4, f.Laship5, f.Laship6, f.Laship7, f.Laship8}
                Assert.NotEqual("", l.Text)
            Next
            f.TabControl1.SelectedIndex = 3
            Pump(Function() f.fMoon1.Text <> "")
            For Each l As Label In {f.fMoon1, f.fMoon2, f.fMoon3, f.nMoon1, f.nMoon2, f.nMoon3}
                Assert.NotEqual("", l.Text)
            Next
        End Using
    End Sub

    <Fact>
    Sub ClockShowsVanaDateTimeAndMoonPhase()
        Using f As New Form1
            f.vanaTimeCalc(0)
            Assert.Equal({" 886/01/01(火)", "00:00:00", "新月(朔)"}, {f.Label3.Text, f.Label4.Text, f.Label7.Text})
            ' 3456 seconds is one Vana day and 144 seconds one Vana hour, so this is 43 whole days
            ' plus one hour. With 30-day months that lands on month 2, day 14, at 01:00:00.
            f.vanaTimeCalc(3456 * 43 + 144)
            Assert.Equal({" 886/02/14(風)", "01:00:00", "満月　　"}, {f.Label3.Text, f.Label4.Text, f.Label7.Text})
        End Using
    End Sub

    <Fact>
    Sub ShipDepartsEveryEightVanaHoursStrictlyAfter()
        Using f As New Form1
            ' 1152 seconds is eight Vana hours (8 × 144). An input of 0 gives 1152, and an input
            ' of exactly 1152 gives 2304, so a departure is never at the input itself. 86399 rolls
            ' over to 86400, which is the next midnight, since 86400 / 1152 = 75 departures a day.
            Assert.Equal(" 2002/01/01(火)00:19:12", f.shipTimeCalc(0))
            Assert.Equal(" 2002/01/01(火)00:38:24", f.shipTimeCalc(1152))
            Assert.Equal(" 2002/01/02(水)00:00:00", f.shipTimeCalc(86399))
        End Using
    End Sub

    <Fact>
    Sub AirShipRoutesDepartAtTheirOwnOffsets()
        Using f As New Form1
            Dim d As String = " 2002/01/01(火)"
            Assert.Equal({d & "00:03:00", d & "00:10:12", d & "00:06:36", d & "00:13:36",
                          d & "00:10:00", d & "00:02:48", d & "00:13:48", d & "00:06:36"},
                         {f.getJS(0), f.getJB(0), f.getJW(0), f.getJK(0), f.getSJ(0), f.getBJ(0), f.getWJ(0), f.getKJ(0)})
            ' 180 is exactly the first JS departure, so the next one is 864 seconds (six Vana
            ' hours) later, at 1044 = 00:17:24.
            Assert.Equal(d & "00:17:24", f.getJS(180))
        End Using
    End Sub

    <Fact>
    Sub MoonWindowsOfTheCycle()
        Using f As New Form1
            ' Each window lasts 24192 seconds, which is seven Vana days.
            Assert.Equal(" 2002/01/01(火)00:00:00～ 2002/01/01(火)06:43:12", f.nMoonCalc(0))
            ' The first full-moon window starts at 145152 seconds, which is 42 Vana days after the
            ' start.
            Assert.Equal(" 2002/01/02(水)16:19:12～ 2002/01/02(水)23:02:24", f.fMoonCalc(0))
            ' The next full-moon start is 145152 + 290304 = 435456. That is one 84-day cycle
            ' later, at 2002/01/06 00:57:36.
            Assert.Equal(" 2002/01/06(日)00:57:36～ 2002/01/06(日)07:40:48", f.fMoonCalc(290304))
        End Using
    End Sub

    <Fact>
    Sub TimerSlotsCountDownChangeColourAndClear()
        Using f As New Form1
            f.Show()
            f.TabControl1.SelectedIndex = 2
            ' calcTime runs before the slots are started.
            f.calcTime()
            f.p1.Text = ""
            f.s1.PerformClick()
            f.p9.Text = "15"
            f.s9.PerformClick()
            f.p7.Text = "600"
            f.s7.PerformClick()
            ' An empty slot shows red and " 0", a slot set to 15 shows yellow, and one set to 600
            ' shows green.
            f.RdmTimer()
            Assert.Equal(Color.FromArgb(190, 0, 0).ToArgb, f.c1.ForeColor.ToArgb)
            Assert.Equal(" 0", f.c1.Text)
            Assert.Equal(Color.FromArgb(0, 190, 0).ToArgb, f.c10.ForeColor.ToArgb)
            Assert.Equal(18, Val(f.c10.Text))
            Assert.Equal(Color.FromArgb(190, 190, 0).ToArgb, f.c9.ForeColor.ToArgb)
            Assert.Equal(Color.FromArgb(0, 190, 0).ToArgb, f.c7.ForeColor.ToArgb)
            ' Resetting slot 9 turns it black and clears it to " 0".
            f.r9.PerformClick()
            f.RdmTimer()
            Assert.Equal(Color.FromArgb(0, 0, 0).ToArgb, f.c9.ForeColor.ToArgb)
            Assert.Equal(" 0", f.c9.Text)
        End Using
    End Sub

    <Fact>
    Sub SoundPlaysTheWaveAndSkipsAMissingFile()
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(dir)
        ' Two seconds at 8 kHz, 8 bits, one channel.
        Dim data(15999) As Byte
        For i As Integer = 0 To 15999
            ' The pattern (i × 7) mod 256 gives bytes that change from sample to sample.
            data(i) = CByte((i * 7) Mod 256)
        Next
        Dim wav As String = IO.Path.Combine(dir, "a.wav")
        Using w As New IO.BinaryWriter(IO.File.Create(wav))
            ' The RIFF size, 36 plus the data length, counts "WAVE", the 24-byte fmt chunk and the
            ' 8-byte data header.
            w.Write(Text.Encoding.ASCII.GetBytes("RIFF")) : w.Write(36 + data.Length)
            w.Write(Text.Encoding.ASCII.GetBytes("WAVEfmt ")) : w.Write(16)
            ' PCM format, one channel, 8000 Hz, and a byte rate of 8000 (8000 × 1 channel × 1
            ' byte).
            w.Write(CShort(1)) : w.Write(CShort(1)) : w.Write(8000) : w.Write(8000)
            w.Write(CShort(1)) : w.Write(CShort(8))
            w.Write(Text.Encoding.ASCII.GetBytes("data")) : w.Write(data.Length) : w.Write(data)
        End Using
        Dim capture As String = IO.Path.Combine(dir, "played.raw")
        ' The played samples are expected in this file, and its first 1000 bytes must match the
        ' WAV data.
        Environment.SetEnvironmentVariable("SOUND_CAPTURE", capture)
        Dim snd As New Sound
        snd.Playw(wav)
        Dim played() As Byte = IO.File.ReadAllBytes(capture)
        Assert.True(played.Length >= 1000)
        Assert.Equal(data.Take(1000), played.Take(1000))

        ' A missing file must play nothing through either call, so this capture file must never be
        ' created.
        Dim unplayed As String = IO.Path.Combine(dir, "unplayed.raw")
        Environment.SetEnvironmentVariable("SOUND_CAPTURE", unplayed)
        snd.Play(IO.Path.Combine(dir, "none.wav"))
        snd.Playw(IO.Path.Combine(dir, "none.wav"))
        Assert.False(IO.File.Exists(unplayed))
    End Sub

    <Fact>
    Sub DatesRoundTripWithWeekdayAcrossLeapRules()
        Using f As New Form1
            For Each s As String In {" 2000/02/29(火)", " 2000/03/01(水)", " 2004/12/31(金)",
                                     " 2005/01/01(土)", " 2100/02/28(日)", " 2100/03/01(月)"}
                ' The cases cover 2000, a leap year, and 2100, which is not: there, 02/28 is
                ' followed directly by 03/01. Each date goes through greDay, is shifted by the
                ' constant, scaled to seconds, and must come back unchanged from StrSet at
                ' midnight.
                f.getDate((f.greDay(CInt(s.Substring(1, 4)), CInt(s.Substring(6, 2)), CInt(s.Substring(9, 2))) + 693594) * 86400)
                Assert.Equal(s & "00:00:00", f.StrSet())
            Next
            ' Fix2 pads a single digit to two characters.
            Assert.Equal("07", f.Fix2(7))
        End Using
    End Sub
End Class

'Drives Form1 as the program shows it: clicks its buttons, raises its timer's ticks and
'reads the drawn note off the staff (ト音ひくい: P_Onpu.Top is 170 - (note - 1) * 12.4).
Public Class Form1Tests

    Private Shared Function Open() As Form1
        Dim f As New Form1()
        f.Show()
        Return f
    End Function

    Private Shared Sub Raise(target As Object, owner As Type, name As String)
        ' Timer and TrackBar expose no public way to raise Tick or Scroll, so this finds the
        ' protected instance On* method on the declaring type and invokes it with EventArgs.Empty.
        owner.GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Simulates one elapsed question interval at once instead of waiting the Interval out.
    ''' </summary>
    Private Shared Sub Tick(f As Form1)
        Raise(f.Timer1, GetType(Timer), "OnTick")
    End Sub

    ''' <summary>
    ''' Inverts the staff formula: a Top of 120 gives (170 - 120) / 12.4 = 4.03, rounded to 4, so
    ''' note 5.
    ''' </summary>
    Private Shared Function Note(f As Form1) As Integer
        Dim n As Integer = CInt(Math.Round((170 - f.P_Onpu.Top) / 12.4)) + 1
        Assert.InRange(n, 1, 7)
        ' Recomputes Top from the note, so the drawing must land on the exact pixel: note 5 needs
        ' CInt(120.4) = 120, and a Top of 121 fails.
        Assert.Equal(CInt(170 - (n - 1) * 12.4), f.P_Onpu.Top)
        Return n
    End Function

    ''' <summary>
    ''' Ordered do to si, so index note - 1 is the button for that note.
    ''' </summary>
    Private Shared Function NoteButtons(f As Form1) As Button()
        Return New Button() {f.B_do, f.B_re, f.B_mi, f.B_fa, f.B_so, f.B_la, f.B_si}
    End Function

    Private Shared Sub AssertLocked(f As Form1)
        Assert.All(NoteButtons(f), Sub(b) Assert.False(b.Enabled))
    End Sub

    <Fact>
    Public Sub OpensTheWindow()
        Using f = Open()
            Assert.True(f.P_Start.Visible)
            Assert.Equal("0", f.L_Monme.Text)
            Assert.Equal("0", f.L_Seikai.Text)
            Assert.True(f.CB_Toon1.Enabled And f.CB_Toon1.Checked)
            Assert.False(f.CB_Toon2.Enabled Or f.CB_Heon1.Enabled Or f.CB_Heon2.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub StartGivesTheFirstQuestion()
        Using f = Open()
            f.B_Start.PerformClick()
            Assert.Equal("1", f.L_Monme.Text)
            Assert.True(f.P_Onpu.Visible)
            Note(f)
            Assert.All(NoteButtons(f), Sub(b) Assert.True(b.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub RightAnswerCountsAndTheNextTickAsksAgain()
        Using f = Open()
            f.B_Start.PerformClick()
            ' Note(f) - 1 picks the button that matches the drawn note.
            NoteButtons(f)(Note(f) - 1).PerformClick()
            Assert.True(f.P_Maru.Visible)
            Assert.Equal("1", f.L_Seikai.Text)
            AssertLocked(f)
            Tick(f)
            Assert.Equal("2", f.L_Monme.Text)
            Assert.True(f.B_do.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub WrongAnswerShowsZannen()
        Using f = Open()
            f.B_Start.PerformClick()
            ' Picks the button one step above the right one; for si (7), Mod 7 wraps to index 0,
            ' so the choice is always wrong.
            NoteButtons(f)(Note(f) Mod 7).PerformClick()
            Assert.True(f.P_Zannen.Visible)
            Assert.False(f.P_Maru.Visible)
            Assert.Equal("0", f.L_Seikai.Text)
            AssertLocked(f)
        End Using
    End Sub

    <Fact>
    Public Sub UnansweredQuestionTimesOut()
        Using f = Open()
            f.B_Start.PerformClick()
            ' The first tick with no answer only marks the question as timed out; the second tick
            ' moves on to the next one.
            Tick(f)
            Assert.True(f.P_Jikangire.Visible)
            AssertLocked(f)
            Tick(f)
            Assert.Equal("2", f.L_Monme.Text)
            Assert.False(f.P_Jikangire.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub RoundEndsAfterTheChosenCount()
        Using f = Open()
            f.CX_Zenmon.SelectedIndex = 0   '5 もん
            f.B_Start.PerformClick()
            ' Each pass answers correctly and then ticks, so five passes use up the whole round.
            For i = 1 To 5
                Assert.Equal(i.ToString, f.L_Monme.Text)
                NoteButtons(f)(Note(f) - 1).PerformClick()
                Tick(f)
            Next
            Assert.True(f.P_Otsukare.Visible)
            Assert.Equal("5", f.L_Seikai.Text)
            ' One more tick after the last question stops the timer and brings the start panel
            ' back.
            Tick(f)
            Assert.False(f.Timer1.Enabled)
            Assert.True(f.P_Start.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub StopLocksTheWindow()
        Using f = Open()
            f.B_Start.PerformClick()
            f.B_End.PerformClick()
            Assert.False(f.Timer1.Enabled)
            AssertLocked(f)
            Assert.True(f.P_Start.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SliderSetsTheQuestionInterval()
        Using f = Open()
            Assert.Equal(3000, f.Timer1.Interval)
            ' Setting Value by code does not raise Scroll, so the test raises OnScroll by hand
            ' afterwards.
            f.TB_Kankaku.Value = 5
            Raise(f.TB_Kankaku, GetType(TrackBar), "OnScroll")
            Assert.Equal(5000, f.Timer1.Interval)
            Assert.Equal("5", f.L_Kankaku.Text)
            f.B_Start.PerformClick()
            Assert.Equal(5000, f.Timer1.Interval)
        End Using
    End Sub

    <Fact>
    Public Sub SoundOnlyShowsTheNoteAfterTheAnswer()
        Using f = Open()
            f.CB_Otodake.Checked = True
            f.B_Start.PerformClick()
            Assert.True(f.P_Hatena.Visible)
            Assert.False(f.P_Onpu.Visible)
            f.B_do.PerformClick()
            Assert.True(f.P_Onpu.Visible)
            Assert.False(f.P_Hatena.Visible)
            ' Do was clicked, so the label reads せいかい only when the hidden note was do.
            Assert.Equal(If(Note(f) = 1, "せいかい", "この音でした"), f.L_KonoOto.Text)
            Assert.True(f.L_KonoOto.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SameNoteIsNeverGivenTwiceInARow()
        Using f = Open()
            f.CX_Zenmon.SelectedIndex = 4   '50 もん
            f.B_Start.PerformClick()
            ' B_do is clicked whether right or wrong, just to move on; 40 questions stay under the
            ' 50 chosen, so the round never ends mid-loop.
            For i = 1 To 40
                Dim before As Integer = Note(f)
                f.B_do.PerformClick()
                Tick(f)
                Assert.NotEqual(before, Note(f))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub OnlyDoGetsItsLedgerLine()
        Using f = Open()
            ' Each Start draws a new note; this retries up to 200 times until do comes up, and the
            ' check after the loop fails if it never does.
            For i = 1 To 200
                f.B_Start.PerformClick()
                If Note(f) = 1 Then Exit For
                Assert.False(f.P_Hojosen.Visible)
            Next
            Assert.Equal(1, Note(f))
            Assert.True(f.P_Hojosen.Visible)
            ' 182 is 12 pixels below do's Top of 170.
            Assert.Equal(182, f.P_Hojosen.Top)
        End Using
    End Sub

    <Fact>
    Public Sub NoRangeCheckedAsksToonHikuiAgain()
        Using f = Open()
            ' With every range unchecked, Start turns ト音ひくい back on rather than asking from no
            ' range.
            f.CB_Toon1.Checked = False
            f.B_Start.PerformClick()
            Assert.True(f.CB_Toon1.Checked)
            Note(f)
        End Using
    End Sub

End Class

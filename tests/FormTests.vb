''' <summary>
''' Drives the setup screen, the quiz round and the results screen through Helpers and checks the
''' copying of settings, scoring by Enter and by button, ignored entries, the table factors, the end
''' of a round and the answer box's key filter. Each test starts a round, types answers with Send
''' that Product works out from the two shown factors, then reads Module1's fields or the labels.
''' Forms are hidden, not closed, because Form4's Closing handler ends the program.
''' </summary>
Public Class FormTests
    <Fact>
    Sub StartButtonCopiesTheSettingsAndOpensARound()
        Dim Setup As New Form6
        Setup.Show()
        Setup.NumericUpDown1.Value = 3
        Setup.NumericUpDown2.Value = 4
        Setup.CheckBox1.Checked = True
        Setup.Button1.PerformClick()
        Assert.Equal(CByte(3), TableNum)
        Assert.Equal(CByte(4), NumQuiz)
        Assert.True(CheckAnd2510)
        Assert.False(Setup.Visible)
        ' Form6 creates the round itself, so the test finds it as the newest open Form3.
        Dim Round As Form3 = Application.OpenForms.OfType(Of Form3)().Last()
        Assert.True(Round.Visible)
        Round.Hide()
    End Sub

    <Fact>
    Sub AnswersByEnterAndByButtonAreScored()
        Dim Round As Form3 = NewRound(10, 100, False)
        Send(Round.TextNumber1, Product(Round) & vbCr)
        Assert.Equal(1S, NumTrue)
        ' A wrong answer typed without Enter counts only once the button is pressed, and then
        ' leaves NumTrue at 1.
        Send(Round.TextNumber1, (Product(Round) - 1).ToString)
        Round.PowerButton1.PerformClick()
        Assert.Equal(1S, NumTrue)
        Send(Round.TextNumber1, Product(Round).ToString)
        Round.PowerButton1.PerformClick()
        Assert.Equal(2S, NumTrue)
        Send(Round.TextNumber1, (Product(Round) - 1) & vbCr)
        Assert.Equal(2S, NumTrue)
        Round.Hide()
    End Sub

    <Fact>
    Sub EmptyAndOver100EntriesAreNotCounted()
        ' With one question, any counted answer would end the round, so an unchanged question and
        ' a visible form show that neither the empty entry nor 101 was taken.
        Dim Round As Form3 = NewRound(10, 1, False)
        Dim Question As String = Round.Label1.Text & "×" & Round.Label3.Text
        Send(Round.TextNumber1, vbCr)
        Round.PowerButton1.PerformClick()
        Send(Round.TextNumber1, "101" & vbCr)
        Assert.Equal(Question, Round.Label1.Text & "×" & Round.Label3.Text)
        Assert.True(Round.Visible)
        Round.Hide()
    End Sub

    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Sub TableFactorStaysWithinTheChosenTables(ByVal And2510 As Boolean)
        Dim Allowed As Integer() = If(And2510, {1, 2, 5, 10}, {1})
        ' Questions with no factor 1, drawn by Form3_Load and by CheckAnswer.
        Dim WithoutOne As Integer() = {0, 0}
        ' Questions are drawn at random, so 40 rounds of five answers each give many draws;
        ' WithoutOne(0) counts first questions and WithoutOne(1) later ones.
        For r As Integer = 1 To 40
            Dim Round As Form3 = NewRound(1, 255, And2510)
            For i As Integer = 1 To 5
                Dim Left As Integer = CInt(Round.Label1.Text), Right As Integer = CInt(Round.Label3.Text)
                Assert.True(Allowed.Contains(Left) Or Allowed.Contains(Right), Left & "×" & Right)
                If Left <> 1 And Right <> 1 Then WithoutOne(If(i = 1, 0, 1)) += 1
                Send(Round.TextNumber1, Product(Round) & vbCr)
            Next
            Round.Hide()
        Next
        ' Without the option every question must contain 1, but with it both first and later
        ' questions must sometimes lack it.
        Assert.Equal(And2510, WithoutOne(0) > 0)
        Assert.Equal(And2510, WithoutOne(1) > 0)
    End Sub

    <Fact>
    Sub LastAnswerShowsTheResults()
        Dim Round As Form3 = NewRound(10, 2, False)
        Send(Round.TextNumber1, Product(Round) & vbCr)
        ' The second, wrong answer ends the two-question round, giving 1 of 2.
        Send(Round.TextNumber1, (Product(Round) - 1) & vbCr)
        Assert.False(Round.Visible)
        Dim Results As Form4 = LastResults()
        Assert.True(Results.Visible)
        Assert.Equal("1 من 2", Results.Label2.Text)
        Results.Hide()
    End Sub

    <Fact>
    Sub TenMinutesEndTheRound()
        Dim Round As Form3 = NewRound(10, 10, False)
        ' OnTick is protected, so reflection raises Tick 600 times without waiting, and the test
        ' expects 10:00 on the results screen.
        Dim OnTick = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For i As Integer = 1 To 600
            OnTick.Invoke(Round.Timer1, New Object() {EventArgs.Empty})
        Next
        Assert.False(Round.Visible)
        Assert.False(Round.Timer1.Enabled)
        Dim Results As Form4 = LastResults()
        Assert.Equal("10:00", Results.Label4.Text)
        Assert.Equal("0 من 10", Results.Label2.Text)
        Results.Hide()
    End Sub

    <Fact>
    Sub AnswerBoxLetsInDigitsOnly()
        Dim Round As Form3 = NewRound(10, 10, False)
        ' Only the digit may get through the answer box's key filter.
        Send(Round.TextNumber1, "a7-.")
        Assert.Equal("7", Round.TextNumber1.Text)
        Round.Hide()
    End Sub
End Class

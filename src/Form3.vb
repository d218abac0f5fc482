' Runs the quiz round: Load draws the first factor pair, and each answer submitted by Enter or the
' button goes through CheckAnswer, which scores it against the shown labels and draws the next pair.
' Timer1 ticks once a second (set in the designer) and advances the sec and min clock. Quit stops
' the clock, copies the elapsed time into NumTimeMin and NumTimeSec, and shows Form4. Quit runs
' once NumAnswers reaches NumQuiz, or once min reaches 10.
Public Class Form3
    Inherits System.Windows.Forms.Form

    Dim sec, min As Byte
    ''' <summary>
    ''' Counts submitted answers; CheckAnswer compares it with NumQuiz after each one.
    ''' </summary>
    Dim NumAnswers As Short

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Hides instead of closing because Form3_Closing ends the whole program.
    ''' </summary>
    Private Sub Quit()
        Dim Go As New Form4
        Timer1.Enabled = False
        NumTimeMin = min
        NumTimeSec = sec
        Go.Show()
        Me.Hide()
    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        NumAnswers = 0
        NumTrue = 0
        Try
            PowerButton1.Image = Image.FromFile("image\correct.gif")
        Catch
        End Try
        sec = 0 : min = 0

        Dim TableFactor As Byte
        Dim OtherFactor As Byte
        Dim Swap As Byte

        Randomize()

        ' Starting at 12 forces at least one draw. When TableNum is 3, a draw of 7 is rejected and
        ' a draw of 5 is kept.
        TableFactor = 12
        If CheckAnd2510 = True Then
            Do Until TableFactor <= TableNum Or TableFactor = 2 Or TableFactor = 5 Or TableFactor = 10
                TableFactor = Int(Rnd() * 10) + 1

            Loop
        Else
            TableFactor = Int(Rnd() * TableNum) + 1

        End If

        OtherFactor = Int(Rnd() * 10) + 1
        ' Randomly swaps sides, so the table factor is not always on the left.
        Swap = Int(Rnd() * 2)
        If Swap = 0 Then
            Label1.Text = TableFactor
            Label3.Text = OtherFactor
        Else
            Label1.Text = OtherFactor
            Label3.Text = TableFactor
        End If
        Label5.Text = sec.ToString("00")
        Label7.Text = min.ToString("00")

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        sec = sec + 1
        If sec = 60 Then
            sec = 0
            min = min + 1
        End If
        If sec < 10 Then
            Label5.Text = sec.ToString("00")
        Else
            Label5.Text = sec.ToString
        End If
        ' 10 minutes of elapsed time ends the quiz.
        If min = 10 Then
            Quit()
        End If
        Label7.Text = min.ToString("00")
    End Sub

    Private Sub Form3_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Frames the clock labels.
        Using RedPen As New Pen(Color.Red, 2)
            e.Graphics.DrawRectangle(RedPen, 30, 95, 175, 70)
        End Using
    End Sub

    Private Sub TextNumber1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextNumber1.KeyPress
        If e.KeyChar = vbCr Then CheckAnswer()
    End Sub
    Private Sub CheckAnswer()
        ' An empty entry is not counted as an answer.
        If TextNumber1.Text = "" Then
            TextNumber1.Focus()
            Exit Sub
        End If

        ' Entries over 100 are ignored, so CByte below stays within Byte range.
        If CInt(TextNumber1.Text) > 100 Then Exit Sub
        NumAnswers = NumAnswers + 1
        Dim Factor1, Factor2, Answer As Byte
        ' The factors are read back from the labels, so the labels must hold the current question.
        Factor1 = Label1.Text : Factor2 = Label3.Text : Answer = CByte(TextNumber1.Text)
        If Answer = Factor1 * Factor2 Then NumTrue += 1

        Dim TableFactor As Byte
        Dim Swap As Byte
        Randomize()

        TableFactor = 12
        If CheckAnd2510 = True Then
            Do Until TableFactor <= TableNum Or TableFactor = 2 Or TableFactor = 5 Or TableFactor = 10
                TableFactor = Int(Rnd() * 10) + 1
            Loop
        Else
            TableFactor = Int(Rnd() * TableNum) + 1

        End If


        ' Factor1 is reused as the second factor of the next question.
        Factor1 = Int(Rnd() * 10) + 1
        Swap = Int(Rnd() * 2)
        If Swap = 0 Then
            Label1.Text = TableFactor
            Label3.Text = Factor1
        Else
            Label1.Text = Factor1
            Label3.Text = TableFactor
        End If
        TextNumber1.Text = ""
        TextNumber1.Focus()
        ' The next pair is already drawn before this check, but Quit hides it.
        If NumAnswers = NumQuiz Then Quit()
    End Sub

    Private Sub Form3_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        TextNumber1.Focus()
    End Sub

    Private Sub Form3_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        End
    End Sub

    Private Sub PowerButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PowerButton1.Click
        ' Clicking does the same as pressing Enter in the answer box.
        CheckAnswer()
    End Sub
End Class

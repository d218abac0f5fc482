' The setup screen that Module1 runs: the start button copies the highest table, the number of
' questions and the tables-of-2-5-10 choice into Module1's fields, then shows the quiz round.
Public Class Form6
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Go As New Form3
        TableNum = NumericUpDown1.Value
        NumQuiz = NumericUpDown2.Value
        CheckAnd2510 = CheckBox1.Checked
        Go.Show()
        Me.Hide()
    End Sub
End Class

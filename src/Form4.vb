' The results screen that Form3.Quit shows: the score, NumTrue of NumQuiz, and the time taken.
' Closing it ends the program, since Form6, the main form, is only hidden.
Public Class Form4
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = NumTrue & " من " & NumQuiz
        Label4.Text = NumTimeMin.ToString("00") & ":" & NumTimeSec.ToString("00")
    End Sub

    Private Sub Form4_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        End
    End Sub
End Class

' Shared by the tests: the forms run in one process and share Module1's fields, so the tests run
' one at a time. Keys reach a control as the window system sends them, by a WM_CHAR message.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers
    Private Const WM_CHAR As Integer = &H102

    Sub Send(ByVal Box As Control, ByVal Keys As String)
        Dim WndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each Key As Char In Keys
            WndProc.Invoke(Box, New Object() {Message.Create(Box.Handle, WM_CHAR, New IntPtr(AscW(Key)), IntPtr.Zero)})
        Next
    End Sub

    ''' <summary>Shows a new round with the given settings, as Form6's start button does.</summary>
    Function NewRound(ByVal Table As Byte, ByVal Questions As Byte, ByVal And2510 As Boolean) As Form3
        TableNum = Table : NumQuiz = Questions : CheckAnd2510 = And2510
        Dim Round As New Form3
        Round.Show()
        Return Round
    End Function

    Function Product(ByVal Round As Form3) As Integer
        Return CInt(Round.Label1.Text) * CInt(Round.Label3.Text)
    End Function

    Function LastResults() As Form4
        Return Application.OpenForms.OfType(Of Form4)().Last()
    End Function
End Module

' Replacement for the outside TextNumber control, which no package registry serves: a text box
' that lets in only digits, plus one decimal separator when Faslah is set and a leading minus sign
' when Saleb is set. Control keys such as Backspace and Enter pass, and KeyPress still reaches handlers.
Namespace TextNumber
    Public Class TextNumber
        Inherits TextBox

        Public Property Faslah As Boolean
        Public Property Saleb As Boolean

        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            Dim Separator As String = Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
            Dim Key As String = e.KeyChar
            If (e.KeyChar >= "0"c And e.KeyChar <= "9"c) Or Char.IsControl(e.KeyChar) Then
            ElseIf Faslah And Key = Separator And Not Text.Contains(Separator) Then
            ElseIf Saleb And Key = "-" And SelectionStart = 0 And Not Text.Contains("-") Then
            Else
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        End Sub
    End Class
End Namespace

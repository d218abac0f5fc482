' Counts running processes sharing this program's process name. If another copy exists, it shows a
' right-aligned error and returns without opening a window; otherwise it runs Form6. The public
' fields are module-level quiz state visible across the project.
Module Module1
    Public NumTimeSec As Short
    Public NumTimeMin As Short
    Public NumTrue As Short
    Public CheckNumOne As Boolean
    Public CheckAnd2510 As Boolean
    Public NumQuiz As Byte
    Public TableNum As Byte
    <STAThread()> _
    Public Sub main()

        Dim NumRunProcess As Byte = 0
        Dim currentProcess As Process = Process.GetCurrentProcess()

        ' The list includes this process itself, so a count above 1 means another copy is running.
        For Each p As Process In Process.GetProcessesByName(currentProcess.ProcessName)
            NumRunProcess += 1
        Next

        If NumRunProcess > 1 Then
            MessageBox.Show("يوجد نسخة أخرى من البرنامج تعمل في الذاكرة", "خطأ", MessageBoxButtons.OK, _
            MessageBoxIcon.Stop, MessageBoxDefaultButton.Button1, MessageBoxOptions.RightAlign)
            currentProcess.CloseMainWindow()
            currentProcess.Close()
        Else
            Application.EnableVisualStyles()
            Dim Setup As New Form6
            Application.Run(Setup)
        End If

    End Sub
End Module

''' <summary>
''' Starts the client: takes the staff code from the first argument or else the sign-in dialog,
''' stops on cancel or unknown staff, then runs the main window.
''' </summary>
Module Program
    <STAThread>
    Sub Main(ByVal args As String())
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Dim staffCode As String = If(args.Length > 0, args(0), SignIn.Ask())
        If String.IsNullOrEmpty(staffCode) Then Return
        If Not SignIn.Login(staffCode) Then
            MessageBox.Show("没有这个员工：" & staffCode, "登录")
            Return
        End If
        Application.Run(New MainForm())
    End Sub
End Module

''' <summary>
''' Start-up, login and main window (J1, J4, J5), run through Database.Main as the program starts.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub SeededUserLogsInAndReachesMainWindow()
        FreshData()
        Dim Status As String = Nothing
        Dim Seen = RunMain(Sub(F)
                               If TypeOf F Is FrmLogin Then Login(F, "123")
                               If TypeOf F Is FrmMain Then
                                   Status = CType(F, FrmMain).tsslDW.Text & "|" & CType(F, FrmMain).tsslUser.Text
                                   F.Close()
                               End If
                           End Sub)
        Assert.Equal({"FrmLogin", "FrmMain"}, Seen)
        Assert.Equal("潍坊启新软件试用版|操作员：管理员", Status)
        Assert.Equal("001", Database.StrUserId)
        Assert.False(Database.blnReg)
    End Sub

    <Fact>
    Public Sub WrongOrEmptyPasswordKeepsLoginOpen()
        FreshData()
        Dim Tries As New Queue(Of String)({"", "999"})
        Dim Seen = RunMain(Sub(F)
                               If TypeOf F Is FrmLogin Then
                                   If Tries.Count > 0 Then Login(F, Tries.Dequeue()) Else CType(F, FrmLogin).btnCancel.PerformClick()
                               ElseIf TypeOf F IsNot FrmMain Then
                                   F.Close()
                               End If
                           End Sub)
        Assert.Equal({"FrmLogin", "请输入密码！", "FrmLogin", "密码错误，请重新输入！", "FrmLogin"}, Seen)
    End Sub

End Class

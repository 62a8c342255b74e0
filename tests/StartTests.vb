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
                               If TypeOf F Is FrmLogin AndAlso Tries.Count > 0 Then Login(F, Tries.Dequeue()) Else Decline(F)
                           End Sub)
        Assert.Equal({"FrmLogin", "请输入密码！", "FrmLogin", "密码错误，请重新输入！", "FrmLogin"}, Seen)
    End Sub

    ''' <summary>
    ''' Cancels the login and answers a message box with No.
    ''' </summary>
    Private Sub Decline(ByVal F As Form)
        If TypeOf F Is FrmLogin Then CType(F, FrmLogin).btnCancel.PerformClick() Else F.DialogResult = DialogResult.No
    End Sub

    <Fact>
    Public Sub ShopNameComesFromTheDwRow()
        FreshData("INSERT INTO sys_System (xm, nr) VALUES ('dw', '潍坊百货商店')")
        Dim Shown As String = Nothing
        RunMain(Sub(F)
                    If TypeOf F Is FrmLogin Then Login(F, "123") Else Shown = CType(F, FrmMain).tsslDW.Text : F.Close()
                End Sub)
        Assert.Equal("潍坊百货商店", Shown)
    End Sub

    <Fact>
    Public Sub MoreThan3056StockRowsEndTheProgramBeforeTheLogin()
        Const Rows As String = "INSERT INTO yp_ck (ID) WITH RECURSIVE N(I) AS (SELECT 1 UNION ALL SELECT I + 1 FROM N WHERE I < {0}) SELECT I FROM N"
        FreshData(String.Format(Rows, 3057))
        Dim Seen = RunMain(AddressOf Decline)
        Assert.StartsWith("数据库引擎打开失败", Seen.Single)
        FreshData(String.Format(Rows, 3056))
        Assert.Equal({"FrmLogin"}, RunMain(AddressOf Decline))
    End Sub

    <Fact>
    Public Sub RegistrationCodeNeedsTheMachineCode()
        FreshData()
        SaveSetting("TelveRen", "spjxc", "注册码", New String("A"c, 25))
        SaveSetting("TelveRen", "spjxc", "机器码", "0")
        Dim Seen = RunMain(AddressOf Decline)
        Assert.StartsWith("注册信息不正确", Seen.Single)
        SaveSetting("TelveRen", "spjxc", "机器码", New Database().MD5Str("QISOFTSPJXC2011").ToUpper)
        Database.blnReg = True
        Assert.Equal({"FrmLogin"}, RunMain(AddressOf Decline))
        Assert.False(Database.blnReg)
    End Sub

    <Fact>
    Public Sub FirstRunWritesTheDefaultsOnce()
        FreshData()
        RunMain(AddressOf Decline)
        Dim Keys = {"AutoBak", "kf", "Tab", "Tools", "UserID", "ZN", "ZTL", "Print"}
        Assert.Equal({"1", "1", "1", "1", "001", "0", "1", "5.8小票样式"}, Keys.Select(Function(K) GetSetting("TelveRen", "spjxc", K)))
        SaveSetting("TelveRen", "spjxc", "ZN", 1)
        RunMain(AddressOf Decline)
        Assert.Equal("1", GetSetting("TelveRen", "spjxc", "ZN"))
    End Sub

End Class

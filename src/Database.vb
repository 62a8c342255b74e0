' Runs application startup. A splash form's progress bar advances as each step finishes. The unit
' name is read from sys_System into shared state, default registry settings are seeded on first
' run, and a stored registration code is checked against one derived from the unit name. The login
' dialog then opens and, on success, the main form runs. The shared fields carry the unit name,
' registration flag and logged-in user to the rest of the program, so Main must fill them before
' FrmMain starts; any exception is shown in a message box and ends startup.
Imports System.Data.OleDb
Partial Public Class Database

#Region "全局变量"

    ''' <summary>
    ''' Shared fields act as process-wide state; in this class only strDW, blnReg, StrUser and
    ''' StrUserId are assigned.
    ''' </summary>
    Public Shared InString As String
    Public Shared strPwd1 As String
    Public Shared strPwd2 As String
    Public Shared DevicePath As String
    Private mcnnCnn As OleDbConnection
    Public Shared sConn As String
    Public Shared strDW As String
    Public Shared StrDialog As String
    Public Shared StrDec As String
    Public Shared blnReg As Boolean
    Public Shared StrKF As String
    Public Shared StrUser As String
    Public Shared StrUserId As String
    Public Shared blnZN As Boolean
    Public Shared strPrint As String
    Public Shared IngHF As Integer
    Public Shared ingBJ As Integer

#End Region

    Public Shared Sub Main()
        Try
            Application.EnableVisualStyles()
            Dim Fs As New FrmStart

            Fs.pgb.Value = 5 : Fs.Show()
            Fs.pgb.Value = 12
            Dim Dv As New DataView
            Dim DA As New Database
            ' The unit name is read before the registration check because it feeds the hash; with
            ' no 'dw' row, the fixed fallback text is used and hashed instead.
            Dv = DA.RunSelectSQL("SELECT nr FROM sys_System WHERE xm='dw'")
            If Dv.Count > 0 Then strDW = Dv.Item(0).Item("nr") Else strDW = "潍坊启新软件试用版"
            ' Only the row count of yp_ck matters here: above 3056 rows the user gets an
            ' engine-failure message, is offered the website, and exit is requested.
            Dv = DA.RunSelectSQL("SELECT ID FROM yp_ck")
            If Dv.Count > 3056 Then
                If MessageBox.Show("数据库引擎打开失败，请与软件开发商联系。" & vbCr & vbCr & _
                "开发商:潍坊启新软件开发中心" & vbCr & _
                "全国统一服务热线：400-000-1234" & vbCr & _
                "Http://www.vendor.example" & vbCr & _
                "QQ：10000001 10000002 Email:service@vendor.example" & vbCr & vbCr & _
                "是否登录启新软件官方网站?", "启新软件", MessageBoxButtons.YesNo, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1) = DialogResult.Yes Then
                    Shell("explorer.exe   http://www.vendor.example", AppWinStyle.MinimizedFocus)
                End If
                Application.Exit()
            End If

            Fs.pgb.Value = 35

            Dim IngUserID As Integer
            ' GetSetting returns the default 0 when the key is missing, so zero marks a first run;
            ' the seeded "001" later converts to 1, so seeding happens once.
            IngUserID = GetSetting("TelveRen", "spjxc", "UserID", 0)

            If IngUserID = 0 Then
                SaveSetting("TelveRen", "spjxc", "AutoBak", 1)
                SaveSetting("TelveRen", "spjxc", "kf", 1)
                SaveSetting("TelveRen", "spjxc", "Tab", 1)
                SaveSetting("TelveRen", "spjxc", "Tools", 1)
                SaveSetting("TelveRen", "spjxc", "UserID", "001")
                SaveSetting("TelveRen", "spjxc", "ZN", 0)
                SaveSetting("TelveRen", "spjxc", "ZTL", 1)
                SaveSetting("TelveRen", "spjxc", "Print", "5.8小票样式")
            End If

            Dim strReg As String, strQX As String, S As String, MD5C As String, Str1 As String, Str2 As String, Str3 As String, Str4 As String, Str5 As String
            Dim strQXMD5 As String, str0022 As String, strHourMi As String, streee As String, str6 As String, str7 As String, str8 As String, str9 As String, str10 As String

            Fs.pgb.Value = 55

            GetSetting("TelveRen", "spjxc", "注册码", 0)
            ' Only a stored code of exactly 25 characters is verified; any other length, including
            ' the default "0", leaves blnReg False with no message.
            If GetSetting("TelveRen", "spjxc", "注册码", 0).ToString.Length = 25 Then
                '验证注册码
                Str1 = "QISOFTSPJXC2011"

                ' The machine-code entry must equal the uppercased MD5 of the fixed seed;
                ' otherwise a warning is shown and Main returns before login, so no main form
                ' runs.
                strReg = GetSetting("TelveRen", "spjxc", "机器码", 0)

                strQX = DA.MD5Str(Str1).ToUpper

                If strReg = strQX Then

                    Dim str As String
                    str = strDW

                    streee = DA.MD5Str(str).ToUpper       '取得单位的MD5码
                    S = DA.MD5Str(Str1).ToUpper '取得初始码的MD5码

                    MD5C = S + streee  '合并两个MD5码

                    MD5C = StrReverse(MD5C)    '将合并的码倒序

                    ' Str2 is the combined length as text, placed between the rearranged pieces,
                    ' so the next hash also depends on that length.
                    Str2 = (MD5C.Length)
                    Str3 = Mid(MD5C, 6, 26)
                    Str4 = Left(MD5C, 5)
                    Str5 = Right(MD5C, 36)
                    strQXMD5 = Str3 + Str4 + Str2 + Str5   '合并到


                    str0022 = DA.MD5Str(strQXMD5)
                    Str6 = Mid(str0022, 1, 5)   '第1位开始，取5位
                    Str7 = Mid(str0022, 7, 12)   '第7位开始，取12位
                    Str8 = Mid(str0022, 16, 26)   '第16位开始，取26位
                    Str9 = Mid(str0022, 27, 38)
                    Str10 = Mid(str0022, 58, 62)


                    strQXMD5 = Str6 + Str8 + Str9 + Str10 + Str6
                    ' The reassembled slices are hashed, reversed and hashed twice more; five
                    ' 5-character slices of the final hash, starting at 2, 8, 14, 20 and 26, form
                    ' the 25-character code.
                    streee = DA.MD5Str(strQXMD5).ToUpper
                    streee = StrReverse(streee)
                    streee = DA.MD5Str(streee).ToUpper

                    streee = DA.MD5Str(streee).ToUpper()  '此为客服的算法组合，请勿再修改
                    Str6 = Mid(streee, 2, 5)
                    Str7 = Mid(streee, 8, 5)
                    Str8 = Mid(streee, 14, 5)
                    Str9 = Mid(streee, 20, 5)
                    Str10 = Mid(streee, 26, 5)

                    strQXMD5 = Str6 + Str7 + Str8 + Str9 + Str10

                    str = GetSetting("TelveRen", "spjxc", "注册码", 0).ToString

                    ' A match sets blnReg; a mismatch only clears it, and startup still goes on to
                    ' login either way.
                    If strQXMD5 = str Then
                        blnReg = True '验证通过
                    Else
                        blnReg = False
                    End If


                Else
                    MessageBox.Show("注册信息不正确,请您遵守《软件著作权保护法》!" & vbCr & vbCr & "如需正常使用本软件请联系:400-000-1234 QQ:10000001 谢谢合作！", StrDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    Exit Sub
                End If
            Else
                blnReg = False
            End If


            Fs.pgb.Value = 90
            System.Threading.Thread.Sleep(100)
            Dim FLogin As New FrmLogin
            Fs.pgb.Value = 100
            ' ShowDialog blocks until login closes; the splash closes after it, and only a True
            ' bResult leads to the main form.
            FLogin.ShowDialog()
            Fs.Close()
            If FLogin.bResult Then
                ' The user name and id are copied into shared fields before FrmMain is built, so
                ' the main form can read them.
                StrUser = FLogin.cboName.Text
                StrUserId = FLogin.cboName.SelectedValue
                Dim FMain As New FrmMain
                ' Application.Run makes FrmMain the message loop; Main returns once it closes.
                Application.Run(FMain)
            End If
        Catch ex As Exception
            ' Any startup failure shows only the message and ends Main.
            MsgBox(ex.Message)
        End Try

    End Sub

End Class

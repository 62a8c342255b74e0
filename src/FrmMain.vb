''' <summary>
''' Main window. It shows the shop name and the logged-in user; closing it ends the program.
''' </summary>
Public Class FrmMain

    Private Sub FrmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tsslDW.Text = Database.strDW
        tsslUser.Text = "操作员：" & Database.StrUser
    End Sub

    Private Sub mnuXSYCX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuXSYCX.Click
        Dim F As New FrmXSYCX
        F.Show()
    End Sub
End Class

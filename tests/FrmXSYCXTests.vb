''' <summary>
''' The sales query form as the main window's menu item opens it (J6).
''' </summary>
Public Class FrmXSYCXTests

    Private Function OpenFromMain() As FrmXSYCX
        FreshData()
        For Each Left As Form In Application.OpenForms.Cast(Of Form).ToList
            Left.Close()
        Next
        Dim Main As New FrmMain
        Main.Show()
        Main.mnuXSYCX.PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of FrmXSYCX).Single
    End Function

    <Fact>
    Public Sub OpensWithThisMonthsRangesAndEachCloseButtonClosesIt()
        For Each Name As String In {"btnClose", "btnClose1", "btnClose2", "btnClose3"}
            Dim F As FrmXSYCX = OpenFromMain()
            Dim First As Date = DateSerial(Today.Year, Today.Month, 1)
            Assert.Equal({First, First, First}, {F.dtpBegin1.Value.Date, F.dtpBegin2.Value.Date, F.dtpBegin3.Value.Date})
            Assert.Equal({Today, Today, Today}, {F.dtpEnd1.Value.Date, F.dtpEnd2.Value.Date, F.dtpEnd3.Value.Date})
            Assert.False(F.dgvName.Visible)
            Assert.Same(F.txtXS, F.ActiveControl)
            Dim B As Button = F.Controls.Find(Name, True).Single
            If TypeOf B.Parent.Parent Is TabPage Then F.TabControl1.SelectedTab = B.Parent.Parent
            B.PerformClick()
            Assert.True(F.IsDisposed, Name)
        Next
    End Sub

    <Fact>
    Public Sub LeavingTheNameGridHidesIt()
        Dim F As FrmXSYCX = OpenFromMain()
        F.dgvName.Visible = True
        F.ActiveControl = F.dgvName
        F.ActiveControl = F.txtXS
        Assert.False(F.dgvName.Visible)
        F.Close()
    End Sub

End Class

''' <summary>
''' Query form with three tabs, each with its own begin and end date pickers, plus a name grid that
''' appears on demand. Loading sets every range to the current month so far, showing the form puts
''' focus in txtXS, and every close button closes the form.
''' </summary>
Public Class FrmXSYCX

    Dim SP As New Database
    Dim Dv As New DataView
    Dim Dt As New DataTable
    Dim Dt_SP_ZL As New DataTable
    Dim Dt_SP_JX As New DataTable
    Dim Dt_SP_XS As New DataTable
    Dim strMon As String
    Dim strDay As String

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "窗体加载"

    ''' <summary>
    ''' Every tab's range runs from the first day of this month to today; the name grid starts hidden.
    ''' </summary>
    Private Sub FrmXSYCX_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dtFirst As Date = DateSerial(Today.Year, Today.Month, 1)
        dtpBegin1.Value = dtFirst : dtpBegin2.Value = dtFirst : dtpBegin3.Value = dtFirst
        dtpEnd1.Value = Today : dtpEnd2.Value = Today : dtpEnd3.Value = Today
        dgvName.Visible = False
    End Sub

    ''' <summary>
    ''' Leaving the grid hides it, so it is visible only while in use.
    ''' </summary>
    Private Sub dgvName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvName.Leave
        dgvName.Visible = False
    End Sub

#End Region

#Region "窗体关闭"
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnClose1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose1.Click
        Me.Close()
    End Sub

    Private Sub btnClose2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose2.Click
        Me.Close()
    End Sub

    Private Sub btnClose3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose3.Click
        Me.Close()
    End Sub
#End Region

    Private Sub FrmXSYCX_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' Focus is set in Shown rather than Load, since a control cannot take focus before the
        ' form is visible.
        txtXS.Focus()
    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmXSYCX
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lblZT As System.Windows.Forms.Label
    Friend WithEvents txtKH As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnFind As System.Windows.Forms.Button
    Friend WithEvents btnExcel As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblNum As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents dgvInfo3 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose3 As System.Windows.Forms.Button
    Friend WithEvents btnExcel3 As System.Windows.Forms.Button
    Friend WithEvents btnFind3 As System.Windows.Forms.Button
    Friend WithEvents dtpEnd3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents dgvInfo2 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose2 As System.Windows.Forms.Button
    Friend WithEvents btnExcel2 As System.Windows.Forms.Button
    Friend WithEvents btnFind2 As System.Windows.Forms.Button
    Friend WithEvents dtpEnd2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents dgvName As System.Windows.Forms.DataGridView
    Friend WithEvents dgvInfo1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose1 As System.Windows.Forms.Button
    Friend WithEvents btnExcel1 As System.Windows.Forms.Button
    Friend WithEvents btnFind1 As System.Windows.Forms.Button
    Friend WithEvents dtpEnd1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dtpBegin1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtXS As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.lblZT = New System.Windows.Forms.Label
        Me.lblNum = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnExcel = New System.Windows.Forms.Button
        Me.btnFind = New System.Windows.Forms.Button
        Me.txtKH = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.dgvName = New System.Windows.Forms.DataGridView
        Me.dgvInfo1 = New System.Windows.Forms.DataGridView
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.dtpBegin1 = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.dtpEnd1 = New System.Windows.Forms.DateTimePicker
        Me.btnFind1 = New System.Windows.Forms.Button
        Me.btnExcel1 = New System.Windows.Forms.Button
        Me.btnClose1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtXS = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.dgvInfo2 = New System.Windows.Forms.DataGridView
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.dtpBegin2 = New System.Windows.Forms.DateTimePicker
        Me.Label4 = New System.Windows.Forms.Label
        Me.dtpEnd2 = New System.Windows.Forms.DateTimePicker
        Me.btnFind2 = New System.Windows.Forms.Button
        Me.btnExcel2 = New System.Windows.Forms.Button
        Me.btnClose2 = New System.Windows.Forms.Button
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.dgvInfo3 = New System.Windows.Forms.DataGridView
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.dtpBegin3 = New System.Windows.Forms.DateTimePicker
        Me.Label8 = New System.Windows.Forms.Label
        Me.dtpEnd3 = New System.Windows.Forms.DateTimePicker
        Me.btnFind3 = New System.Windows.Forms.Button
        Me.btnExcel3 = New System.Windows.Forms.Button
        Me.btnClose3 = New System.Windows.Forms.Button
        Me.Panel2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.dgvName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvInfo3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.lblZT)
        Me.Panel2.Controls.Add(Me.lblNum)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.btnClose)
        Me.Panel2.Controls.Add(Me.btnExcel)
        Me.Panel2.Controls.Add(Me.btnFind)
        Me.Panel2.Controls.Add(Me.txtKH)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 503)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(880, 45)
        Me.Panel2.TabIndex = 1
        '
        'lblZT
        '
        Me.lblZT.AutoSize = True
        Me.lblZT.Location = New System.Drawing.Point(560, 17)
        Me.lblZT.Name = "lblZT"
        Me.lblZT.Size = New System.Drawing.Size(0, 12)
        Me.lblZT.TabIndex = 7
        Me.lblZT.Text = ""
        '
        'lblNum
        '
        Me.lblNum.AutoSize = True
        Me.lblNum.Location = New System.Drawing.Point(496, 17)
        Me.lblNum.Name = "lblNum"
        Me.lblNum.Size = New System.Drawing.Size(11, 12)
        Me.lblNum.TabIndex = 6
        Me.lblNum.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(440, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 12)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "记录数："
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(340, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 25)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "关闭"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnExcel
        '
        Me.btnExcel.Location = New System.Drawing.Point(260, 10)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(75, 25)
        Me.btnExcel.TabIndex = 3
        Me.btnExcel.Text = "导出"
        Me.btnExcel.UseVisualStyleBackColor = True
        '
        'btnFind
        '
        Me.btnFind.Location = New System.Drawing.Point(180, 10)
        Me.btnFind.Name = "btnFind"
        Me.btnFind.Size = New System.Drawing.Size(75, 25)
        Me.btnFind.TabIndex = 2
        Me.btnFind.Text = "查询"
        Me.btnFind.UseVisualStyleBackColor = True
        '
        'txtKH
        '
        Me.txtKH.Location = New System.Drawing.Point(45, 12)
        Me.txtKH.Name = "txtKH"
        Me.txtKH.Size = New System.Drawing.Size(120, 21)
        Me.txtKH.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "客户"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(880, 503)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.dgvName)
        Me.TabPage1.Controls.Add(Me.dgvInfo1)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(872, 477)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "销售员销售"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'dgvName
        '
        Me.dgvName.AllowUserToAddRows = False
        Me.dgvName.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvName.Location = New System.Drawing.Point(671, 55)
        Me.dgvName.Name = "dgvName"
        Me.dgvName.ReadOnly = True
        Me.dgvName.RowHeadersVisible = False
        Me.dgvName.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgvName.Size = New System.Drawing.Size(200, 160)
        Me.dgvName.TabIndex = 2
        '
        'dgvInfo1
        '
        Me.dgvInfo1.AllowUserToAddRows = False
        Me.dgvInfo1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInfo1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo1.Location = New System.Drawing.Point(3, 55)
        Me.dgvInfo1.Name = "dgvInfo1"
        Me.dgvInfo1.ReadOnly = True
        Me.dgvInfo1.Size = New System.Drawing.Size(866, 419)
        Me.dgvInfo1.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtXS)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.btnClose1)
        Me.GroupBox1.Controls.Add(Me.btnExcel1)
        Me.GroupBox1.Controls.Add(Me.btnFind1)
        Me.GroupBox1.Controls.Add(Me.dtpEnd1)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.dtpBegin1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(866, 52)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "起始日期"
        '
        'dtpBegin1
        '
        Me.dtpBegin1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpBegin1.Location = New System.Drawing.Point(66, 19)
        Me.dtpBegin1.Name = "dtpBegin1"
        Me.dtpBegin1.Size = New System.Drawing.Size(110, 21)
        Me.dtpBegin1.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(190, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 12)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "终止日期"
        '
        'dtpEnd1
        '
        Me.dtpEnd1.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpEnd1.Location = New System.Drawing.Point(246, 19)
        Me.dtpEnd1.Name = "dtpEnd1"
        Me.dtpEnd1.Size = New System.Drawing.Size(110, 21)
        Me.dtpEnd1.TabIndex = 3
        '
        'btnFind1
        '
        Me.btnFind1.Location = New System.Drawing.Point(372, 17)
        Me.btnFind1.Name = "btnFind1"
        Me.btnFind1.Size = New System.Drawing.Size(75, 25)
        Me.btnFind1.TabIndex = 4
        Me.btnFind1.Text = "查询"
        Me.btnFind1.UseVisualStyleBackColor = True
        '
        'btnExcel1
        '
        Me.btnExcel1.Location = New System.Drawing.Point(452, 17)
        Me.btnExcel1.Name = "btnExcel1"
        Me.btnExcel1.Size = New System.Drawing.Size(75, 25)
        Me.btnExcel1.TabIndex = 5
        Me.btnExcel1.Text = "导出"
        Me.btnExcel1.UseVisualStyleBackColor = True
        '
        'btnClose1
        '
        Me.btnClose1.Location = New System.Drawing.Point(532, 17)
        Me.btnClose1.Name = "btnClose1"
        Me.btnClose1.Size = New System.Drawing.Size(75, 25)
        Me.btnClose1.TabIndex = 6
        Me.btnClose1.Text = "关闭"
        Me.btnClose1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(622, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "销售员"
        '
        'txtXS
        '
        Me.txtXS.Location = New System.Drawing.Point(668, 19)
        Me.txtXS.Name = "txtXS"
        Me.txtXS.Size = New System.Drawing.Size(120, 21)
        Me.txtXS.TabIndex = 8
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.dgvInfo2)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(872, 477)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "商品销售"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'dgvInfo2
        '
        Me.dgvInfo2.AllowUserToAddRows = False
        Me.dgvInfo2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInfo2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo2.Location = New System.Drawing.Point(3, 55)
        Me.dgvInfo2.Name = "dgvInfo2"
        Me.dgvInfo2.ReadOnly = True
        Me.dgvInfo2.Size = New System.Drawing.Size(866, 419)
        Me.dgvInfo2.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnClose2)
        Me.GroupBox2.Controls.Add(Me.btnExcel2)
        Me.GroupBox2.Controls.Add(Me.btnFind2)
        Me.GroupBox2.Controls.Add(Me.dtpEnd2)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.dtpBegin2)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(866, 52)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 24)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 12)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "起始日期"
        '
        'dtpBegin2
        '
        Me.dtpBegin2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpBegin2.Location = New System.Drawing.Point(66, 19)
        Me.dtpBegin2.Name = "dtpBegin2"
        Me.dtpBegin2.Size = New System.Drawing.Size(110, 21)
        Me.dtpBegin2.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(190, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "终止日期"
        '
        'dtpEnd2
        '
        Me.dtpEnd2.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpEnd2.Location = New System.Drawing.Point(246, 19)
        Me.dtpEnd2.Name = "dtpEnd2"
        Me.dtpEnd2.Size = New System.Drawing.Size(110, 21)
        Me.dtpEnd2.TabIndex = 3
        '
        'btnFind2
        '
        Me.btnFind2.Location = New System.Drawing.Point(372, 17)
        Me.btnFind2.Name = "btnFind2"
        Me.btnFind2.Size = New System.Drawing.Size(75, 25)
        Me.btnFind2.TabIndex = 4
        Me.btnFind2.Text = "查询"
        Me.btnFind2.UseVisualStyleBackColor = True
        '
        'btnExcel2
        '
        Me.btnExcel2.Location = New System.Drawing.Point(452, 17)
        Me.btnExcel2.Name = "btnExcel2"
        Me.btnExcel2.Size = New System.Drawing.Size(75, 25)
        Me.btnExcel2.TabIndex = 5
        Me.btnExcel2.Text = "导出"
        Me.btnExcel2.UseVisualStyleBackColor = True
        '
        'btnClose2
        '
        Me.btnClose2.Location = New System.Drawing.Point(532, 17)
        Me.btnClose2.Name = "btnClose2"
        Me.btnClose2.Size = New System.Drawing.Size(75, 25)
        Me.btnClose2.TabIndex = 6
        Me.btnClose2.Text = "关闭"
        Me.btnClose2.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.dgvInfo3)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(872, 477)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "销售汇总"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'dgvInfo3
        '
        Me.dgvInfo3.AllowUserToAddRows = False
        Me.dgvInfo3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvInfo3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgvInfo3.Location = New System.Drawing.Point(3, 55)
        Me.dgvInfo3.Name = "dgvInfo3"
        Me.dgvInfo3.ReadOnly = True
        Me.dgvInfo3.Size = New System.Drawing.Size(866, 419)
        Me.dgvInfo3.TabIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.btnClose3)
        Me.GroupBox3.Controls.Add(Me.btnExcel3)
        Me.GroupBox3.Controls.Add(Me.btnFind3)
        Me.GroupBox3.Controls.Add(Me.dtpEnd3)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.dtpBegin3)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(866, 52)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 24)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "起始日期"
        '
        'dtpBegin3
        '
        Me.dtpBegin3.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpBegin3.Location = New System.Drawing.Point(66, 19)
        Me.dtpBegin3.Name = "dtpBegin3"
        Me.dtpBegin3.Size = New System.Drawing.Size(110, 21)
        Me.dtpBegin3.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(190, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "终止日期"
        '
        'dtpEnd3
        '
        Me.dtpEnd3.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.dtpEnd3.Location = New System.Drawing.Point(246, 19)
        Me.dtpEnd3.Name = "dtpEnd3"
        Me.dtpEnd3.Size = New System.Drawing.Size(110, 21)
        Me.dtpEnd3.TabIndex = 3
        '
        'btnFind3
        '
        Me.btnFind3.Location = New System.Drawing.Point(372, 17)
        Me.btnFind3.Name = "btnFind3"
        Me.btnFind3.Size = New System.Drawing.Size(75, 25)
        Me.btnFind3.TabIndex = 4
        Me.btnFind3.Text = "查询"
        Me.btnFind3.UseVisualStyleBackColor = True
        '
        'btnExcel3
        '
        Me.btnExcel3.Location = New System.Drawing.Point(452, 17)
        Me.btnExcel3.Name = "btnExcel3"
        Me.btnExcel3.Size = New System.Drawing.Size(75, 25)
        Me.btnExcel3.TabIndex = 5
        Me.btnExcel3.Text = "导出"
        Me.btnExcel3.UseVisualStyleBackColor = True
        '
        'btnClose3
        '
        Me.btnClose3.Location = New System.Drawing.Point(532, 17)
        Me.btnClose3.Name = "btnClose3"
        Me.btnClose3.Size = New System.Drawing.Size(75, 25)
        Me.btnClose3.TabIndex = 6
        Me.btnClose3.Text = "关闭"
        Me.btnClose3.UseVisualStyleBackColor = True
        '
        'FrmXSYCX
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(880, 548)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Panel2)
        Me.Name = "FrmXSYCX"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "销售查询"
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.dgvName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvInfo3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_36_010_Business_DayRpt
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_36_010_Business_DayRpt))
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle61 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle62 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle63 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle64 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle65 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle66 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle67 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle68 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle69 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle70 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lbl_Title = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.btn_Print = New System.Windows.Forms.Button
        Me.btn_Search = New System.Windows.Forms.Button
        Me.dtp_ShiftDate = New System.Windows.Forms.DateTimePicker
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.btn_End = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.grd_DayRpt1 = New System.Windows.Forms.DataGridView
        Me.Rpt1_ACTUAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_INCOME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_BALANCE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_NUMBER_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_VIP_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_BILL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_SERVICE_FEE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_CREDIT_CD_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TICKET_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_EXCEED_TICKET = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.grd_DayRpt1_2 = New System.Windows.Forms.DataGridView
        Me.Rpt1_2_SHIFT_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_SHIFT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_SERVICE_FEE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_VIP_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_BILL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_CREDIT_CD_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_TICKET_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_EXCEED_TICKET = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_NUMBER_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_ACTUAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_INCOME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_BALANCE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grd_DayRpt1_1 = New System.Windows.Forms.DataGridView
        Me.Rpt1_SHIFT_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_SHIFT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_SERVICE_FEE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_VIP_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_BILL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_CREDIT_CD_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_TICKET_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_EXCEED_TICKET = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_NUMBER_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_ACTUAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_INCOME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_BALANCE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.grd_Rpt1_TranMas = New System.Windows.Forms.DataGridView
        Me.Rpt1_TranMas_COUNTER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_VIP_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_BILL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_SERVICE_FEE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_TICKET_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_CREDIT_CD_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_EXCEED_TICKET = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_RCPT_NUMBER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_LOGIN_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grd_DayRpt1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.grd_DayRpt1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_DayRpt1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        CType(Me.grd_Rpt1_TranMas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(40, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(928, 32)
        Me.Panel3.TabIndex = 235
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(40, 653)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(928, 47)
        Me.Panel4.TabIndex = 236
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(968, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(40, 700)
        Me.Panel6.TabIndex = 238
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(40, 700)
        Me.Panel5.TabIndex = 237
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(66, 983)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(55, 70)
        Me.Panel2.TabIndex = 217
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.lbl_Title)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Panel1.Location = New System.Drawing.Point(40, 32)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(928, 43)
        Me.Panel1.TabIndex = 239
        '
        'lbl_Title
        '
        Me.lbl_Title.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_Title.Font = New System.Drawing.Font("微軟正黑體", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Title.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Title.Name = "lbl_Title"
        Me.lbl_Title.Size = New System.Drawing.Size(928, 43)
        Me.lbl_Title.TabIndex = 19
        Me.lbl_Title.Text = "日 營 業 總 表"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.btn_Print)
        Me.Panel7.Controls.Add(Me.btn_Search)
        Me.Panel7.Controls.Add(Me.dtp_ShiftDate)
        Me.Panel7.Controls.Add(Me.Label1)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel7.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Panel7.Location = New System.Drawing.Point(40, 75)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(928, 69)
        Me.Panel7.TabIndex = 240
        '
        'btn_Print
        '
        Me.btn_Print.AutoSize = True
        Me.btn_Print.BackColor = System.Drawing.Color.White
        Me.btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Print.Image = CType(resources.GetObject("btn_Print.Image"), System.Drawing.Image)
        Me.btn_Print.Location = New System.Drawing.Point(529, 12)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(122, 43)
        Me.btn_Print.TabIndex = 168
        Me.btn_Print.UseVisualStyleBackColor = False
        '
        'btn_Search
        '
        Me.btn_Search.AutoSize = True
        Me.btn_Search.BackColor = System.Drawing.Color.White
        Me.btn_Search.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Search.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Search.ForeColor = System.Drawing.Color.Black
        Me.btn_Search.Image = CType(resources.GetObject("btn_Search.Image"), System.Drawing.Image)
        Me.btn_Search.Location = New System.Drawing.Point(401, 12)
        Me.btn_Search.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Search.Name = "btn_Search"
        Me.btn_Search.Size = New System.Drawing.Size(122, 43)
        Me.btn_Search.TabIndex = 161
        Me.btn_Search.UseVisualStyleBackColor = False
        '
        'dtp_ShiftDate
        '
        Me.dtp_ShiftDate.CalendarFont = New System.Drawing.Font("新細明體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_ShiftDate.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.dtp_ShiftDate.Location = New System.Drawing.Point(150, 15)
        Me.dtp_ShiftDate.Name = "dtp_ShiftDate"
        Me.dtp_ShiftDate.Size = New System.Drawing.Size(213, 39)
        Me.dtp_ShiftDate.TabIndex = 154
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(9, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 28)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = " 班別日期："
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.btn_End)
        Me.Panel8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel8.Location = New System.Drawing.Point(40, 613)
        Me.Panel8.Margin = New System.Windows.Forms.Padding(6, 5, 6, 5)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(928, 40)
        Me.Panel8.TabIndex = 241
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(806, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(6, 8, 6, 8)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 40)
        Me.btn_End.TabIndex = 217
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.grd_DayRpt1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(40, 144)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(928, 105)
        Me.GroupBox1.TabIndex = 242
        Me.GroupBox1.TabStop = False
        '
        'grd_DayRpt1
        '
        Me.grd_DayRpt1.AllowUserToAddRows = False
        Me.grd_DayRpt1.AllowUserToDeleteRows = False
        Me.grd_DayRpt1.AllowUserToResizeColumns = False
        Me.grd_DayRpt1.AllowUserToResizeRows = False
        DataGridViewCellStyle20.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_DayRpt1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle20
        Me.grd_DayRpt1.BackgroundColor = System.Drawing.Color.White
        Me.grd_DayRpt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle31.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_DayRpt1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.grd_DayRpt1.ColumnHeadersHeight = 30
        Me.grd_DayRpt1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rpt1_ACTUAL_MON, Me.Rpt1_INCOME, Me.Rpt1_BALANCE, Me.Rpt1_NUMBER_MON, Me.Rpt1_TOTAL_MON, Me.Rpt1_VIP_DISC_MON, Me.Rpt1_BILL_DISC_MON, Me.Rpt1_SERVICE_FEE, Me.Rpt1_CREDIT_CD_MON, Me.Rpt1_TICKET_MON, Me.Rpt1_EXCEED_TICKET, Me.Rpt1_MON1, Me.Rpt1_TOTAL_DIF_MON, Me.Rpt1_TOTAL_DISC_MON})
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle28.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle28.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_DayRpt1.DefaultCellStyle = DataGridViewCellStyle28
        Me.grd_DayRpt1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_DayRpt1.Location = New System.Drawing.Point(3, 29)
        Me.grd_DayRpt1.Name = "grd_DayRpt1"
        Me.grd_DayRpt1.ReadOnly = True
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle29.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle29.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle29.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_DayRpt1.RowHeadersDefaultCellStyle = DataGridViewCellStyle29
        Me.grd_DayRpt1.RowHeadersVisible = False
        DataGridViewCellStyle30.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_DayRpt1.RowsDefaultCellStyle = DataGridViewCellStyle30
        Me.grd_DayRpt1.RowTemplate.Height = 24
        Me.grd_DayRpt1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_DayRpt1.Size = New System.Drawing.Size(922, 73)
        Me.grd_DayRpt1.TabIndex = 37
        '
        'Rpt1_ACTUAL_MON
        '
        Me.Rpt1_ACTUAL_MON.DataPropertyName = "ACTUAL_MON"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle36.Format = "0.#"
        Me.Rpt1_ACTUAL_MON.DefaultCellStyle = DataGridViewCellStyle36
        Me.Rpt1_ACTUAL_MON.HeaderText = "應補現金"
        Me.Rpt1_ACTUAL_MON.Name = "Rpt1_ACTUAL_MON"
        Me.Rpt1_ACTUAL_MON.ReadOnly = True
        '
        'Rpt1_INCOME
        '
        Me.Rpt1_INCOME.DataPropertyName = "INCOME"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle37.Format = "0.#"
        Me.Rpt1_INCOME.DefaultCellStyle = DataGridViewCellStyle37
        Me.Rpt1_INCOME.HeaderText = "實補現金"
        Me.Rpt1_INCOME.Name = "Rpt1_INCOME"
        Me.Rpt1_INCOME.ReadOnly = True
        '
        'Rpt1_BALANCE
        '
        Me.Rpt1_BALANCE.DataPropertyName = "BALANCE"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle38.Format = "0.#"
        Me.Rpt1_BALANCE.DefaultCellStyle = DataGridViewCellStyle38
        Me.Rpt1_BALANCE.HeaderText = "差額"
        Me.Rpt1_BALANCE.Name = "Rpt1_BALANCE"
        Me.Rpt1_BALANCE.ReadOnly = True
        Me.Rpt1_BALANCE.Width = 80
        '
        'Rpt1_NUMBER_MON
        '
        Me.Rpt1_NUMBER_MON.DataPropertyName = "NUMBER_MON"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle32.Format = "0.#"
        Me.Rpt1_NUMBER_MON.DefaultCellStyle = DataGridViewCellStyle32
        Me.Rpt1_NUMBER_MON.HeaderText = "發票金額"
        Me.Rpt1_NUMBER_MON.Name = "Rpt1_NUMBER_MON"
        Me.Rpt1_NUMBER_MON.ReadOnly = True
        '
        'Rpt1_TOTAL_MON
        '
        Me.Rpt1_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle33.Format = "0.#"
        Me.Rpt1_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle33
        Me.Rpt1_TOTAL_MON.HeaderText = "總銷售額"
        Me.Rpt1_TOTAL_MON.Name = "Rpt1_TOTAL_MON"
        Me.Rpt1_TOTAL_MON.ReadOnly = True
        '
        'Rpt1_VIP_DISC_MON
        '
        Me.Rpt1_VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle34.Format = "0.#"
        Me.Rpt1_VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle34
        Me.Rpt1_VIP_DISC_MON.HeaderText = "總VIP折扣"
        Me.Rpt1_VIP_DISC_MON.Name = "Rpt1_VIP_DISC_MON"
        Me.Rpt1_VIP_DISC_MON.ReadOnly = True
        Me.Rpt1_VIP_DISC_MON.Width = 120
        '
        'Rpt1_BILL_DISC_MON
        '
        Me.Rpt1_BILL_DISC_MON.DataPropertyName = "BILL_DISC_MON"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.Format = "0.#"
        Me.Rpt1_BILL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle35
        Me.Rpt1_BILL_DISC_MON.HeaderText = "總一般折扣"
        Me.Rpt1_BILL_DISC_MON.Name = "Rpt1_BILL_DISC_MON"
        Me.Rpt1_BILL_DISC_MON.ReadOnly = True
        Me.Rpt1_BILL_DISC_MON.Width = 120
        '
        'Rpt1_SERVICE_FEE
        '
        Me.Rpt1_SERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.Format = "0.#"
        Me.Rpt1_SERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle1
        Me.Rpt1_SERVICE_FEE.HeaderText = "服務費總額"
        Me.Rpt1_SERVICE_FEE.Name = "Rpt1_SERVICE_FEE"
        Me.Rpt1_SERVICE_FEE.ReadOnly = True
        Me.Rpt1_SERVICE_FEE.Width = 120
        '
        'Rpt1_CREDIT_CD_MON
        '
        Me.Rpt1_CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle2.Format = "0.#"
        Me.Rpt1_CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle2
        Me.Rpt1_CREDIT_CD_MON.HeaderText = "刷卡"
        Me.Rpt1_CREDIT_CD_MON.Name = "Rpt1_CREDIT_CD_MON"
        Me.Rpt1_CREDIT_CD_MON.ReadOnly = True
        '
        'Rpt1_TICKET_MON
        '
        Me.Rpt1_TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle3.Format = "0.#"
        Me.Rpt1_TICKET_MON.DefaultCellStyle = DataGridViewCellStyle3
        Me.Rpt1_TICKET_MON.HeaderText = "餐券"
        Me.Rpt1_TICKET_MON.Name = "Rpt1_TICKET_MON"
        Me.Rpt1_TICKET_MON.ReadOnly = True
        '
        'Rpt1_EXCEED_TICKET
        '
        Me.Rpt1_EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle4.Format = "0.#"
        Me.Rpt1_EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle4
        Me.Rpt1_EXCEED_TICKET.HeaderText = "超收餐券"
        Me.Rpt1_EXCEED_TICKET.Name = "Rpt1_EXCEED_TICKET"
        Me.Rpt1_EXCEED_TICKET.ReadOnly = True
        '
        'Rpt1_MON1
        '
        Me.Rpt1_MON1.DataPropertyName = "MON1"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Format = "0.#"
        Me.Rpt1_MON1.DefaultCellStyle = DataGridViewCellStyle5
        Me.Rpt1_MON1.HeaderText = "餐點總額"
        Me.Rpt1_MON1.Name = "Rpt1_MON1"
        Me.Rpt1_MON1.ReadOnly = True
        Me.Rpt1_MON1.Width = 110
        '
        'Rpt1_TOTAL_DIF_MON
        '
        Me.Rpt1_TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.Format = "0.#"
        Me.Rpt1_TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle6
        Me.Rpt1_TOTAL_DIF_MON.HeaderText = "餐點總補差價"
        Me.Rpt1_TOTAL_DIF_MON.Name = "Rpt1_TOTAL_DIF_MON"
        Me.Rpt1_TOTAL_DIF_MON.ReadOnly = True
        Me.Rpt1_TOTAL_DIF_MON.Width = 150
        '
        'Rpt1_TOTAL_DISC_MON
        '
        Me.Rpt1_TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Format = "0.#"
        Me.Rpt1_TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle7
        Me.Rpt1_TOTAL_DISC_MON.HeaderText = "餐點總折扣"
        Me.Rpt1_TOTAL_DISC_MON.Name = "Rpt1_TOTAL_DISC_MON"
        Me.Rpt1_TOTAL_DISC_MON.ReadOnly = True
        Me.Rpt1_TOTAL_DISC_MON.Width = 120
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.grd_DayRpt1_2)
        Me.GroupBox2.Controls.Add(Me.grd_DayRpt1_1)
        Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(40, 249)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(928, 230)
        Me.GroupBox2.TabIndex = 243
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "各班銷售盈虧統計"
        '
        'grd_DayRpt1_2
        '
        Me.grd_DayRpt1_2.AllowUserToAddRows = False
        Me.grd_DayRpt1_2.AllowUserToDeleteRows = False
        Me.grd_DayRpt1_2.AllowUserToResizeColumns = False
        Me.grd_DayRpt1_2.AllowUserToResizeRows = False
        Me.grd_DayRpt1_2.BackgroundColor = System.Drawing.Color.White
        Me.grd_DayRpt1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle24.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle24.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle24.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle24.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_DayRpt1_2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle24
        Me.grd_DayRpt1_2.ColumnHeadersHeight = 30
        Me.grd_DayRpt1_2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rpt1_2_SHIFT_NAME, Me.Rpt1_2_SHIFT, Me.Rpt1_2_MON1, Me.Rpt1_2_TOTAL_DISC_MON, Me.Rpt1_2_TOTAL_DIF_MON, Me.Rpt1_2_SERVICE_FEE, Me.Rpt1_2_TOTAL_MON, Me.Rpt1_2_VIP_DISC_MON, Me.Rpt1_2_BILL_DISC_MON, Me.Rpt1_2_CREDIT_CD_MON, Me.Rpt1_2_TICKET_MON, Me.Rpt1_2_EXCEED_TICKET, Me.Rpt1_2_NUMBER_MON, Me.Rpt1_2_ACTUAL_MON, Me.Rpt1_2_INCOME, Me.Rpt1_2_BALANCE})
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_DayRpt1_2.DefaultCellStyle = DataGridViewCellStyle25
        Me.grd_DayRpt1_2.Dock = System.Windows.Forms.DockStyle.Top
        Me.grd_DayRpt1_2.Location = New System.Drawing.Point(3, 128)
        Me.grd_DayRpt1_2.Name = "grd_DayRpt1_2"
        Me.grd_DayRpt1_2.ReadOnly = True
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle26.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle26.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle26.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle26.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_DayRpt1_2.RowHeadersDefaultCellStyle = DataGridViewCellStyle26
        Me.grd_DayRpt1_2.RowHeadersVisible = False
        Me.grd_DayRpt1_2.RowTemplate.Height = 24
        Me.grd_DayRpt1_2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_DayRpt1_2.Size = New System.Drawing.Size(922, 99)
        Me.grd_DayRpt1_2.TabIndex = 33
        '
        'Rpt1_2_SHIFT_NAME
        '
        Me.Rpt1_2_SHIFT_NAME.DataPropertyName = "SHIFT_NAME"
        DataGridViewCellStyle21.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle21.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle21.ForeColor = System.Drawing.Color.Black
        Me.Rpt1_2_SHIFT_NAME.DefaultCellStyle = DataGridViewCellStyle21
        Me.Rpt1_2_SHIFT_NAME.HeaderText = "班別"
        Me.Rpt1_2_SHIFT_NAME.Name = "Rpt1_2_SHIFT_NAME"
        Me.Rpt1_2_SHIFT_NAME.ReadOnly = True
        Me.Rpt1_2_SHIFT_NAME.Visible = False
        '
        'Rpt1_2_SHIFT
        '
        Me.Rpt1_2_SHIFT.DataPropertyName = "SHIFT"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle22.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Rpt1_2_SHIFT.DefaultCellStyle = DataGridViewCellStyle22
        Me.Rpt1_2_SHIFT.HeaderText = "班別"
        Me.Rpt1_2_SHIFT.Name = "Rpt1_2_SHIFT"
        Me.Rpt1_2_SHIFT.ReadOnly = True
        Me.Rpt1_2_SHIFT.Width = 80
        '
        'Rpt1_2_MON1
        '
        Me.Rpt1_2_MON1.DataPropertyName = "MON1"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle23.Format = "0.#"
        Me.Rpt1_2_MON1.DefaultCellStyle = DataGridViewCellStyle23
        Me.Rpt1_2_MON1.HeaderText = "餐點總額"
        Me.Rpt1_2_MON1.Name = "Rpt1_2_MON1"
        Me.Rpt1_2_MON1.ReadOnly = True
        Me.Rpt1_2_MON1.Visible = False
        Me.Rpt1_2_MON1.Width = 110
        '
        'Rpt1_2_TOTAL_DISC_MON
        '
        Me.Rpt1_2_TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.Format = "0.#"
        Me.Rpt1_2_TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle27
        Me.Rpt1_2_TOTAL_DISC_MON.HeaderText = "餐點總折扣"
        Me.Rpt1_2_TOTAL_DISC_MON.Name = "Rpt1_2_TOTAL_DISC_MON"
        Me.Rpt1_2_TOTAL_DISC_MON.ReadOnly = True
        Me.Rpt1_2_TOTAL_DISC_MON.Visible = False
        Me.Rpt1_2_TOTAL_DISC_MON.Width = 120
        '
        'Rpt1_2_TOTAL_DIF_MON
        '
        Me.Rpt1_2_TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle40.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle40.Format = "0.#"
        Me.Rpt1_2_TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle40
        Me.Rpt1_2_TOTAL_DIF_MON.HeaderText = "餐點總補差價"
        Me.Rpt1_2_TOTAL_DIF_MON.Name = "Rpt1_2_TOTAL_DIF_MON"
        Me.Rpt1_2_TOTAL_DIF_MON.ReadOnly = True
        Me.Rpt1_2_TOTAL_DIF_MON.Visible = False
        Me.Rpt1_2_TOTAL_DIF_MON.Width = 150
        '
        'Rpt1_2_SERVICE_FEE
        '
        Me.Rpt1_2_SERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle41.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle41.Format = "0.#"
        Me.Rpt1_2_SERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle41
        Me.Rpt1_2_SERVICE_FEE.HeaderText = "服務費總額"
        Me.Rpt1_2_SERVICE_FEE.Name = "Rpt1_2_SERVICE_FEE"
        Me.Rpt1_2_SERVICE_FEE.ReadOnly = True
        Me.Rpt1_2_SERVICE_FEE.Visible = False
        Me.Rpt1_2_SERVICE_FEE.Width = 120
        '
        'Rpt1_2_TOTAL_MON
        '
        Me.Rpt1_2_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle42.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle42.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle42.Format = "0.#"
        Me.Rpt1_2_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle42
        Me.Rpt1_2_TOTAL_MON.HeaderText = "總銷售金額"
        Me.Rpt1_2_TOTAL_MON.Name = "Rpt1_2_TOTAL_MON"
        Me.Rpt1_2_TOTAL_MON.ReadOnly = True
        Me.Rpt1_2_TOTAL_MON.Width = 120
        '
        'Rpt1_2_VIP_DISC_MON
        '
        Me.Rpt1_2_VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle43.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle43.Format = "0.#"
        Me.Rpt1_2_VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle43
        Me.Rpt1_2_VIP_DISC_MON.HeaderText = "VIP折扣"
        Me.Rpt1_2_VIP_DISC_MON.Name = "Rpt1_2_VIP_DISC_MON"
        Me.Rpt1_2_VIP_DISC_MON.ReadOnly = True
        Me.Rpt1_2_VIP_DISC_MON.Visible = False
        '
        'Rpt1_2_BILL_DISC_MON
        '
        Me.Rpt1_2_BILL_DISC_MON.DataPropertyName = "BILL_DISC_MON"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle44.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle44.Format = "0.#"
        Me.Rpt1_2_BILL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle44
        Me.Rpt1_2_BILL_DISC_MON.HeaderText = "一般折扣"
        Me.Rpt1_2_BILL_DISC_MON.Name = "Rpt1_2_BILL_DISC_MON"
        Me.Rpt1_2_BILL_DISC_MON.ReadOnly = True
        '
        'Rpt1_2_CREDIT_CD_MON
        '
        Me.Rpt1_2_CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle45.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle45.Format = "0.#"
        Me.Rpt1_2_CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle45
        Me.Rpt1_2_CREDIT_CD_MON.HeaderText = "刷卡金額"
        Me.Rpt1_2_CREDIT_CD_MON.Name = "Rpt1_2_CREDIT_CD_MON"
        Me.Rpt1_2_CREDIT_CD_MON.ReadOnly = True
        '
        'Rpt1_2_TICKET_MON
        '
        Me.Rpt1_2_TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle46.Format = "0.#"
        Me.Rpt1_2_TICKET_MON.DefaultCellStyle = DataGridViewCellStyle46
        Me.Rpt1_2_TICKET_MON.HeaderText = "餐券金額"
        Me.Rpt1_2_TICKET_MON.Name = "Rpt1_2_TICKET_MON"
        Me.Rpt1_2_TICKET_MON.ReadOnly = True
        '
        'Rpt1_2_EXCEED_TICKET
        '
        Me.Rpt1_2_EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle47.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle47.Format = "0.#"
        Me.Rpt1_2_EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle47
        Me.Rpt1_2_EXCEED_TICKET.HeaderText = "超收餐券"
        Me.Rpt1_2_EXCEED_TICKET.Name = "Rpt1_2_EXCEED_TICKET"
        Me.Rpt1_2_EXCEED_TICKET.ReadOnly = True
        '
        'Rpt1_2_NUMBER_MON
        '
        Me.Rpt1_2_NUMBER_MON.DataPropertyName = "NUMBER_MON"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.Format = "0.#"
        Me.Rpt1_2_NUMBER_MON.DefaultCellStyle = DataGridViewCellStyle8
        Me.Rpt1_2_NUMBER_MON.HeaderText = "發票金額"
        Me.Rpt1_2_NUMBER_MON.Name = "Rpt1_2_NUMBER_MON"
        Me.Rpt1_2_NUMBER_MON.ReadOnly = True
        '
        'Rpt1_2_ACTUAL_MON
        '
        Me.Rpt1_2_ACTUAL_MON.DataPropertyName = "ACTUAL_MON"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.Format = "0.#"
        Me.Rpt1_2_ACTUAL_MON.DefaultCellStyle = DataGridViewCellStyle9
        Me.Rpt1_2_ACTUAL_MON.HeaderText = "應補現金"
        Me.Rpt1_2_ACTUAL_MON.Name = "Rpt1_2_ACTUAL_MON"
        Me.Rpt1_2_ACTUAL_MON.ReadOnly = True
        '
        'Rpt1_2_INCOME
        '
        Me.Rpt1_2_INCOME.DataPropertyName = "INCOME"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.Format = "0.#"
        Me.Rpt1_2_INCOME.DefaultCellStyle = DataGridViewCellStyle10
        Me.Rpt1_2_INCOME.HeaderText = "實補現金"
        Me.Rpt1_2_INCOME.Name = "Rpt1_2_INCOME"
        Me.Rpt1_2_INCOME.ReadOnly = True
        '
        'Rpt1_2_BALANCE
        '
        Me.Rpt1_2_BALANCE.DataPropertyName = "BALANCE"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle11.Format = "0.#"
        Me.Rpt1_2_BALANCE.DefaultCellStyle = DataGridViewCellStyle11
        Me.Rpt1_2_BALANCE.HeaderText = "差額"
        Me.Rpt1_2_BALANCE.Name = "Rpt1_2_BALANCE"
        Me.Rpt1_2_BALANCE.ReadOnly = True
        Me.Rpt1_2_BALANCE.Width = 80
        '
        'grd_DayRpt1_1
        '
        Me.grd_DayRpt1_1.AllowUserToAddRows = False
        Me.grd_DayRpt1_1.AllowUserToDeleteRows = False
        Me.grd_DayRpt1_1.AllowUserToResizeColumns = False
        Me.grd_DayRpt1_1.AllowUserToResizeRows = False
        Me.grd_DayRpt1_1.BackgroundColor = System.Drawing.Color.White
        Me.grd_DayRpt1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle14.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_DayRpt1_1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.grd_DayRpt1_1.ColumnHeadersHeight = 30
        Me.grd_DayRpt1_1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rpt1_SHIFT_NAME, Me.Rpt1_1_SHIFT, Me.Rpt1_1_MON1, Me.Rpt1_1_TOTAL_DISC_MON, Me.Rpt1_1_TOTAL_DIF_MON, Me.Rpt1_1_SERVICE_FEE, Me.Rpt1_1_VIP_DISC_MON, Me.Rpt1_1_BILL_DISC_MON, Me.Rpt1_1_TOTAL_MON, Me.Rpt1_1_CREDIT_CD_MON, Me.Rpt1_1_TICKET_MON, Me.Rpt1_1_EXCEED_TICKET, Me.Rpt1_1_NUMBER_MON, Me.Rpt1_1_ACTUAL_MON, Me.Rpt1_1_INCOME, Me.Rpt1_1_BALANCE})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_DayRpt1_1.DefaultCellStyle = DataGridViewCellStyle16
        Me.grd_DayRpt1_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.grd_DayRpt1_1.Location = New System.Drawing.Point(3, 29)
        Me.grd_DayRpt1_1.Name = "grd_DayRpt1_1"
        Me.grd_DayRpt1_1.ReadOnly = True
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle17.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_DayRpt1_1.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.grd_DayRpt1_1.RowHeadersVisible = False
        Me.grd_DayRpt1_1.RowTemplate.Height = 24
        Me.grd_DayRpt1_1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_DayRpt1_1.Size = New System.Drawing.Size(922, 99)
        Me.grd_DayRpt1_1.TabIndex = 32
        '
        'Rpt1_SHIFT_NAME
        '
        Me.Rpt1_SHIFT_NAME.DataPropertyName = "SHIFT_NAME"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        Me.Rpt1_SHIFT_NAME.DefaultCellStyle = DataGridViewCellStyle12
        Me.Rpt1_SHIFT_NAME.HeaderText = "班別"
        Me.Rpt1_SHIFT_NAME.Name = "Rpt1_SHIFT_NAME"
        Me.Rpt1_SHIFT_NAME.ReadOnly = True
        Me.Rpt1_SHIFT_NAME.Visible = False
        '
        'Rpt1_1_SHIFT
        '
        Me.Rpt1_1_SHIFT.DataPropertyName = "SHIFT"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle13.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Rpt1_1_SHIFT.DefaultCellStyle = DataGridViewCellStyle13
        Me.Rpt1_1_SHIFT.HeaderText = "班別"
        Me.Rpt1_1_SHIFT.Name = "Rpt1_1_SHIFT"
        Me.Rpt1_1_SHIFT.ReadOnly = True
        Me.Rpt1_1_SHIFT.Width = 80
        '
        'Rpt1_1_MON1
        '
        Me.Rpt1_1_MON1.DataPropertyName = "MON1"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.Format = "0.#"
        Me.Rpt1_1_MON1.DefaultCellStyle = DataGridViewCellStyle15
        Me.Rpt1_1_MON1.HeaderText = "餐點總額"
        Me.Rpt1_1_MON1.Name = "Rpt1_1_MON1"
        Me.Rpt1_1_MON1.ReadOnly = True
        Me.Rpt1_1_MON1.Width = 110
        '
        'Rpt1_1_TOTAL_DISC_MON
        '
        Me.Rpt1_1_TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle18.Format = "0.#"
        Me.Rpt1_1_TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle18
        Me.Rpt1_1_TOTAL_DISC_MON.HeaderText = "餐點總折扣"
        Me.Rpt1_1_TOTAL_DISC_MON.Name = "Rpt1_1_TOTAL_DISC_MON"
        Me.Rpt1_1_TOTAL_DISC_MON.ReadOnly = True
        Me.Rpt1_1_TOTAL_DISC_MON.Width = 120
        '
        'Rpt1_1_TOTAL_DIF_MON
        '
        Me.Rpt1_1_TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle19.Format = "0.#"
        Me.Rpt1_1_TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle19
        Me.Rpt1_1_TOTAL_DIF_MON.HeaderText = "餐點總補差價"
        Me.Rpt1_1_TOTAL_DIF_MON.Name = "Rpt1_1_TOTAL_DIF_MON"
        Me.Rpt1_1_TOTAL_DIF_MON.ReadOnly = True
        Me.Rpt1_1_TOTAL_DIF_MON.Width = 150
        '
        'Rpt1_1_SERVICE_FEE
        '
        Me.Rpt1_1_SERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle48.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle48.Format = "0.#"
        Me.Rpt1_1_SERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle48
        Me.Rpt1_1_SERVICE_FEE.HeaderText = "服務費總額"
        Me.Rpt1_1_SERVICE_FEE.Name = "Rpt1_1_SERVICE_FEE"
        Me.Rpt1_1_SERVICE_FEE.ReadOnly = True
        Me.Rpt1_1_SERVICE_FEE.Width = 120
        '
        'Rpt1_1_VIP_DISC_MON
        '
        Me.Rpt1_1_VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle49.Format = "0.#"
        Me.Rpt1_1_VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle49
        Me.Rpt1_1_VIP_DISC_MON.HeaderText = "總VIP折扣"
        Me.Rpt1_1_VIP_DISC_MON.Name = "Rpt1_1_VIP_DISC_MON"
        Me.Rpt1_1_VIP_DISC_MON.ReadOnly = True
        Me.Rpt1_1_VIP_DISC_MON.Width = 120
        '
        'Rpt1_1_BILL_DISC_MON
        '
        Me.Rpt1_1_BILL_DISC_MON.DataPropertyName = "BILL_DISC_MON"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle50.Format = "0.#"
        Me.Rpt1_1_BILL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle50
        Me.Rpt1_1_BILL_DISC_MON.HeaderText = "總一般折扣"
        Me.Rpt1_1_BILL_DISC_MON.Name = "Rpt1_1_BILL_DISC_MON"
        Me.Rpt1_1_BILL_DISC_MON.ReadOnly = True
        Me.Rpt1_1_BILL_DISC_MON.Width = 120
        '
        'Rpt1_1_TOTAL_MON
        '
        Me.Rpt1_1_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle51.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle51.Format = "0.#"
        Me.Rpt1_1_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle51
        Me.Rpt1_1_TOTAL_MON.HeaderText = "總銷售額"
        Me.Rpt1_1_TOTAL_MON.Name = "Rpt1_1_TOTAL_MON"
        Me.Rpt1_1_TOTAL_MON.ReadOnly = True
        '
        'Rpt1_1_CREDIT_CD_MON
        '
        Me.Rpt1_1_CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle52.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle52.Format = "0.#"
        Me.Rpt1_1_CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle52
        Me.Rpt1_1_CREDIT_CD_MON.HeaderText = "刷卡"
        Me.Rpt1_1_CREDIT_CD_MON.Name = "Rpt1_1_CREDIT_CD_MON"
        Me.Rpt1_1_CREDIT_CD_MON.ReadOnly = True
        Me.Rpt1_1_CREDIT_CD_MON.Visible = False
        '
        'Rpt1_1_TICKET_MON
        '
        Me.Rpt1_1_TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle53.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle53.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle53.Format = "0.#"
        Me.Rpt1_1_TICKET_MON.DefaultCellStyle = DataGridViewCellStyle53
        Me.Rpt1_1_TICKET_MON.HeaderText = "餐券"
        Me.Rpt1_1_TICKET_MON.Name = "Rpt1_1_TICKET_MON"
        Me.Rpt1_1_TICKET_MON.ReadOnly = True
        Me.Rpt1_1_TICKET_MON.Visible = False
        '
        'Rpt1_1_EXCEED_TICKET
        '
        Me.Rpt1_1_EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle54.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle54.Format = "0.#"
        Me.Rpt1_1_EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle54
        Me.Rpt1_1_EXCEED_TICKET.HeaderText = "超收餐券"
        Me.Rpt1_1_EXCEED_TICKET.Name = "Rpt1_1_EXCEED_TICKET"
        Me.Rpt1_1_EXCEED_TICKET.ReadOnly = True
        Me.Rpt1_1_EXCEED_TICKET.Visible = False
        '
        'Rpt1_1_NUMBER_MON
        '
        Me.Rpt1_1_NUMBER_MON.DataPropertyName = "NUMBER_MON"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle55.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle55.Format = "0.#"
        Me.Rpt1_1_NUMBER_MON.DefaultCellStyle = DataGridViewCellStyle55
        Me.Rpt1_1_NUMBER_MON.HeaderText = "發票金額"
        Me.Rpt1_1_NUMBER_MON.Name = "Rpt1_1_NUMBER_MON"
        Me.Rpt1_1_NUMBER_MON.ReadOnly = True
        '
        'Rpt1_1_ACTUAL_MON
        '
        Me.Rpt1_1_ACTUAL_MON.DataPropertyName = "ACTUAL_MON"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle56.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle56.Format = "0.#"
        Me.Rpt1_1_ACTUAL_MON.DefaultCellStyle = DataGridViewCellStyle56
        Me.Rpt1_1_ACTUAL_MON.HeaderText = "應補現金"
        Me.Rpt1_1_ACTUAL_MON.Name = "Rpt1_1_ACTUAL_MON"
        Me.Rpt1_1_ACTUAL_MON.ReadOnly = True
        Me.Rpt1_1_ACTUAL_MON.Visible = False
        '
        'Rpt1_1_INCOME
        '
        Me.Rpt1_1_INCOME.DataPropertyName = "INCOME"
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle57.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle57.Format = "0.#"
        Me.Rpt1_1_INCOME.DefaultCellStyle = DataGridViewCellStyle57
        Me.Rpt1_1_INCOME.HeaderText = "實補現金"
        Me.Rpt1_1_INCOME.Name = "Rpt1_1_INCOME"
        Me.Rpt1_1_INCOME.ReadOnly = True
        Me.Rpt1_1_INCOME.Visible = False
        '
        'Rpt1_1_BALANCE
        '
        Me.Rpt1_1_BALANCE.DataPropertyName = "BALANCE"
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle58.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle58.Format = "0.#"
        Me.Rpt1_1_BALANCE.DefaultCellStyle = DataGridViewCellStyle58
        Me.Rpt1_1_BALANCE.HeaderText = "差額"
        Me.Rpt1_1_BALANCE.Name = "Rpt1_1_BALANCE"
        Me.Rpt1_1_BALANCE.ReadOnly = True
        Me.Rpt1_1_BALANCE.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.Controls.Add(Me.grd_Rpt1_TranMas)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(40, 479)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(928, 134)
        Me.GroupBox3.TabIndex = 244
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "該班交易單據資料"
        '
        'grd_Rpt1_TranMas
        '
        Me.grd_Rpt1_TranMas.AllowUserToAddRows = False
        Me.grd_Rpt1_TranMas.AllowUserToDeleteRows = False
        Me.grd_Rpt1_TranMas.AllowUserToResizeColumns = False
        Me.grd_Rpt1_TranMas.AllowUserToResizeRows = False
        Me.grd_Rpt1_TranMas.BackgroundColor = System.Drawing.Color.White
        Me.grd_Rpt1_TranMas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle39.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle39.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle39.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle39.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Rpt1_TranMas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle39
        Me.grd_Rpt1_TranMas.ColumnHeadersHeight = 30
        Me.grd_Rpt1_TranMas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rpt1_TranMas_COUNTER_NO, Me.Rpt1_TranMas_SER_NO, Me.Rpt1_TranMas_MON1, Me.Rpt1_TranMas_TOTAL_DISC_MON, Me.Rpt1_TranMas_TOTAL_DIF_MON, Me.Rpt1_TranMas_VIP_DISC_MON, Me.Rpt1_TranMas_BILL_DISC_MON, Me.Rpt1_TranMas_SERVICE_FEE, Me.Rpt1_TranMas_TOTAL_MON, Me.Rpt1_TranMas_TICKET_MON, Me.Rpt1_TranMas_CREDIT_CD_MON, Me.Rpt1_TranMas_EXCEED_TICKET, Me.Rpt1_TranMas_RCPT_NUMBER, Me.Rpt1_TranMas_LOGIN_TIME})
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle59.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_Rpt1_TranMas.DefaultCellStyle = DataGridViewCellStyle59
        Me.grd_Rpt1_TranMas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_Rpt1_TranMas.Location = New System.Drawing.Point(3, 29)
        Me.grd_Rpt1_TranMas.Name = "grd_Rpt1_TranMas"
        Me.grd_Rpt1_TranMas.ReadOnly = True
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle60.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Rpt1_TranMas.RowHeadersDefaultCellStyle = DataGridViewCellStyle60
        Me.grd_Rpt1_TranMas.RowHeadersVisible = False
        Me.grd_Rpt1_TranMas.RowTemplate.Height = 24
        Me.grd_Rpt1_TranMas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_Rpt1_TranMas.Size = New System.Drawing.Size(922, 102)
        Me.grd_Rpt1_TranMas.TabIndex = 33
        '
        'Rpt1_TranMas_COUNTER_NO
        '
        Me.Rpt1_TranMas_COUNTER_NO.DataPropertyName = "COUNTER_NO"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle61.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.Color.Black
        Me.Rpt1_TranMas_COUNTER_NO.DefaultCellStyle = DataGridViewCellStyle61
        Me.Rpt1_TranMas_COUNTER_NO.HeaderText = "收銀機"
        Me.Rpt1_TranMas_COUNTER_NO.Name = "Rpt1_TranMas_COUNTER_NO"
        Me.Rpt1_TranMas_COUNTER_NO.ReadOnly = True
        '
        'Rpt1_TranMas_SER_NO
        '
        Me.Rpt1_TranMas_SER_NO.DataPropertyName = "SER_NO"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle62.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle62.ForeColor = System.Drawing.Color.Black
        Me.Rpt1_TranMas_SER_NO.DefaultCellStyle = DataGridViewCellStyle62
        Me.Rpt1_TranMas_SER_NO.HeaderText = "流水號"
        Me.Rpt1_TranMas_SER_NO.Name = "Rpt1_TranMas_SER_NO"
        Me.Rpt1_TranMas_SER_NO.ReadOnly = True
        Me.Rpt1_TranMas_SER_NO.Width = 170
        '
        'Rpt1_TranMas_MON1
        '
        Me.Rpt1_TranMas_MON1.DataPropertyName = "MON1"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle63.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle63.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle63.Format = "0.#"
        Me.Rpt1_TranMas_MON1.DefaultCellStyle = DataGridViewCellStyle63
        Me.Rpt1_TranMas_MON1.HeaderText = "餐點總額"
        Me.Rpt1_TranMas_MON1.Name = "Rpt1_TranMas_MON1"
        Me.Rpt1_TranMas_MON1.ReadOnly = True
        Me.Rpt1_TranMas_MON1.Width = 120
        '
        'Rpt1_TranMas_TOTAL_DISC_MON
        '
        Me.Rpt1_TranMas_TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle64.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle64.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle64.Format = "0.#"
        Me.Rpt1_TranMas_TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle64
        Me.Rpt1_TranMas_TOTAL_DISC_MON.HeaderText = "餐點折扣"
        Me.Rpt1_TranMas_TOTAL_DISC_MON.Name = "Rpt1_TranMas_TOTAL_DISC_MON"
        Me.Rpt1_TranMas_TOTAL_DISC_MON.ReadOnly = True
        Me.Rpt1_TranMas_TOTAL_DISC_MON.Width = 120
        '
        'Rpt1_TranMas_TOTAL_DIF_MON
        '
        Me.Rpt1_TranMas_TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle65.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle65.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle65.Format = "0.#"
        Me.Rpt1_TranMas_TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle65
        Me.Rpt1_TranMas_TOTAL_DIF_MON.HeaderText = "補價差"
        Me.Rpt1_TranMas_TOTAL_DIF_MON.Name = "Rpt1_TranMas_TOTAL_DIF_MON"
        Me.Rpt1_TranMas_TOTAL_DIF_MON.ReadOnly = True
        '
        'Rpt1_TranMas_VIP_DISC_MON
        '
        Me.Rpt1_TranMas_VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle66.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle66.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle66.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle66.Format = "0.#"
        Me.Rpt1_TranMas_VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle66
        Me.Rpt1_TranMas_VIP_DISC_MON.HeaderText = "VIP折扣"
        Me.Rpt1_TranMas_VIP_DISC_MON.Name = "Rpt1_TranMas_VIP_DISC_MON"
        Me.Rpt1_TranMas_VIP_DISC_MON.ReadOnly = True
        Me.Rpt1_TranMas_VIP_DISC_MON.Width = 120
        '
        'Rpt1_TranMas_BILL_DISC_MON
        '
        Me.Rpt1_TranMas_BILL_DISC_MON.DataPropertyName = "BILL_DISC_MON"
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle67.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle67.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle67.Format = "0.#"
        Me.Rpt1_TranMas_BILL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle67
        Me.Rpt1_TranMas_BILL_DISC_MON.HeaderText = "一般折扣"
        Me.Rpt1_TranMas_BILL_DISC_MON.Name = "Rpt1_TranMas_BILL_DISC_MON"
        Me.Rpt1_TranMas_BILL_DISC_MON.ReadOnly = True
        '
        'Rpt1_TranMas_SERVICE_FEE
        '
        Me.Rpt1_TranMas_SERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle68.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle68.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle68.Format = "0.#"
        Me.Rpt1_TranMas_SERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle68
        Me.Rpt1_TranMas_SERVICE_FEE.HeaderText = "服務費"
        Me.Rpt1_TranMas_SERVICE_FEE.Name = "Rpt1_TranMas_SERVICE_FEE"
        Me.Rpt1_TranMas_SERVICE_FEE.ReadOnly = True
        '
        'Rpt1_TranMas_TOTAL_MON
        '
        Me.Rpt1_TranMas_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle69.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle69.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle69.Format = "0.#"
        Me.Rpt1_TranMas_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle69
        Me.Rpt1_TranMas_TOTAL_MON.HeaderText = "總消費額"
        Me.Rpt1_TranMas_TOTAL_MON.Name = "Rpt1_TranMas_TOTAL_MON"
        Me.Rpt1_TranMas_TOTAL_MON.ReadOnly = True
        Me.Rpt1_TranMas_TOTAL_MON.Width = 120
        '
        'Rpt1_TranMas_TICKET_MON
        '
        Me.Rpt1_TranMas_TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle70.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle70.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle70.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle70.Format = "0.#"
        Me.Rpt1_TranMas_TICKET_MON.DefaultCellStyle = DataGridViewCellStyle70
        Me.Rpt1_TranMas_TICKET_MON.HeaderText = "餐券金額"
        Me.Rpt1_TranMas_TICKET_MON.Name = "Rpt1_TranMas_TICKET_MON"
        Me.Rpt1_TranMas_TICKET_MON.ReadOnly = True
        Me.Rpt1_TranMas_TICKET_MON.Width = 120
        '
        'Rpt1_TranMas_CREDIT_CD_MON
        '
        Me.Rpt1_TranMas_CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle71.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle71.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle71.Format = "0.#"
        Me.Rpt1_TranMas_CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle71
        Me.Rpt1_TranMas_CREDIT_CD_MON.HeaderText = "刷卡金額"
        Me.Rpt1_TranMas_CREDIT_CD_MON.Name = "Rpt1_TranMas_CREDIT_CD_MON"
        Me.Rpt1_TranMas_CREDIT_CD_MON.ReadOnly = True
        Me.Rpt1_TranMas_CREDIT_CD_MON.Width = 120
        '
        'Rpt1_TranMas_EXCEED_TICKET
        '
        Me.Rpt1_TranMas_EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle72.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle72.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle72.Format = "0.#"
        Me.Rpt1_TranMas_EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle72
        Me.Rpt1_TranMas_EXCEED_TICKET.HeaderText = "餐券超收額"
        Me.Rpt1_TranMas_EXCEED_TICKET.Name = "Rpt1_TranMas_EXCEED_TICKET"
        Me.Rpt1_TranMas_EXCEED_TICKET.ReadOnly = True
        Me.Rpt1_TranMas_EXCEED_TICKET.Width = 150
        '
        'Rpt1_TranMas_RCPT_NUMBER
        '
        Me.Rpt1_TranMas_RCPT_NUMBER.DataPropertyName = "RCPT_NUMBER"
        DataGridViewCellStyle73.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle73.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle73.ForeColor = System.Drawing.Color.Black
        Me.Rpt1_TranMas_RCPT_NUMBER.DefaultCellStyle = DataGridViewCellStyle73
        Me.Rpt1_TranMas_RCPT_NUMBER.HeaderText = "發票號碼"
        Me.Rpt1_TranMas_RCPT_NUMBER.Name = "Rpt1_TranMas_RCPT_NUMBER"
        Me.Rpt1_TranMas_RCPT_NUMBER.ReadOnly = True
        Me.Rpt1_TranMas_RCPT_NUMBER.Width = 180
        '
        'Rpt1_TranMas_LOGIN_TIME
        '
        Me.Rpt1_TranMas_LOGIN_TIME.DataPropertyName = "LOGIN_TIME"
        Me.Rpt1_TranMas_LOGIN_TIME.HeaderText = "登入時間"
        Me.Rpt1_TranMas_LOGIN_TIME.Name = "Rpt1_TranMas_LOGIN_TIME"
        Me.Rpt1_TranMas_LOGIN_TIME.ReadOnly = True
        Me.Rpt1_TranMas_LOGIN_TIME.Visible = False
        '
        'fm_36_010_Business_DayRpt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1008, 700)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Font = New System.Drawing.Font("新細明體", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "fm_36_010_Business_DayRpt"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.grd_DayRpt1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.grd_DayRpt1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_DayRpt1_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.grd_Rpt1_TranMas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents btn_Search As System.Windows.Forms.Button
    Friend WithEvents dtp_ShiftDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grd_DayRpt1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents grd_DayRpt1_2 As System.Windows.Forms.DataGridView
    Friend WithEvents grd_DayRpt1_1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents grd_Rpt1_TranMas As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Print As System.Windows.Forms.Button
    Friend WithEvents Rpt1_ACTUAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_INCOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_BALANCE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_NUMBER_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_VIP_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_BILL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_SERVICE_FEE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_CREDIT_CD_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TICKET_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_EXCEED_TICKET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_SHIFT_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_SHIFT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_SERVICE_FEE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_VIP_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_BILL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_CREDIT_CD_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_TICKET_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_EXCEED_TICKET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_NUMBER_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_ACTUAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_INCOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_BALANCE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_SHIFT_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_SHIFT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_SERVICE_FEE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_VIP_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_BILL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_CREDIT_CD_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_TICKET_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_EXCEED_TICKET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_NUMBER_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_ACTUAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_INCOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_BALANCE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_COUNTER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_VIP_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_BILL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_SERVICE_FEE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_TICKET_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_CREDIT_CD_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_EXCEED_TICKET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_RCPT_NUMBER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_LOGIN_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_36_002_ShiftRpt1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_36_002_ShiftRpt1))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle21 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle42 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle43 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle71 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle72 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle73 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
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
        Dim DataGridViewCellStyle24 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle44 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle49 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle50 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle51 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle52 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle53 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lbl_Title = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.btn_Print = New System.Windows.Forms.Button
        Me.btn_Remake = New System.Windows.Forms.Button
        Me.btn_End = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.grd_ShiftRpt1_2 = New System.Windows.Forms.DataGridView
        Me.grd_ShiftRpt1_1 = New System.Windows.Forms.DataGridView
        Me.grp_TranMas = New System.Windows.Forms.GroupBox
        Me.grd_Rpt1_TranMas = New System.Windows.Forms.DataGridView
        Me.grp_TranDet = New System.Windows.Forms.GroupBox
        Me.grd_Rpt1_TranDet = New System.Windows.Forms.DataGridView
        Me.Rpt1_TranDet_SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranDet_LOGIN_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranDet_PRD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranDet_PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranDet_PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranDet_AMOUNT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranDet_FLAVOR_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranDet_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranDet_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranDet_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranDet_TRAN_CLASS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranDet_M_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranDet_S_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranDet_FLAVOR_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_1_COUNTER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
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
        Me.Rtp1_1_USER_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_COUNTER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_SERVICE_FEE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_CREDIT_CD_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_TICKET_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_EXCEED_TICKET = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_VIP_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_NUMBER_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_BILL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_ACTUAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_INCOME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_BALANCE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_2_USER_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_COUNTER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_MON1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_TOTAL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_TOTAL_DIF_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_SERVICE_FEE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_VIP_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TransMas_BILL_DISC_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_TICKET_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_CREDIT_CD_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_EXCEED_TICKET = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_RCPT_NUMBER = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Rpt1_TranMas_LOGIN_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Panel5.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.grd_ShiftRpt1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grd_ShiftRpt1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_TranMas.SuspendLayout()
        CType(Me.grd_Rpt1_TranMas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_TranDet.SuspendLayout()
        CType(Me.grd_Rpt1_TranDet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(43, 0)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(939, 35)
        Me.Panel3.TabIndex = 211
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.Panel2)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(43, 717)
        Me.Panel5.TabIndex = 213
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(39, 784)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(33, 56)
        Me.Panel2.TabIndex = 217
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(0, 717)
        Me.Panel4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(982, 51)
        Me.Panel4.TabIndex = 212
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(982, 0)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(42, 768)
        Me.Panel6.TabIndex = 214
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.lbl_Title)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(43, 35)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(939, 43)
        Me.Panel1.TabIndex = 215
        '
        'lbl_Title
        '
        Me.lbl_Title.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Title.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl_Title.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_Title.Font = New System.Drawing.Font("微軟正黑體", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Title.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Title.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Title.Name = "lbl_Title"
        Me.lbl_Title.Size = New System.Drawing.Size(939, 43)
        Me.lbl_Title.TabIndex = 19
        Me.lbl_Title.Text = "收 銀 機 盈 虧 班 報 表"
        Me.lbl_Title.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.btn_Print)
        Me.Panel7.Controls.Add(Me.btn_Remake)
        Me.Panel7.Controls.Add(Me.btn_End)
        Me.Panel7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel7.Location = New System.Drawing.Point(43, 674)
        Me.Panel7.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(939, 43)
        Me.Panel7.TabIndex = 217
        '
        'btn_Print
        '
        Me.btn_Print.AutoSize = True
        Me.btn_Print.BackColor = System.Drawing.Color.White
        Me.btn_Print.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Print.Image = CType(resources.GetObject("btn_Print.Image"), System.Drawing.Image)
        Me.btn_Print.Location = New System.Drawing.Point(602, 0)
        Me.btn_Print.Name = "btn_Print"
        Me.btn_Print.Size = New System.Drawing.Size(122, 43)
        Me.btn_Print.TabIndex = 219
        Me.btn_Print.UseVisualStyleBackColor = False
        '
        'btn_Remake
        '
        Me.btn_Remake.AutoSize = True
        Me.btn_Remake.Image = CType(resources.GetObject("btn_Remake.Image"), System.Drawing.Image)
        Me.btn_Remake.Location = New System.Drawing.Point(418, 1)
        Me.btn_Remake.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Remake.Name = "btn_Remake"
        Me.btn_Remake.Size = New System.Drawing.Size(122, 42)
        Me.btn_Remake.TabIndex = 218
        Me.btn_Remake.Text = "`"
        Me.btn_Remake.UseVisualStyleBackColor = True
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(817, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 217
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.grd_ShiftRpt1_2)
        Me.GroupBox1.Controls.Add(Me.grd_ShiftRpt1_1)
        Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(43, 78)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GroupBox1.Size = New System.Drawing.Size(939, 192)
        Me.GroupBox1.TabIndex = 224
        Me.GroupBox1.TabStop = False
        '
        'grd_ShiftRpt1_2
        '
        Me.grd_ShiftRpt1_2.AllowUserToAddRows = False
        Me.grd_ShiftRpt1_2.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_ShiftRpt1_2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.grd_ShiftRpt1_2.BackgroundColor = System.Drawing.Color.White
        Me.grd_ShiftRpt1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_ShiftRpt1_2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.grd_ShiftRpt1_2.ColumnHeadersHeight = 30
        Me.grd_ShiftRpt1_2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rpt1_2_COUNTER_NO, Me.Rpt1_2_MON1, Me.Rpt1_2_TOTAL_DISC_MON, Me.Rpt1_2_TOTAL_DIF_MON, Me.Rpt1_2_SERVICE_FEE, Me.Rpt1_2_TOTAL_MON, Me.Rpt1_2_CREDIT_CD_MON, Me.Rpt1_2_TICKET_MON, Me.Rpt1_2_EXCEED_TICKET, Me.Rpt1_2_VIP_DISC_MON, Me.Rpt1_2_NUMBER_MON, Me.Rpt1_2_BILL_DISC_MON, Me.Rpt1_2_ACTUAL_MON, Me.Rpt1_2_INCOME, Me.Rpt1_2_BALANCE, Me.Rpt1_2_USER_NAME})
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle19.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle19.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle19.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle19.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_ShiftRpt1_2.DefaultCellStyle = DataGridViewCellStyle19
        Me.grd_ShiftRpt1_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_ShiftRpt1_2.Location = New System.Drawing.Point(3, 109)
        Me.grd_ShiftRpt1_2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_ShiftRpt1_2.Name = "grd_ShiftRpt1_2"
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle20.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_ShiftRpt1_2.RowHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.grd_ShiftRpt1_2.RowHeadersVisible = False
        DataGridViewCellStyle21.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_ShiftRpt1_2.RowsDefaultCellStyle = DataGridViewCellStyle21
        Me.grd_ShiftRpt1_2.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_ShiftRpt1_2.RowTemplate.Height = 24
        Me.grd_ShiftRpt1_2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grd_ShiftRpt1_2.Size = New System.Drawing.Size(933, 79)
        Me.grd_ShiftRpt1_2.TabIndex = 221
        '
        'grd_ShiftRpt1_1
        '
        Me.grd_ShiftRpt1_1.AllowUserToAddRows = False
        Me.grd_ShiftRpt1_1.AllowUserToDeleteRows = False
        DataGridViewCellStyle22.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_ShiftRpt1_1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle22
        Me.grd_ShiftRpt1_1.BackgroundColor = System.Drawing.Color.White
        Me.grd_ShiftRpt1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle23.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle23.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle23.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle23.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle23.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_ShiftRpt1_1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle23
        Me.grd_ShiftRpt1_1.ColumnHeadersHeight = 30
        Me.grd_ShiftRpt1_1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rpt1_1_COUNTER_NO, Me.Rpt1_1_MON1, Me.Rpt1_1_TOTAL_DISC_MON, Me.Rpt1_1_TOTAL_DIF_MON, Me.Rpt1_1_SERVICE_FEE, Me.Rpt1_1_VIP_DISC_MON, Me.Rpt1_1_BILL_DISC_MON, Me.Rpt1_1_TOTAL_MON, Me.Rpt1_1_CREDIT_CD_MON, Me.Rpt1_1_TICKET_MON, Me.Rpt1_1_EXCEED_TICKET, Me.Rpt1_1_NUMBER_MON, Me.Rpt1_1_ACTUAL_MON, Me.Rpt1_1_INCOME, Me.Rpt1_1_BALANCE, Me.Rtp1_1_USER_NAME})
        DataGridViewCellStyle40.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle40.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle40.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle40.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle40.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle40.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_ShiftRpt1_1.DefaultCellStyle = DataGridViewCellStyle40
        Me.grd_ShiftRpt1_1.Dock = System.Windows.Forms.DockStyle.Top
        Me.grd_ShiftRpt1_1.Location = New System.Drawing.Point(3, 30)
        Me.grd_ShiftRpt1_1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_ShiftRpt1_1.Name = "grd_ShiftRpt1_1"
        Me.grd_ShiftRpt1_1.ReadOnly = True
        DataGridViewCellStyle41.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle41.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle41.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle41.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle41.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_ShiftRpt1_1.RowHeadersDefaultCellStyle = DataGridViewCellStyle41
        Me.grd_ShiftRpt1_1.RowHeadersVisible = False
        DataGridViewCellStyle42.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_ShiftRpt1_1.RowsDefaultCellStyle = DataGridViewCellStyle42
        Me.grd_ShiftRpt1_1.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_ShiftRpt1_1.RowTemplate.Height = 24
        Me.grd_ShiftRpt1_1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grd_ShiftRpt1_1.Size = New System.Drawing.Size(933, 79)
        Me.grd_ShiftRpt1_1.TabIndex = 220
        '
        'grp_TranMas
        '
        Me.grp_TranMas.BackColor = System.Drawing.Color.Transparent
        Me.grp_TranMas.Controls.Add(Me.grd_Rpt1_TranMas)
        Me.grp_TranMas.Dock = System.Windows.Forms.DockStyle.Top
        Me.grp_TranMas.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grp_TranMas.Location = New System.Drawing.Point(43, 270)
        Me.grp_TranMas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grp_TranMas.Name = "grp_TranMas"
        Me.grp_TranMas.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grp_TranMas.Size = New System.Drawing.Size(939, 265)
        Me.grp_TranMas.TabIndex = 225
        Me.grp_TranMas.TabStop = False
        Me.grp_TranMas.Text = "交易單據資料"
        '
        'grd_Rpt1_TranMas
        '
        Me.grd_Rpt1_TranMas.AllowUserToAddRows = False
        Me.grd_Rpt1_TranMas.AllowUserToDeleteRows = False
        Me.grd_Rpt1_TranMas.BackgroundColor = System.Drawing.Color.White
        Me.grd_Rpt1_TranMas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle43.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle43.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle43.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle43.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle43.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle43.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle43.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Rpt1_TranMas.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle43
        Me.grd_Rpt1_TranMas.ColumnHeadersHeight = 30
        Me.grd_Rpt1_TranMas.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rpt1_TranMas_COUNTER_NO, Me.Rpt1_TranMas_SER_NO, Me.Rpt1_TranMas_MON1, Me.Rpt1_TranMas_TOTAL_DISC_MON, Me.Rpt1_TranMas_TOTAL_DIF_MON, Me.Rpt1_TranMas_SERVICE_FEE, Me.Rpt1_TranMas_VIP_DISC_MON, Me.Rpt1_TransMas_BILL_DISC_MON, Me.Rpt1_TranMas_TOTAL_MON, Me.Rpt1_TranMas_TICKET_MON, Me.Rpt1_TranMas_CREDIT_CD_MON, Me.Rpt1_TranMas_EXCEED_TICKET, Me.Rpt1_TranMas_RCPT_NUMBER, Me.Rpt1_TranMas_LOGIN_TIME})
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle57.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_Rpt1_TranMas.DefaultCellStyle = DataGridViewCellStyle57
        Me.grd_Rpt1_TranMas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_Rpt1_TranMas.Location = New System.Drawing.Point(3, 30)
        Me.grd_Rpt1_TranMas.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_Rpt1_TranMas.Name = "grd_Rpt1_TranMas"
        Me.grd_Rpt1_TranMas.ReadOnly = True
        DataGridViewCellStyle58.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle58.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle58.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Rpt1_TranMas.RowHeadersDefaultCellStyle = DataGridViewCellStyle58
        Me.grd_Rpt1_TranMas.RowHeadersVisible = False
        DataGridViewCellStyle59.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_Rpt1_TranMas.RowsDefaultCellStyle = DataGridViewCellStyle59
        Me.grd_Rpt1_TranMas.RowTemplate.Height = 24
        Me.grd_Rpt1_TranMas.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grd_Rpt1_TranMas.Size = New System.Drawing.Size(933, 231)
        Me.grd_Rpt1_TranMas.TabIndex = 221
        '
        'grp_TranDet
        '
        Me.grp_TranDet.BackColor = System.Drawing.Color.Transparent
        Me.grp_TranDet.Controls.Add(Me.grd_Rpt1_TranDet)
        Me.grp_TranDet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grp_TranDet.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.grp_TranDet.Location = New System.Drawing.Point(43, 535)
        Me.grp_TranDet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grp_TranDet.Name = "grp_TranDet"
        Me.grp_TranDet.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grp_TranDet.Size = New System.Drawing.Size(939, 139)
        Me.grp_TranDet.TabIndex = 226
        Me.grp_TranDet.TabStop = False
        Me.grp_TranDet.Text = "該單餐點資料"
        '
        'grd_Rpt1_TranDet
        '
        Me.grd_Rpt1_TranDet.AllowUserToAddRows = False
        Me.grd_Rpt1_TranDet.AllowUserToDeleteRows = False
        Me.grd_Rpt1_TranDet.BackgroundColor = System.Drawing.Color.White
        Me.grd_Rpt1_TranDet.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle60.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Rpt1_TranDet.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle60
        Me.grd_Rpt1_TranDet.ColumnHeadersHeight = 30
        Me.grd_Rpt1_TranDet.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Rpt1_TranDet_SER_NO, Me.Rpt1_TranDet_LOGIN_TIME, Me.Rpt1_TranDet_PRD_ID, Me.Rpt1_TranDet_PRD_NAME, Me.Rpt1_TranDet_PRICE, Me.Rpt1_TranDet_AMOUNT, Me.Rpt1_TranDet_FLAVOR_ID, Me.Rpt1_TranDet_DISC_MON, Me.Rpt1_TranDet_DIF_MON, Me.Rpt1_TranDet_TOTAL_MON, Me.Rpt1_TranDet_TRAN_CLASS, Me.Rpt1_TranDet_M_ITEM, Me.Rpt1_TranDet_S_ITEM, Me.Rpt1_TranDet_FLAVOR_ITEM})
        DataGridViewCellStyle71.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle71.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle71.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle71.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle71.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle71.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_Rpt1_TranDet.DefaultCellStyle = DataGridViewCellStyle71
        Me.grd_Rpt1_TranDet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_Rpt1_TranDet.Location = New System.Drawing.Point(3, 30)
        Me.grd_Rpt1_TranDet.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.grd_Rpt1_TranDet.Name = "grd_Rpt1_TranDet"
        Me.grd_Rpt1_TranDet.ReadOnly = True
        DataGridViewCellStyle72.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle72.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle72.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle72.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle72.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle72.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle72.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_Rpt1_TranDet.RowHeadersDefaultCellStyle = DataGridViewCellStyle72
        Me.grd_Rpt1_TranDet.RowHeadersVisible = False
        DataGridViewCellStyle73.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_Rpt1_TranDet.RowsDefaultCellStyle = DataGridViewCellStyle73
        Me.grd_Rpt1_TranDet.RowTemplate.Height = 24
        Me.grd_Rpt1_TranDet.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.grd_Rpt1_TranDet.Size = New System.Drawing.Size(933, 105)
        Me.grd_Rpt1_TranDet.TabIndex = 224
        '
        'Rpt1_TranDet_SER_NO
        '
        Me.Rpt1_TranDet_SER_NO.DataPropertyName = "SER_NO"
        DataGridViewCellStyle61.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle61.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle61.ForeColor = System.Drawing.Color.Black
        Me.Rpt1_TranDet_SER_NO.DefaultCellStyle = DataGridViewCellStyle61
        Me.Rpt1_TranDet_SER_NO.HeaderText = "流水號"
        Me.Rpt1_TranDet_SER_NO.Name = "Rpt1_TranDet_SER_NO"
        Me.Rpt1_TranDet_SER_NO.ReadOnly = True
        Me.Rpt1_TranDet_SER_NO.Width = 170
        '
        'Rpt1_TranDet_LOGIN_TIME
        '
        Me.Rpt1_TranDet_LOGIN_TIME.DataPropertyName = "LOGIN_TIME"
        DataGridViewCellStyle62.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle62.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle62.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle62.Format = "0.#"
        Me.Rpt1_TranDet_LOGIN_TIME.DefaultCellStyle = DataGridViewCellStyle62
        Me.Rpt1_TranDet_LOGIN_TIME.HeaderText = "登入時間"
        Me.Rpt1_TranDet_LOGIN_TIME.Name = "Rpt1_TranDet_LOGIN_TIME"
        Me.Rpt1_TranDet_LOGIN_TIME.ReadOnly = True
        Me.Rpt1_TranDet_LOGIN_TIME.Visible = False
        Me.Rpt1_TranDet_LOGIN_TIME.Width = 110
        '
        'Rpt1_TranDet_PRD_ID
        '
        Me.Rpt1_TranDet_PRD_ID.DataPropertyName = "PRD_ID"
        DataGridViewCellStyle63.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle63.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle63.ForeColor = System.Drawing.Color.Black
        Me.Rpt1_TranDet_PRD_ID.DefaultCellStyle = DataGridViewCellStyle63
        Me.Rpt1_TranDet_PRD_ID.HeaderText = "餐點編號"
        Me.Rpt1_TranDet_PRD_ID.Name = "Rpt1_TranDet_PRD_ID"
        Me.Rpt1_TranDet_PRD_ID.ReadOnly = True
        Me.Rpt1_TranDet_PRD_ID.Visible = False
        Me.Rpt1_TranDet_PRD_ID.Width = 110
        '
        'Rpt1_TranDet_PRD_NAME
        '
        Me.Rpt1_TranDet_PRD_NAME.DataPropertyName = "PRD_NAME"
        DataGridViewCellStyle64.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle64.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle64.ForeColor = System.Drawing.Color.Black
        Me.Rpt1_TranDet_PRD_NAME.DefaultCellStyle = DataGridViewCellStyle64
        Me.Rpt1_TranDet_PRD_NAME.HeaderText = "餐點名稱"
        Me.Rpt1_TranDet_PRD_NAME.Name = "Rpt1_TranDet_PRD_NAME"
        Me.Rpt1_TranDet_PRD_NAME.ReadOnly = True
        Me.Rpt1_TranDet_PRD_NAME.Width = 200
        '
        'Rpt1_TranDet_PRICE
        '
        Me.Rpt1_TranDet_PRICE.DataPropertyName = "PRICE"
        DataGridViewCellStyle65.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle65.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle65.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle65.Format = "0.#"
        Me.Rpt1_TranDet_PRICE.DefaultCellStyle = DataGridViewCellStyle65
        Me.Rpt1_TranDet_PRICE.HeaderText = "單價"
        Me.Rpt1_TranDet_PRICE.Name = "Rpt1_TranDet_PRICE"
        Me.Rpt1_TranDet_PRICE.ReadOnly = True
        Me.Rpt1_TranDet_PRICE.Width = 80
        '
        'Rpt1_TranDet_AMOUNT
        '
        Me.Rpt1_TranDet_AMOUNT.DataPropertyName = "AMOUNT"
        Me.Rpt1_TranDet_AMOUNT.HeaderText = "數量"
        Me.Rpt1_TranDet_AMOUNT.Name = "Rpt1_TranDet_AMOUNT"
        Me.Rpt1_TranDet_AMOUNT.ReadOnly = True
        Me.Rpt1_TranDet_AMOUNT.Width = 80
        '
        'Rpt1_TranDet_FLAVOR_ID
        '
        Me.Rpt1_TranDet_FLAVOR_ID.DataPropertyName = "FLAVOR_ID"
        DataGridViewCellStyle66.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Rpt1_TranDet_FLAVOR_ID.DefaultCellStyle = DataGridViewCellStyle66
        Me.Rpt1_TranDet_FLAVOR_ID.HeaderText = "調味指示"
        Me.Rpt1_TranDet_FLAVOR_ID.Name = "Rpt1_TranDet_FLAVOR_ID"
        Me.Rpt1_TranDet_FLAVOR_ID.ReadOnly = True
        Me.Rpt1_TranDet_FLAVOR_ID.Width = 110
        '
        'Rpt1_TranDet_DISC_MON
        '
        Me.Rpt1_TranDet_DISC_MON.DataPropertyName = "DISC_MON"
        DataGridViewCellStyle67.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle67.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle67.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle67.Format = "0.#"
        Me.Rpt1_TranDet_DISC_MON.DefaultCellStyle = DataGridViewCellStyle67
        Me.Rpt1_TranDet_DISC_MON.HeaderText = "餐點折扣"
        Me.Rpt1_TranDet_DISC_MON.Name = "Rpt1_TranDet_DISC_MON"
        Me.Rpt1_TranDet_DISC_MON.ReadOnly = True
        Me.Rpt1_TranDet_DISC_MON.Width = 110
        '
        'Rpt1_TranDet_DIF_MON
        '
        Me.Rpt1_TranDet_DIF_MON.DataPropertyName = "DIF_MON"
        DataGridViewCellStyle68.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle68.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle68.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle68.Format = "0.#"
        Me.Rpt1_TranDet_DIF_MON.DefaultCellStyle = DataGridViewCellStyle68
        Me.Rpt1_TranDet_DIF_MON.HeaderText = "餐點補差額"
        Me.Rpt1_TranDet_DIF_MON.Name = "Rpt1_TranDet_DIF_MON"
        Me.Rpt1_TranDet_DIF_MON.ReadOnly = True
        Me.Rpt1_TranDet_DIF_MON.Width = 120
        '
        'Rpt1_TranDet_TOTAL_MON
        '
        Me.Rpt1_TranDet_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle69.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle69.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle69.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle69.Format = "0.#"
        Me.Rpt1_TranDet_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle69
        Me.Rpt1_TranDet_TOTAL_MON.HeaderText = "餐點總額"
        Me.Rpt1_TranDet_TOTAL_MON.Name = "Rpt1_TranDet_TOTAL_MON"
        Me.Rpt1_TranDet_TOTAL_MON.ReadOnly = True
        Me.Rpt1_TranDet_TOTAL_MON.Width = 110
        '
        'Rpt1_TranDet_TRAN_CLASS
        '
        Me.Rpt1_TranDet_TRAN_CLASS.DataPropertyName = "TRAN_CLASS"
        DataGridViewCellStyle70.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Rpt1_TranDet_TRAN_CLASS.DefaultCellStyle = DataGridViewCellStyle70
        Me.Rpt1_TranDet_TRAN_CLASS.HeaderText = "交易別"
        Me.Rpt1_TranDet_TRAN_CLASS.Name = "Rpt1_TranDet_TRAN_CLASS"
        Me.Rpt1_TranDet_TRAN_CLASS.ReadOnly = True
        Me.Rpt1_TranDet_TRAN_CLASS.Width = 80
        '
        'Rpt1_TranDet_M_ITEM
        '
        Me.Rpt1_TranDet_M_ITEM.DataPropertyName = "M_ITEM"
        Me.Rpt1_TranDet_M_ITEM.HeaderText = "主項次"
        Me.Rpt1_TranDet_M_ITEM.Name = "Rpt1_TranDet_M_ITEM"
        Me.Rpt1_TranDet_M_ITEM.ReadOnly = True
        Me.Rpt1_TranDet_M_ITEM.Visible = False
        Me.Rpt1_TranDet_M_ITEM.Width = 80
        '
        'Rpt1_TranDet_S_ITEM
        '
        Me.Rpt1_TranDet_S_ITEM.DataPropertyName = "S_ITEM"
        Me.Rpt1_TranDet_S_ITEM.HeaderText = "次項次"
        Me.Rpt1_TranDet_S_ITEM.Name = "Rpt1_TranDet_S_ITEM"
        Me.Rpt1_TranDet_S_ITEM.ReadOnly = True
        Me.Rpt1_TranDet_S_ITEM.Visible = False
        Me.Rpt1_TranDet_S_ITEM.Width = 80
        '
        'Rpt1_TranDet_FLAVOR_ITEM
        '
        Me.Rpt1_TranDet_FLAVOR_ITEM.DataPropertyName = "FLAVOR_ITEM"
        Me.Rpt1_TranDet_FLAVOR_ITEM.HeaderText = "調味項次"
        Me.Rpt1_TranDet_FLAVOR_ITEM.Name = "Rpt1_TranDet_FLAVOR_ITEM"
        Me.Rpt1_TranDet_FLAVOR_ITEM.ReadOnly = True
        Me.Rpt1_TranDet_FLAVOR_ITEM.Visible = False
        Me.Rpt1_TranDet_FLAVOR_ITEM.Width = 80
        '
        'Rpt1_1_COUNTER_NO
        '
        Me.Rpt1_1_COUNTER_NO.DataPropertyName = "COUNTER_NO"
        DataGridViewCellStyle24.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle24.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle24.ForeColor = System.Drawing.Color.Black
        Me.Rpt1_1_COUNTER_NO.DefaultCellStyle = DataGridViewCellStyle24
        Me.Rpt1_1_COUNTER_NO.HeaderText = "收銀機"
        Me.Rpt1_1_COUNTER_NO.Name = "Rpt1_1_COUNTER_NO"
        Me.Rpt1_1_COUNTER_NO.ReadOnly = True
        Me.Rpt1_1_COUNTER_NO.Width = 80
        '
        'Rpt1_1_MON1
        '
        Me.Rpt1_1_MON1.DataPropertyName = "MON1"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle25.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle25.Format = "0.#"
        Me.Rpt1_1_MON1.DefaultCellStyle = DataGridViewCellStyle25
        Me.Rpt1_1_MON1.HeaderText = "餐點總額"
        Me.Rpt1_1_MON1.Name = "Rpt1_1_MON1"
        Me.Rpt1_1_MON1.ReadOnly = True
        Me.Rpt1_1_MON1.Width = 110
        '
        'Rpt1_1_TOTAL_DISC_MON
        '
        Me.Rpt1_1_TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle26.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle26.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle26.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle26.Format = "0.#"
        Me.Rpt1_1_TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle26
        Me.Rpt1_1_TOTAL_DISC_MON.HeaderText = "餐點總折扣"
        Me.Rpt1_1_TOTAL_DISC_MON.Name = "Rpt1_1_TOTAL_DISC_MON"
        Me.Rpt1_1_TOTAL_DISC_MON.ReadOnly = True
        Me.Rpt1_1_TOTAL_DISC_MON.Width = 120
        '
        'Rpt1_1_TOTAL_DIF_MON
        '
        Me.Rpt1_1_TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle27.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle27.Format = "0.#"
        Me.Rpt1_1_TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle27
        Me.Rpt1_1_TOTAL_DIF_MON.HeaderText = "餐點總補差價"
        Me.Rpt1_1_TOTAL_DIF_MON.Name = "Rpt1_1_TOTAL_DIF_MON"
        Me.Rpt1_1_TOTAL_DIF_MON.ReadOnly = True
        Me.Rpt1_1_TOTAL_DIF_MON.Width = 150
        '
        'Rpt1_1_SERVICE_FEE
        '
        Me.Rpt1_1_SERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle28.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle28.Format = "0.#"
        Me.Rpt1_1_SERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle28
        Me.Rpt1_1_SERVICE_FEE.HeaderText = "服務費總額"
        Me.Rpt1_1_SERVICE_FEE.Name = "Rpt1_1_SERVICE_FEE"
        Me.Rpt1_1_SERVICE_FEE.ReadOnly = True
        Me.Rpt1_1_SERVICE_FEE.Width = 120
        '
        'Rpt1_1_VIP_DISC_MON
        '
        Me.Rpt1_1_VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle29.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle29.Format = "0.#"
        Me.Rpt1_1_VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle29
        Me.Rpt1_1_VIP_DISC_MON.HeaderText = "VIP折扣總額"
        Me.Rpt1_1_VIP_DISC_MON.Name = "Rpt1_1_VIP_DISC_MON"
        Me.Rpt1_1_VIP_DISC_MON.ReadOnly = True
        Me.Rpt1_1_VIP_DISC_MON.Width = 130
        '
        'Rpt1_1_BILL_DISC_MON
        '
        Me.Rpt1_1_BILL_DISC_MON.DataPropertyName = "BILL_DISC_MON"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle30.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle30.Format = "0.#"
        Me.Rpt1_1_BILL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle30
        Me.Rpt1_1_BILL_DISC_MON.HeaderText = "一般折扣"
        Me.Rpt1_1_BILL_DISC_MON.Name = "Rpt1_1_BILL_DISC_MON"
        Me.Rpt1_1_BILL_DISC_MON.ReadOnly = True
        '
        'Rpt1_1_TOTAL_MON
        '
        Me.Rpt1_1_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle31.Format = "0.#"
        Me.Rpt1_1_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle31
        Me.Rpt1_1_TOTAL_MON.HeaderText = "總消費額"
        Me.Rpt1_1_TOTAL_MON.Name = "Rpt1_1_TOTAL_MON"
        Me.Rpt1_1_TOTAL_MON.ReadOnly = True
        Me.Rpt1_1_TOTAL_MON.Width = 110
        '
        'Rpt1_1_CREDIT_CD_MON
        '
        Me.Rpt1_1_CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle32.Format = "0.#"
        Me.Rpt1_1_CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle32
        Me.Rpt1_1_CREDIT_CD_MON.HeaderText = "刷卡金額"
        Me.Rpt1_1_CREDIT_CD_MON.Name = "Rpt1_1_CREDIT_CD_MON"
        Me.Rpt1_1_CREDIT_CD_MON.ReadOnly = True
        Me.Rpt1_1_CREDIT_CD_MON.Visible = False
        '
        'Rpt1_1_TICKET_MON
        '
        Me.Rpt1_1_TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle33.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle33.Format = "0.#"
        Me.Rpt1_1_TICKET_MON.DefaultCellStyle = DataGridViewCellStyle33
        Me.Rpt1_1_TICKET_MON.HeaderText = "餐券金額"
        Me.Rpt1_1_TICKET_MON.Name = "Rpt1_1_TICKET_MON"
        Me.Rpt1_1_TICKET_MON.ReadOnly = True
        Me.Rpt1_1_TICKET_MON.Visible = False
        '
        'Rpt1_1_EXCEED_TICKET
        '
        Me.Rpt1_1_EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle34.Format = "0.#"
        Me.Rpt1_1_EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle34
        Me.Rpt1_1_EXCEED_TICKET.HeaderText = "超收餐券"
        Me.Rpt1_1_EXCEED_TICKET.Name = "Rpt1_1_EXCEED_TICKET"
        Me.Rpt1_1_EXCEED_TICKET.ReadOnly = True
        Me.Rpt1_1_EXCEED_TICKET.Visible = False
        '
        'Rpt1_1_NUMBER_MON
        '
        Me.Rpt1_1_NUMBER_MON.DataPropertyName = "NUMBER_MON"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle35.Format = "0.#"
        Me.Rpt1_1_NUMBER_MON.DefaultCellStyle = DataGridViewCellStyle35
        Me.Rpt1_1_NUMBER_MON.HeaderText = "發票金額"
        Me.Rpt1_1_NUMBER_MON.Name = "Rpt1_1_NUMBER_MON"
        Me.Rpt1_1_NUMBER_MON.ReadOnly = True
        '
        'Rpt1_1_ACTUAL_MON
        '
        Me.Rpt1_1_ACTUAL_MON.DataPropertyName = "ACTUAL_MON"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle36.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle36.Format = "0.#"
        Me.Rpt1_1_ACTUAL_MON.DefaultCellStyle = DataGridViewCellStyle36
        Me.Rpt1_1_ACTUAL_MON.HeaderText = "應補現金"
        Me.Rpt1_1_ACTUAL_MON.Name = "Rpt1_1_ACTUAL_MON"
        Me.Rpt1_1_ACTUAL_MON.ReadOnly = True
        Me.Rpt1_1_ACTUAL_MON.Visible = False
        '
        'Rpt1_1_INCOME
        '
        Me.Rpt1_1_INCOME.DataPropertyName = "INCOME"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle37.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle37.Format = "0.#"
        Me.Rpt1_1_INCOME.DefaultCellStyle = DataGridViewCellStyle37
        Me.Rpt1_1_INCOME.HeaderText = "實補現金"
        Me.Rpt1_1_INCOME.Name = "Rpt1_1_INCOME"
        Me.Rpt1_1_INCOME.ReadOnly = True
        Me.Rpt1_1_INCOME.Visible = False
        '
        'Rpt1_1_BALANCE
        '
        Me.Rpt1_1_BALANCE.DataPropertyName = "BALANCE"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle38.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle38.Format = "0.#"
        Me.Rpt1_1_BALANCE.DefaultCellStyle = DataGridViewCellStyle38
        Me.Rpt1_1_BALANCE.HeaderText = "差額"
        Me.Rpt1_1_BALANCE.Name = "Rpt1_1_BALANCE"
        Me.Rpt1_1_BALANCE.ReadOnly = True
        Me.Rpt1_1_BALANCE.Visible = False
        '
        'Rtp1_1_USER_NAME
        '
        Me.Rtp1_1_USER_NAME.DataPropertyName = "USER_NAME"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle39.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Rtp1_1_USER_NAME.DefaultCellStyle = DataGridViewCellStyle39
        Me.Rtp1_1_USER_NAME.HeaderText = "收款人"
        Me.Rtp1_1_USER_NAME.Name = "Rtp1_1_USER_NAME"
        Me.Rtp1_1_USER_NAME.ReadOnly = True
        Me.Rtp1_1_USER_NAME.Visible = False
        '
        'Rpt1_2_COUNTER_NO
        '
        Me.Rpt1_2_COUNTER_NO.DataPropertyName = "COUNTER_NO"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.Rpt1_2_COUNTER_NO.DefaultCellStyle = DataGridViewCellStyle3
        Me.Rpt1_2_COUNTER_NO.HeaderText = "收銀機"
        Me.Rpt1_2_COUNTER_NO.Name = "Rpt1_2_COUNTER_NO"
        Me.Rpt1_2_COUNTER_NO.ReadOnly = True
        Me.Rpt1_2_COUNTER_NO.Width = 80
        '
        'Rpt1_2_MON1
        '
        Me.Rpt1_2_MON1.DataPropertyName = "MON1"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.Format = "0.#"
        Me.Rpt1_2_MON1.DefaultCellStyle = DataGridViewCellStyle4
        Me.Rpt1_2_MON1.HeaderText = "餐點總額"
        Me.Rpt1_2_MON1.Name = "Rpt1_2_MON1"
        Me.Rpt1_2_MON1.ReadOnly = True
        Me.Rpt1_2_MON1.Visible = False
        Me.Rpt1_2_MON1.Width = 110
        '
        'Rpt1_2_TOTAL_DISC_MON
        '
        Me.Rpt1_2_TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.Format = "0.#"
        Me.Rpt1_2_TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle5
        Me.Rpt1_2_TOTAL_DISC_MON.HeaderText = "餐點總折扣"
        Me.Rpt1_2_TOTAL_DISC_MON.Name = "Rpt1_2_TOTAL_DISC_MON"
        Me.Rpt1_2_TOTAL_DISC_MON.ReadOnly = True
        Me.Rpt1_2_TOTAL_DISC_MON.Visible = False
        Me.Rpt1_2_TOTAL_DISC_MON.Width = 120
        '
        'Rpt1_2_TOTAL_DIF_MON
        '
        Me.Rpt1_2_TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.Format = "0.#"
        Me.Rpt1_2_TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle6
        Me.Rpt1_2_TOTAL_DIF_MON.HeaderText = "餐點總補差價"
        Me.Rpt1_2_TOTAL_DIF_MON.Name = "Rpt1_2_TOTAL_DIF_MON"
        Me.Rpt1_2_TOTAL_DIF_MON.ReadOnly = True
        Me.Rpt1_2_TOTAL_DIF_MON.Visible = False
        Me.Rpt1_2_TOTAL_DIF_MON.Width = 150
        '
        'Rpt1_2_SERVICE_FEE
        '
        Me.Rpt1_2_SERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.Format = "0.#"
        Me.Rpt1_2_SERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle7
        Me.Rpt1_2_SERVICE_FEE.HeaderText = "服務費總額"
        Me.Rpt1_2_SERVICE_FEE.Name = "Rpt1_2_SERVICE_FEE"
        Me.Rpt1_2_SERVICE_FEE.ReadOnly = True
        Me.Rpt1_2_SERVICE_FEE.Visible = False
        Me.Rpt1_2_SERVICE_FEE.Width = 120
        '
        'Rpt1_2_TOTAL_MON
        '
        Me.Rpt1_2_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle8.Format = "0.#"
        Me.Rpt1_2_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle8
        Me.Rpt1_2_TOTAL_MON.HeaderText = "總消費額"
        Me.Rpt1_2_TOTAL_MON.Name = "Rpt1_2_TOTAL_MON"
        Me.Rpt1_2_TOTAL_MON.ReadOnly = True
        Me.Rpt1_2_TOTAL_MON.Width = 110
        '
        'Rpt1_2_CREDIT_CD_MON
        '
        Me.Rpt1_2_CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle9.Format = "0.#"
        Me.Rpt1_2_CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle9
        Me.Rpt1_2_CREDIT_CD_MON.HeaderText = "刷卡金額"
        Me.Rpt1_2_CREDIT_CD_MON.Name = "Rpt1_2_CREDIT_CD_MON"
        '
        'Rpt1_2_TICKET_MON
        '
        Me.Rpt1_2_TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle10.Format = "0.#"
        Me.Rpt1_2_TICKET_MON.DefaultCellStyle = DataGridViewCellStyle10
        Me.Rpt1_2_TICKET_MON.HeaderText = "餐券金額"
        Me.Rpt1_2_TICKET_MON.Name = "Rpt1_2_TICKET_MON"
        '
        'Rpt1_2_EXCEED_TICKET
        '
        Me.Rpt1_2_EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle11.Format = "0.#"
        Me.Rpt1_2_EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle11
        Me.Rpt1_2_EXCEED_TICKET.HeaderText = "超收餐券"
        Me.Rpt1_2_EXCEED_TICKET.Name = "Rpt1_2_EXCEED_TICKET"
        Me.Rpt1_2_EXCEED_TICKET.ReadOnly = True
        '
        'Rpt1_2_VIP_DISC_MON
        '
        Me.Rpt1_2_VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle12.Format = "0.#"
        Me.Rpt1_2_VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle12
        Me.Rpt1_2_VIP_DISC_MON.HeaderText = "VIP折扣總額"
        Me.Rpt1_2_VIP_DISC_MON.Name = "Rpt1_2_VIP_DISC_MON"
        Me.Rpt1_2_VIP_DISC_MON.ReadOnly = True
        Me.Rpt1_2_VIP_DISC_MON.Width = 130
        '
        'Rpt1_2_NUMBER_MON
        '
        Me.Rpt1_2_NUMBER_MON.DataPropertyName = "NUMBER_MON"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle13.Format = "0.#"
        Me.Rpt1_2_NUMBER_MON.DefaultCellStyle = DataGridViewCellStyle13
        Me.Rpt1_2_NUMBER_MON.HeaderText = "發票金額"
        Me.Rpt1_2_NUMBER_MON.Name = "Rpt1_2_NUMBER_MON"
        Me.Rpt1_2_NUMBER_MON.ReadOnly = True
        Me.Rpt1_2_NUMBER_MON.Visible = False
        '
        'Rpt1_2_BILL_DISC_MON
        '
        Me.Rpt1_2_BILL_DISC_MON.DataPropertyName = "BILL_DISC_MON"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle14.Format = "0.#"
        Me.Rpt1_2_BILL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle14
        Me.Rpt1_2_BILL_DISC_MON.HeaderText = "一般折扣"
        Me.Rpt1_2_BILL_DISC_MON.Name = "Rpt1_2_BILL_DISC_MON"
        '
        'Rpt1_2_ACTUAL_MON
        '
        Me.Rpt1_2_ACTUAL_MON.DataPropertyName = "ACTUAL_MON"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle15.Format = "0.#"
        Me.Rpt1_2_ACTUAL_MON.DefaultCellStyle = DataGridViewCellStyle15
        Me.Rpt1_2_ACTUAL_MON.HeaderText = "應補現金"
        Me.Rpt1_2_ACTUAL_MON.Name = "Rpt1_2_ACTUAL_MON"
        Me.Rpt1_2_ACTUAL_MON.ReadOnly = True
        '
        'Rpt1_2_INCOME
        '
        Me.Rpt1_2_INCOME.DataPropertyName = "INCOME"
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle16.Format = "0.#"
        Me.Rpt1_2_INCOME.DefaultCellStyle = DataGridViewCellStyle16
        Me.Rpt1_2_INCOME.HeaderText = "實補現金"
        Me.Rpt1_2_INCOME.Name = "Rpt1_2_INCOME"
        '
        'Rpt1_2_BALANCE
        '
        Me.Rpt1_2_BALANCE.DataPropertyName = "BALANCE"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle17.Format = "0.#"
        Me.Rpt1_2_BALANCE.DefaultCellStyle = DataGridViewCellStyle17
        Me.Rpt1_2_BALANCE.HeaderText = "差額"
        Me.Rpt1_2_BALANCE.Name = "Rpt1_2_BALANCE"
        Me.Rpt1_2_BALANCE.ReadOnly = True
        Me.Rpt1_2_BALANCE.Width = 80
        '
        'Rpt1_2_USER_NAME
        '
        Me.Rpt1_2_USER_NAME.DataPropertyName = "USER_NAME"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle18.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Rpt1_2_USER_NAME.DefaultCellStyle = DataGridViewCellStyle18
        Me.Rpt1_2_USER_NAME.HeaderText = "收款人"
        Me.Rpt1_2_USER_NAME.Name = "Rpt1_2_USER_NAME"
        Me.Rpt1_2_USER_NAME.ReadOnly = True
        '
        'Rpt1_TranMas_COUNTER_NO
        '
        Me.Rpt1_TranMas_COUNTER_NO.DataPropertyName = "COUNTER_NO"
        DataGridViewCellStyle44.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle44.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle44.ForeColor = System.Drawing.Color.Black
        Me.Rpt1_TranMas_COUNTER_NO.DefaultCellStyle = DataGridViewCellStyle44
        Me.Rpt1_TranMas_COUNTER_NO.HeaderText = "收銀機"
        Me.Rpt1_TranMas_COUNTER_NO.Name = "Rpt1_TranMas_COUNTER_NO"
        Me.Rpt1_TranMas_COUNTER_NO.ReadOnly = True
        Me.Rpt1_TranMas_COUNTER_NO.Width = 80
        '
        'Rpt1_TranMas_SER_NO
        '
        Me.Rpt1_TranMas_SER_NO.DataPropertyName = "SER_NO"
        DataGridViewCellStyle45.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle45.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle45.ForeColor = System.Drawing.Color.Black
        Me.Rpt1_TranMas_SER_NO.DefaultCellStyle = DataGridViewCellStyle45
        Me.Rpt1_TranMas_SER_NO.HeaderText = "流水號"
        Me.Rpt1_TranMas_SER_NO.Name = "Rpt1_TranMas_SER_NO"
        Me.Rpt1_TranMas_SER_NO.ReadOnly = True
        Me.Rpt1_TranMas_SER_NO.Width = 170
        '
        'Rpt1_TranMas_MON1
        '
        Me.Rpt1_TranMas_MON1.DataPropertyName = "MON1"
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle46.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle46.Format = "0.#"
        Me.Rpt1_TranMas_MON1.DefaultCellStyle = DataGridViewCellStyle46
        Me.Rpt1_TranMas_MON1.HeaderText = "餐點總額"
        Me.Rpt1_TranMas_MON1.Name = "Rpt1_TranMas_MON1"
        Me.Rpt1_TranMas_MON1.ReadOnly = True
        Me.Rpt1_TranMas_MON1.Width = 110
        '
        'Rpt1_TranMas_TOTAL_DISC_MON
        '
        Me.Rpt1_TranMas_TOTAL_DISC_MON.DataPropertyName = "TOTAL_DISC_MON"
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle47.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle47.Format = "0.#"
        Me.Rpt1_TranMas_TOTAL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle47
        Me.Rpt1_TranMas_TOTAL_DISC_MON.HeaderText = "餐點折扣"
        Me.Rpt1_TranMas_TOTAL_DISC_MON.Name = "Rpt1_TranMas_TOTAL_DISC_MON"
        Me.Rpt1_TranMas_TOTAL_DISC_MON.ReadOnly = True
        Me.Rpt1_TranMas_TOTAL_DISC_MON.Width = 110
        '
        'Rpt1_TranMas_TOTAL_DIF_MON
        '
        Me.Rpt1_TranMas_TOTAL_DIF_MON.DataPropertyName = "TOTAL_DIF_MON"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle48.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle48.Format = "0.#"
        Me.Rpt1_TranMas_TOTAL_DIF_MON.DefaultCellStyle = DataGridViewCellStyle48
        Me.Rpt1_TranMas_TOTAL_DIF_MON.HeaderText = "補價差"
        Me.Rpt1_TranMas_TOTAL_DIF_MON.Name = "Rpt1_TranMas_TOTAL_DIF_MON"
        Me.Rpt1_TranMas_TOTAL_DIF_MON.ReadOnly = True
        Me.Rpt1_TranMas_TOTAL_DIF_MON.Width = 80
        '
        'Rpt1_TranMas_SERVICE_FEE
        '
        Me.Rpt1_TranMas_SERVICE_FEE.DataPropertyName = "SERVICE_FEE"
        DataGridViewCellStyle49.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle49.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle49.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle49.Format = "0.#"
        Me.Rpt1_TranMas_SERVICE_FEE.DefaultCellStyle = DataGridViewCellStyle49
        Me.Rpt1_TranMas_SERVICE_FEE.HeaderText = "服務費"
        Me.Rpt1_TranMas_SERVICE_FEE.Name = "Rpt1_TranMas_SERVICE_FEE"
        Me.Rpt1_TranMas_SERVICE_FEE.ReadOnly = True
        Me.Rpt1_TranMas_SERVICE_FEE.Width = 80
        '
        'Rpt1_TranMas_VIP_DISC_MON
        '
        Me.Rpt1_TranMas_VIP_DISC_MON.DataPropertyName = "VIP_DISC_MON"
        DataGridViewCellStyle50.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle50.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle50.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle50.Format = "0.#"
        Me.Rpt1_TranMas_VIP_DISC_MON.DefaultCellStyle = DataGridViewCellStyle50
        Me.Rpt1_TranMas_VIP_DISC_MON.HeaderText = "VIP折扣"
        Me.Rpt1_TranMas_VIP_DISC_MON.Name = "Rpt1_TranMas_VIP_DISC_MON"
        Me.Rpt1_TranMas_VIP_DISC_MON.ReadOnly = True
        '
        'Rpt1_TransMas_BILL_DISC_MON
        '
        Me.Rpt1_TransMas_BILL_DISC_MON.DataPropertyName = "BILL_DISC_MON"
        DataGridViewCellStyle51.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle51.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle51.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle51.Format = "0.#"
        Me.Rpt1_TransMas_BILL_DISC_MON.DefaultCellStyle = DataGridViewCellStyle51
        Me.Rpt1_TransMas_BILL_DISC_MON.HeaderText = "一般折扣"
        Me.Rpt1_TransMas_BILL_DISC_MON.Name = "Rpt1_TransMas_BILL_DISC_MON"
        Me.Rpt1_TransMas_BILL_DISC_MON.ReadOnly = True
        '
        'Rpt1_TranMas_TOTAL_MON
        '
        Me.Rpt1_TranMas_TOTAL_MON.DataPropertyName = "TOTAL_MON"
        DataGridViewCellStyle52.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle52.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle52.ForeColor = System.Drawing.Color.Green
        DataGridViewCellStyle52.Format = "0.#"
        Me.Rpt1_TranMas_TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle52
        Me.Rpt1_TranMas_TOTAL_MON.HeaderText = "總消費額"
        Me.Rpt1_TranMas_TOTAL_MON.Name = "Rpt1_TranMas_TOTAL_MON"
        Me.Rpt1_TranMas_TOTAL_MON.ReadOnly = True
        Me.Rpt1_TranMas_TOTAL_MON.Width = 110
        '
        'Rpt1_TranMas_TICKET_MON
        '
        Me.Rpt1_TranMas_TICKET_MON.DataPropertyName = "TICKET_MON"
        DataGridViewCellStyle53.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle53.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle53.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle53.Format = "0.#"
        Me.Rpt1_TranMas_TICKET_MON.DefaultCellStyle = DataGridViewCellStyle53
        Me.Rpt1_TranMas_TICKET_MON.HeaderText = "餐券"
        Me.Rpt1_TranMas_TICKET_MON.Name = "Rpt1_TranMas_TICKET_MON"
        Me.Rpt1_TranMas_TICKET_MON.ReadOnly = True
        Me.Rpt1_TranMas_TICKET_MON.Width = 80
        '
        'Rpt1_TranMas_CREDIT_CD_MON
        '
        Me.Rpt1_TranMas_CREDIT_CD_MON.DataPropertyName = "CREDIT_CD_MON"
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle54.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle54.Format = "0.#"
        Me.Rpt1_TranMas_CREDIT_CD_MON.DefaultCellStyle = DataGridViewCellStyle54
        Me.Rpt1_TranMas_CREDIT_CD_MON.HeaderText = "刷卡"
        Me.Rpt1_TranMas_CREDIT_CD_MON.Name = "Rpt1_TranMas_CREDIT_CD_MON"
        Me.Rpt1_TranMas_CREDIT_CD_MON.ReadOnly = True
        Me.Rpt1_TranMas_CREDIT_CD_MON.Width = 80
        '
        'Rpt1_TranMas_EXCEED_TICKET
        '
        Me.Rpt1_TranMas_EXCEED_TICKET.DataPropertyName = "EXCEED_TICKET"
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle55.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle55.Format = "0.#"
        Me.Rpt1_TranMas_EXCEED_TICKET.DefaultCellStyle = DataGridViewCellStyle55
        Me.Rpt1_TranMas_EXCEED_TICKET.HeaderText = "超收餐券"
        Me.Rpt1_TranMas_EXCEED_TICKET.Name = "Rpt1_TranMas_EXCEED_TICKET"
        Me.Rpt1_TranMas_EXCEED_TICKET.ReadOnly = True
        Me.Rpt1_TranMas_EXCEED_TICKET.Visible = False
        Me.Rpt1_TranMas_EXCEED_TICKET.Width = 110
        '
        'Rpt1_TranMas_RCPT_NUMBER
        '
        Me.Rpt1_TranMas_RCPT_NUMBER.DataPropertyName = "RCPT_NUMBER"
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle56.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.Color.Black
        Me.Rpt1_TranMas_RCPT_NUMBER.DefaultCellStyle = DataGridViewCellStyle56
        Me.Rpt1_TranMas_RCPT_NUMBER.HeaderText = "發票號碼"
        Me.Rpt1_TranMas_RCPT_NUMBER.Name = "Rpt1_TranMas_RCPT_NUMBER"
        Me.Rpt1_TranMas_RCPT_NUMBER.ReadOnly = True
        Me.Rpt1_TranMas_RCPT_NUMBER.Width = 150
        '
        'Rpt1_TranMas_LOGIN_TIME
        '
        Me.Rpt1_TranMas_LOGIN_TIME.DataPropertyName = "LOGIN_TIME"
        Me.Rpt1_TranMas_LOGIN_TIME.HeaderText = "登入時間"
        Me.Rpt1_TranMas_LOGIN_TIME.Name = "Rpt1_TranMas_LOGIN_TIME"
        Me.Rpt1_TranMas_LOGIN_TIME.ReadOnly = True
        Me.Rpt1_TranMas_LOGIN_TIME.Visible = False
        '
        'fm_36_002_ShiftRpt1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(12.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.ControlBox = False
        Me.Controls.Add(Me.grp_TranDet)
        Me.Controls.Add(Me.grp_TranMas)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.Name = "fm_36_002_ShiftRpt1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "交易單據資料"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel5.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.grd_ShiftRpt1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grd_ShiftRpt1_1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_TranMas.ResumeLayout(False)
        CType(Me.grd_Rpt1_TranMas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_TranDet.ResumeLayout(False)
        CType(Me.grd_Rpt1_TranDet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Title As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grd_ShiftRpt1_2 As System.Windows.Forms.DataGridView
    Friend WithEvents grd_ShiftRpt1_1 As System.Windows.Forms.DataGridView
    Friend WithEvents grp_TranMas As System.Windows.Forms.GroupBox
    Friend WithEvents grd_Rpt1_TranMas As System.Windows.Forms.DataGridView
    Friend WithEvents grp_TranDet As System.Windows.Forms.GroupBox
    Friend WithEvents grd_Rpt1_TranDet As System.Windows.Forms.DataGridView
    Friend WithEvents btn_Remake As System.Windows.Forms.Button
    Friend WithEvents btn_Print As System.Windows.Forms.Button
    Friend WithEvents Rpt1_TranDet_SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranDet_LOGIN_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranDet_PRD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranDet_PRD_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranDet_PRICE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranDet_AMOUNT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranDet_FLAVOR_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranDet_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranDet_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranDet_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranDet_TRAN_CLASS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranDet_M_ITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranDet_S_ITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranDet_FLAVOR_ITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_1_COUNTER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents Rtp1_1_USER_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_COUNTER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_SERVICE_FEE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_CREDIT_CD_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_TICKET_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_EXCEED_TICKET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_VIP_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_NUMBER_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_BILL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_ACTUAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_INCOME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_BALANCE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_2_USER_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_COUNTER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_MON1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_TOTAL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_TOTAL_DIF_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_SERVICE_FEE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_VIP_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TransMas_BILL_DISC_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_TICKET_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_CREDIT_CD_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_EXCEED_TICKET As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_RCPT_NUMBER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Rpt1_TranMas_LOGIN_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_42_001_PrintBillData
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_42_001_PrintBillData))
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle41 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle37 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle38 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle39 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle40 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.pel_Control1 = New System.Windows.Forms.Panel()
        Me.btn_PrtLable = New System.Windows.Forms.Button()
        Me.btn_PrtBill = New System.Windows.Forms.Button()
        Me.btn_End = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.gpb_TrkMas = New System.Windows.Forms.GroupBox()
        Me.pnl_TrkMasList = New System.Windows.Forms.Panel()
        Me.dgv_TrkMasList = New System.Windows.Forms.DataGridView()
        Me.SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LOGIN_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAKEOUT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MANUAL = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SHIFT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnl_TrkMasControl = New System.Windows.Forms.Panel()
        Me.btn_Down = New System.Windows.Forms.Button()
        Me.btn_Up = New System.Windows.Forms.Button()
        Me.gpb_TrkDet = New System.Windows.Forms.GroupBox()
        Me.pnl_TrkDetList = New System.Windows.Forms.Panel()
        Me.dgv_TrkDetList = New System.Windows.Forms.DataGridView()
        Me.PRD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.M_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.S_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FLAVOR_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnl_TrkDetControl = New System.Windows.Forms.Panel()
        Me.btn_TrkDetDown = New System.Windows.Forms.Button()
        Me.btn_TrkDetUp = New System.Windows.Forms.Button()
        Me.pnl_Info = New System.Windows.Forms.Panel()
        Me.lbl_BillDiscMon = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.lbl_AR = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_TicketMon = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_TotalMon = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_ServiceFee = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lbl_VIPDiscMon = New System.Windows.Forms.Label()
        Me.lbl_Mon1 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PrintDoc_Bill = New System.Drawing.Printing.PrintDocument()
        Me.objLable = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.cmbx_TimeIntv = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PrintDoc_Lable = New System.Drawing.Printing.PrintDocument()
        Me.Panel3.SuspendLayout()
        Me.pel_Control1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.gpb_TrkMas.SuspendLayout()
        Me.pnl_TrkMasList.SuspendLayout()
        CType(Me.dgv_TrkMasList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_TrkMasControl.SuspendLayout()
        Me.gpb_TrkDet.SuspendLayout()
        Me.pnl_TrkDetList.SuspendLayout()
        CType(Me.dgv_TrkDetList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_TrkDetControl.SuspendLayout()
        Me.pnl_Info.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.cmbx_TimeIntv)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(40, 35)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(944, 45)
        Me.Panel3.TabIndex = 228
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(40, 719)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(944, 49)
        Me.Panel4.TabIndex = 231
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(984, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(40, 768)
        Me.Panel6.TabIndex = 230
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(40, 768)
        Me.Panel5.TabIndex = 229
        '
        'pel_Control1
        '
        Me.pel_Control1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pel_Control1.Controls.Add(Me.objLable)
        Me.pel_Control1.Controls.Add(Me.btn_PrtLable)
        Me.pel_Control1.Controls.Add(Me.btn_PrtBill)
        Me.pel_Control1.Controls.Add(Me.btn_End)
        Me.pel_Control1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pel_Control1.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.pel_Control1.Location = New System.Drawing.Point(40, 672)
        Me.pel_Control1.Name = "pel_Control1"
        Me.pel_Control1.Size = New System.Drawing.Size(944, 47)
        Me.pel_Control1.TabIndex = 232
        '
        'btn_PrtLable
        '
        Me.btn_PrtLable.AutoSize = True
        Me.btn_PrtLable.BackColor = System.Drawing.SystemColors.Control
        Me.btn_PrtLable.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_PrtLable.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_PrtLable.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_PrtLable.Location = New System.Drawing.Point(122, 0)
        Me.btn_PrtLable.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.btn_PrtLable.Name = "btn_PrtLable"
        Me.btn_PrtLable.Size = New System.Drawing.Size(122, 43)
        Me.btn_PrtLable.TabIndex = 71
        Me.btn_PrtLable.Text = "印標籤"
        Me.btn_PrtLable.UseVisualStyleBackColor = False
        '
        'btn_PrtBill
        '
        Me.btn_PrtBill.AutoSize = True
        Me.btn_PrtBill.BackColor = System.Drawing.SystemColors.Control
        Me.btn_PrtBill.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_PrtBill.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_PrtBill.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_PrtBill.Location = New System.Drawing.Point(0, 0)
        Me.btn_PrtBill.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.btn_PrtBill.Name = "btn_PrtBill"
        Me.btn_PrtBill.Size = New System.Drawing.Size(122, 43)
        Me.btn_PrtBill.TabIndex = 69
        Me.btn_PrtBill.Text = "印結帳單"
        Me.btn_PrtBill.UseVisualStyleBackColor = False
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.White
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(818, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 68
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.SplitContainer1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(40, 80)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(944, 592)
        Me.Panel1.TabIndex = 233
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.gpb_TrkMas)
        Me.SplitContainer1.Panel1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.gpb_TrkDet)
        Me.SplitContainer1.Size = New System.Drawing.Size(944, 592)
        Me.SplitContainer1.SplitterDistance = 566
        Me.SplitContainer1.TabIndex = 60
        '
        'gpb_TrkMas
        '
        Me.gpb_TrkMas.BackColor = System.Drawing.Color.Transparent
        Me.gpb_TrkMas.Controls.Add(Me.pnl_TrkMasList)
        Me.gpb_TrkMas.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_TrkMas.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_TrkMas.ForeColor = System.Drawing.Color.Blue
        Me.gpb_TrkMas.Location = New System.Drawing.Point(0, 0)
        Me.gpb_TrkMas.Name = "gpb_TrkMas"
        Me.gpb_TrkMas.Size = New System.Drawing.Size(566, 592)
        Me.gpb_TrkMas.TabIndex = 106
        Me.gpb_TrkMas.TabStop = False
        Me.gpb_TrkMas.Text = "一日內已結帳單號"
        '
        'pnl_TrkMasList
        '
        Me.pnl_TrkMasList.Controls.Add(Me.dgv_TrkMasList)
        Me.pnl_TrkMasList.Controls.Add(Me.pnl_TrkMasControl)
        Me.pnl_TrkMasList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_TrkMasList.Location = New System.Drawing.Point(3, 29)
        Me.pnl_TrkMasList.Name = "pnl_TrkMasList"
        Me.pnl_TrkMasList.Size = New System.Drawing.Size(560, 560)
        Me.pnl_TrkMasList.TabIndex = 0
        '
        'dgv_TrkMasList
        '
        Me.dgv_TrkMasList.AllowUserToAddRows = False
        Me.dgv_TrkMasList.AllowUserToDeleteRows = False
        Me.dgv_TrkMasList.AllowUserToResizeColumns = False
        Me.dgv_TrkMasList.AllowUserToResizeRows = False
        Me.dgv_TrkMasList.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle34.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle34.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle34.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle34.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle34.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle34.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgv_TrkMasList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle34
        Me.dgv_TrkMasList.ColumnHeadersHeight = 30
        Me.dgv_TrkMasList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_TrkMasList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SER_NO, Me.LOGIN_TIME, Me.TAKEOUT, Me.MANUAL, Me.SHIFT})
        Me.dgv_TrkMasList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_TrkMasList.Location = New System.Drawing.Point(0, 0)
        Me.dgv_TrkMasList.Margin = New System.Windows.Forms.Padding(5)
        Me.dgv_TrkMasList.Name = "dgv_TrkMasList"
        Me.dgv_TrkMasList.ReadOnly = True
        Me.dgv_TrkMasList.RowHeadersVisible = False
        Me.dgv_TrkMasList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle41.ForeColor = System.Drawing.Color.Black
        Me.dgv_TrkMasList.RowsDefaultCellStyle = DataGridViewCellStyle41
        Me.dgv_TrkMasList.RowTemplate.Height = 24
        Me.dgv_TrkMasList.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgv_TrkMasList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_TrkMasList.Size = New System.Drawing.Size(497, 560)
        Me.dgv_TrkMasList.TabIndex = 1
        '
        'SER_NO
        '
        Me.SER_NO.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SER_NO.DataPropertyName = "SER_NO"
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle35.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle35.ForeColor = System.Drawing.Color.Black
        Me.SER_NO.DefaultCellStyle = DataGridViewCellStyle35
        Me.SER_NO.HeaderText = "單號"
        Me.SER_NO.Name = "SER_NO"
        Me.SER_NO.ReadOnly = True
        Me.SER_NO.Width = 230
        '
        'LOGIN_TIME
        '
        Me.LOGIN_TIME.DataPropertyName = "LOGIN_TIME"
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.Color.Black
        Me.LOGIN_TIME.DefaultCellStyle = DataGridViewCellStyle36
        Me.LOGIN_TIME.HeaderText = "建立時間"
        Me.LOGIN_TIME.Name = "LOGIN_TIME"
        Me.LOGIN_TIME.ReadOnly = True
        Me.LOGIN_TIME.Visible = False
        Me.LOGIN_TIME.Width = 111
        '
        'TAKEOUT
        '
        Me.TAKEOUT.DataPropertyName = "TAKEOUT"
        DataGridViewCellStyle37.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle37.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle37.ForeColor = System.Drawing.Color.Black
        Me.TAKEOUT.DefaultCellStyle = DataGridViewCellStyle37
        Me.TAKEOUT.HeaderText = "交易別"
        Me.TAKEOUT.Name = "TAKEOUT"
        Me.TAKEOUT.ReadOnly = True
        Me.TAKEOUT.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TAKEOUT.Width = 80
        '
        'MANUAL
        '
        Me.MANUAL.DataPropertyName = "MANUAL"
        DataGridViewCellStyle38.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle38.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle38.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle38.NullValue = False
        Me.MANUAL.DefaultCellStyle = DataGridViewCellStyle38
        Me.MANUAL.HeaderText = "補登"
        Me.MANUAL.Name = "MANUAL"
        Me.MANUAL.ReadOnly = True
        Me.MANUAL.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MANUAL.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.MANUAL.Width = 60
        '
        'SHIFT
        '
        Me.SHIFT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SHIFT.DataPropertyName = "SHIFT"
        DataGridViewCellStyle39.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle39.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle39.ForeColor = System.Drawing.Color.Black
        Me.SHIFT.DefaultCellStyle = DataGridViewCellStyle39
        Me.SHIFT.HeaderText = "班別"
        Me.SHIFT.Name = "SHIFT"
        Me.SHIFT.ReadOnly = True
        Me.SHIFT.Width = 120
        '
        'pnl_TrkMasControl
        '
        Me.pnl_TrkMasControl.Controls.Add(Me.btn_Down)
        Me.pnl_TrkMasControl.Controls.Add(Me.btn_Up)
        Me.pnl_TrkMasControl.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_TrkMasControl.Location = New System.Drawing.Point(497, 0)
        Me.pnl_TrkMasControl.Name = "pnl_TrkMasControl"
        Me.pnl_TrkMasControl.Size = New System.Drawing.Size(63, 560)
        Me.pnl_TrkMasControl.TabIndex = 3
        '
        'btn_Down
        '
        Me.btn_Down.BackgroundImage = CType(resources.GetObject("btn_Down.BackgroundImage"), System.Drawing.Image)
        Me.btn_Down.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Down.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_Down.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Down.Location = New System.Drawing.Point(0, 497)
        Me.btn_Down.Name = "btn_Down"
        Me.btn_Down.Size = New System.Drawing.Size(63, 63)
        Me.btn_Down.TabIndex = 16
        Me.btn_Down.UseVisualStyleBackColor = True
        '
        'btn_Up
        '
        Me.btn_Up.BackgroundImage = CType(resources.GetObject("btn_Up.BackgroundImage"), System.Drawing.Image)
        Me.btn_Up.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Up.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_Up.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Up.Location = New System.Drawing.Point(0, 0)
        Me.btn_Up.Name = "btn_Up"
        Me.btn_Up.Size = New System.Drawing.Size(63, 63)
        Me.btn_Up.TabIndex = 9
        Me.btn_Up.UseVisualStyleBackColor = True
        '
        'gpb_TrkDet
        '
        Me.gpb_TrkDet.BackColor = System.Drawing.Color.Transparent
        Me.gpb_TrkDet.Controls.Add(Me.pnl_TrkDetList)
        Me.gpb_TrkDet.Controls.Add(Me.pnl_Info)
        Me.gpb_TrkDet.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gpb_TrkDet.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_TrkDet.ForeColor = System.Drawing.Color.Blue
        Me.gpb_TrkDet.Location = New System.Drawing.Point(0, 0)
        Me.gpb_TrkDet.Name = "gpb_TrkDet"
        Me.gpb_TrkDet.Size = New System.Drawing.Size(374, 592)
        Me.gpb_TrkDet.TabIndex = 107
        Me.gpb_TrkDet.TabStop = False
        Me.gpb_TrkDet.Text = "該單餐點"
        '
        'pnl_TrkDetList
        '
        Me.pnl_TrkDetList.Controls.Add(Me.dgv_TrkDetList)
        Me.pnl_TrkDetList.Controls.Add(Me.pnl_TrkDetControl)
        Me.pnl_TrkDetList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_TrkDetList.Location = New System.Drawing.Point(3, 29)
        Me.pnl_TrkDetList.Name = "pnl_TrkDetList"
        Me.pnl_TrkDetList.Size = New System.Drawing.Size(368, 396)
        Me.pnl_TrkDetList.TabIndex = 0
        '
        'dgv_TrkDetList
        '
        Me.dgv_TrkDetList.AllowUserToAddRows = False
        Me.dgv_TrkDetList.AllowUserToDeleteRows = False
        Me.dgv_TrkDetList.AllowUserToResizeColumns = False
        Me.dgv_TrkDetList.AllowUserToResizeRows = False
        Me.dgv_TrkDetList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv_TrkDetList.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgv_TrkDetList.ColumnHeadersHeight = 30
        Me.dgv_TrkDetList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_TrkDetList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PRD_ID, Me.PRD_NAME, Me.M_ITEM, Me.S_ITEM, Me.FLAVOR_ITEM})
        Me.dgv_TrkDetList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_TrkDetList.Location = New System.Drawing.Point(0, 0)
        Me.dgv_TrkDetList.Margin = New System.Windows.Forms.Padding(5)
        Me.dgv_TrkDetList.Name = "dgv_TrkDetList"
        Me.dgv_TrkDetList.ReadOnly = True
        Me.dgv_TrkDetList.RowHeadersVisible = False
        Me.dgv_TrkDetList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle40.ForeColor = System.Drawing.Color.Black
        Me.dgv_TrkDetList.RowsDefaultCellStyle = DataGridViewCellStyle40
        Me.dgv_TrkDetList.RowTemplate.Height = 24
        Me.dgv_TrkDetList.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgv_TrkDetList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_TrkDetList.Size = New System.Drawing.Size(305, 396)
        Me.dgv_TrkDetList.TabIndex = 1
        '
        'PRD_ID
        '
        Me.PRD_ID.DataPropertyName = "PRD_ID"
        Me.PRD_ID.HeaderText = "餐點編號"
        Me.PRD_ID.Name = "PRD_ID"
        Me.PRD_ID.ReadOnly = True
        Me.PRD_ID.Width = 111
        '
        'PRD_NAME
        '
        Me.PRD_NAME.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PRD_NAME.DataPropertyName = "PRD_NAME"
        Me.PRD_NAME.HeaderText = "餐點名稱"
        Me.PRD_NAME.Name = "PRD_NAME"
        Me.PRD_NAME.ReadOnly = True
        Me.PRD_NAME.Width = 300
        '
        'M_ITEM
        '
        Me.M_ITEM.DataPropertyName = "M_ITEM"
        Me.M_ITEM.HeaderText = "主項次"
        Me.M_ITEM.Name = "M_ITEM"
        Me.M_ITEM.ReadOnly = True
        Me.M_ITEM.Visible = False
        Me.M_ITEM.Width = 61
        '
        'S_ITEM
        '
        Me.S_ITEM.DataPropertyName = "S_ITEM"
        Me.S_ITEM.HeaderText = "次項次"
        Me.S_ITEM.Name = "S_ITEM"
        Me.S_ITEM.ReadOnly = True
        Me.S_ITEM.Visible = False
        Me.S_ITEM.Width = 61
        '
        'FLAVOR_ITEM
        '
        Me.FLAVOR_ITEM.DataPropertyName = "FLAVOR_ITEM"
        Me.FLAVOR_ITEM.HeaderText = "調味項次"
        Me.FLAVOR_ITEM.Name = "FLAVOR_ITEM"
        Me.FLAVOR_ITEM.ReadOnly = True
        Me.FLAVOR_ITEM.Visible = False
        Me.FLAVOR_ITEM.Width = 61
        '
        'pnl_TrkDetControl
        '
        Me.pnl_TrkDetControl.Controls.Add(Me.btn_TrkDetDown)
        Me.pnl_TrkDetControl.Controls.Add(Me.btn_TrkDetUp)
        Me.pnl_TrkDetControl.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_TrkDetControl.Location = New System.Drawing.Point(305, 0)
        Me.pnl_TrkDetControl.Name = "pnl_TrkDetControl"
        Me.pnl_TrkDetControl.Size = New System.Drawing.Size(63, 396)
        Me.pnl_TrkDetControl.TabIndex = 3
        '
        'btn_TrkDetDown
        '
        Me.btn_TrkDetDown.BackgroundImage = CType(resources.GetObject("btn_TrkDetDown.BackgroundImage"), System.Drawing.Image)
        Me.btn_TrkDetDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_TrkDetDown.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_TrkDetDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_TrkDetDown.Location = New System.Drawing.Point(0, 333)
        Me.btn_TrkDetDown.Name = "btn_TrkDetDown"
        Me.btn_TrkDetDown.Size = New System.Drawing.Size(63, 63)
        Me.btn_TrkDetDown.TabIndex = 16
        Me.btn_TrkDetDown.UseVisualStyleBackColor = True
        '
        'btn_TrkDetUp
        '
        Me.btn_TrkDetUp.BackgroundImage = CType(resources.GetObject("btn_TrkDetUp.BackgroundImage"), System.Drawing.Image)
        Me.btn_TrkDetUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_TrkDetUp.Dock = System.Windows.Forms.DockStyle.Top
        Me.btn_TrkDetUp.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_TrkDetUp.Location = New System.Drawing.Point(0, 0)
        Me.btn_TrkDetUp.Name = "btn_TrkDetUp"
        Me.btn_TrkDetUp.Size = New System.Drawing.Size(63, 63)
        Me.btn_TrkDetUp.TabIndex = 9
        Me.btn_TrkDetUp.UseVisualStyleBackColor = True
        '
        'pnl_Info
        '
        Me.pnl_Info.Controls.Add(Me.lbl_BillDiscMon)
        Me.pnl_Info.Controls.Add(Me.Label10)
        Me.pnl_Info.Controls.Add(Me.lbl_AR)
        Me.pnl_Info.Controls.Add(Me.Label8)
        Me.pnl_Info.Controls.Add(Me.lbl_TicketMon)
        Me.pnl_Info.Controls.Add(Me.Label6)
        Me.pnl_Info.Controls.Add(Me.lbl_TotalMon)
        Me.pnl_Info.Controls.Add(Me.Label4)
        Me.pnl_Info.Controls.Add(Me.lbl_ServiceFee)
        Me.pnl_Info.Controls.Add(Me.Label5)
        Me.pnl_Info.Controls.Add(Me.lbl_VIPDiscMon)
        Me.pnl_Info.Controls.Add(Me.lbl_Mon1)
        Me.pnl_Info.Controls.Add(Me.Label3)
        Me.pnl_Info.Controls.Add(Me.Label2)
        Me.pnl_Info.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_Info.Location = New System.Drawing.Point(3, 425)
        Me.pnl_Info.Name = "pnl_Info"
        Me.pnl_Info.Size = New System.Drawing.Size(368, 164)
        Me.pnl_Info.TabIndex = 1
        '
        'lbl_BillDiscMon
        '
        Me.lbl_BillDiscMon.AutoSize = True
        Me.lbl_BillDiscMon.BackColor = System.Drawing.Color.Transparent
        Me.lbl_BillDiscMon.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_BillDiscMon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_BillDiscMon.Location = New System.Drawing.Point(276, 85)
        Me.lbl_BillDiscMon.Name = "lbl_BillDiscMon"
        Me.lbl_BillDiscMon.Size = New System.Drawing.Size(24, 25)
        Me.lbl_BillDiscMon.TabIndex = 242
        Me.lbl_BillDiscMon.Text = "0"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(178, 85)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(92, 25)
        Me.Label10.TabIndex = 241
        Me.Label10.Text = "一般折扣"
        '
        'lbl_AR
        '
        Me.lbl_AR.AutoSize = True
        Me.lbl_AR.BackColor = System.Drawing.Color.Transparent
        Me.lbl_AR.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_AR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_AR.Location = New System.Drawing.Point(236, 119)
        Me.lbl_AR.Name = "lbl_AR"
        Me.lbl_AR.Size = New System.Drawing.Size(24, 25)
        Me.lbl_AR.TabIndex = 240
        Me.lbl_AR.Text = "0"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(178, 119)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 25)
        Me.Label8.TabIndex = 239
        Me.Label8.Text = "應付"
        '
        'lbl_TicketMon
        '
        Me.lbl_TicketMon.AutoSize = True
        Me.lbl_TicketMon.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TicketMon.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_TicketMon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_TicketMon.Location = New System.Drawing.Point(72, 119)
        Me.lbl_TicketMon.Name = "lbl_TicketMon"
        Me.lbl_TicketMon.Size = New System.Drawing.Size(24, 25)
        Me.lbl_TicketMon.TabIndex = 238
        Me.lbl_TicketMon.Text = "0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(14, 119)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 25)
        Me.Label6.TabIndex = 237
        Me.Label6.Text = "餐券"
        '
        'lbl_TotalMon
        '
        Me.lbl_TotalMon.AutoSize = True
        Me.lbl_TotalMon.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TotalMon.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_TotalMon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_TotalMon.Location = New System.Drawing.Point(105, 51)
        Me.lbl_TotalMon.Name = "lbl_TotalMon"
        Me.lbl_TotalMon.Size = New System.Drawing.Size(24, 25)
        Me.lbl_TotalMon.TabIndex = 236
        Me.lbl_TotalMon.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(24, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 25)
        Me.Label4.TabIndex = 235
        Me.Label4.Text = "總消費"
        '
        'lbl_ServiceFee
        '
        Me.lbl_ServiceFee.AutoSize = True
        Me.lbl_ServiceFee.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ServiceFee.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_ServiceFee.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_ServiceFee.Location = New System.Drawing.Point(276, 17)
        Me.lbl_ServiceFee.Name = "lbl_ServiceFee"
        Me.lbl_ServiceFee.Size = New System.Drawing.Size(24, 25)
        Me.lbl_ServiceFee.TabIndex = 234
        Me.lbl_ServiceFee.Text = "0"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(198, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 25)
        Me.Label5.TabIndex = 233
        Me.Label5.Text = "服務費"
        '
        'lbl_VIPDiscMon
        '
        Me.lbl_VIPDiscMon.AutoSize = True
        Me.lbl_VIPDiscMon.BackColor = System.Drawing.Color.Transparent
        Me.lbl_VIPDiscMon.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_VIPDiscMon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_VIPDiscMon.Location = New System.Drawing.Point(105, 85)
        Me.lbl_VIPDiscMon.Name = "lbl_VIPDiscMon"
        Me.lbl_VIPDiscMon.Size = New System.Drawing.Size(24, 25)
        Me.lbl_VIPDiscMon.TabIndex = 232
        Me.lbl_VIPDiscMon.Text = "0"
        '
        'lbl_Mon1
        '
        Me.lbl_Mon1.AutoSize = True
        Me.lbl_Mon1.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Mon1.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Mon1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_Mon1.Location = New System.Drawing.Point(105, 17)
        Me.lbl_Mon1.Name = "lbl_Mon1"
        Me.lbl_Mon1.Size = New System.Drawing.Size(24, 25)
        Me.lbl_Mon1.TabIndex = 231
        Me.lbl_Mon1.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(11, 85)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 25)
        Me.Label3.TabIndex = 229
        Me.Label3.Text = "VIP折扣"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(44, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 25)
        Me.Label2.TabIndex = 228
        Me.Label2.Text = "餐費"
        '
        'PrintDoc_Bill
        '
        '
        'objLable
        '
        Me.objLable.AutoSize = True
        Me.objLable.BackColor = System.Drawing.Color.Transparent
        Me.objLable.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.objLable.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.objLable.Location = New System.Drawing.Point(684, 6)
        Me.objLable.Name = "objLable"
        Me.objLable.Size = New System.Drawing.Size(128, 25)
        Me.objLable.TabIndex = 222
        Me.objLable.Text = "test結帳單又"
        Me.objLable.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(40, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(944, 35)
        Me.Panel2.TabIndex = 234
        '
        'cmbx_TimeIntv
        '
        Me.cmbx_TimeIntv.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbx_TimeIntv.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.cmbx_TimeIntv.FormattingEnabled = True
        Me.cmbx_TimeIntv.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14"})
        Me.cmbx_TimeIntv.Location = New System.Drawing.Point(182, 3)
        Me.cmbx_TimeIntv.Name = "cmbx_TimeIntv"
        Me.cmbx_TimeIntv.Size = New System.Drawing.Size(85, 39)
        Me.cmbx_TimeIntv.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.Location = New System.Drawing.Point(38, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(138, 26)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "顯示未交班及"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label7.Location = New System.Drawing.Point(273, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(243, 26)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "內已交班的有效交易資料"
        '
        'PrintDoc_Lable
        '
        '
        'fm_42_001_PrintBillData
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1024, 768)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pel_Control1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.Name = "fm_42_001_PrintBillData"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "fm_42_001_PrintBillData"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.pel_Control1.ResumeLayout(False)
        Me.pel_Control1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.gpb_TrkMas.ResumeLayout(False)
        Me.pnl_TrkMasList.ResumeLayout(False)
        CType(Me.dgv_TrkMasList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_TrkMasControl.ResumeLayout(False)
        Me.gpb_TrkDet.ResumeLayout(False)
        Me.pnl_TrkDetList.ResumeLayout(False)
        CType(Me.dgv_TrkDetList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_TrkDetControl.ResumeLayout(False)
        Me.pnl_Info.ResumeLayout(False)
        Me.pnl_Info.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents pel_Control1 As System.Windows.Forms.Panel
    Friend WithEvents btn_PrtBill As System.Windows.Forms.Button
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents gpb_TrkMas As System.Windows.Forms.GroupBox
    Friend WithEvents pnl_TrkMasList As System.Windows.Forms.Panel
    Friend WithEvents dgv_TrkMasList As System.Windows.Forms.DataGridView
    Friend WithEvents pnl_TrkMasControl As System.Windows.Forms.Panel
    Friend WithEvents btn_Down As System.Windows.Forms.Button
    Friend WithEvents btn_Up As System.Windows.Forms.Button
    Friend WithEvents gpb_TrkDet As System.Windows.Forms.GroupBox
    Friend WithEvents pnl_TrkDetList As System.Windows.Forms.Panel
    Friend WithEvents dgv_TrkDetList As System.Windows.Forms.DataGridView
    Friend WithEvents pnl_TrkDetControl As System.Windows.Forms.Panel
    Friend WithEvents btn_TrkDetDown As System.Windows.Forms.Button
    Friend WithEvents btn_TrkDetUp As System.Windows.Forms.Button
    Friend WithEvents pnl_Info As System.Windows.Forms.Panel
    Friend WithEvents lbl_TotalMon As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_ServiceFee As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_VIPDiscMon As System.Windows.Forms.Label
    Friend WithEvents lbl_Mon1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_AR As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_TicketMon As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_BillDiscMon As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOGIN_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TAKEOUT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MANUAL As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SHIFT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btn_PrtLable As System.Windows.Forms.Button
    Friend WithEvents PRD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRD_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents M_ITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents S_ITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FLAVOR_ITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PrintDoc_Bill As System.Drawing.Printing.PrintDocument
    Friend WithEvents objLable As System.Windows.Forms.Label
    Friend WithEvents cmbx_TimeIntv As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PrintDoc_Lable As System.Drawing.Printing.PrintDocument
End Class

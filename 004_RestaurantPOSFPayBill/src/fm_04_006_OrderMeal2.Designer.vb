<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_04_006_OrderMeal2
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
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

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.grd_view1 = New System.Windows.Forms.DataGridView
        Me.SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.M_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.S_ITEM = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.AMOUNT = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TOTAL_MON = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.STATUS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.M_TABLE_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.S_TABLE_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.COMBO_FLAG = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pnl_Total = New System.Windows.Forms.Panel
        Me.lbl_msg = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lbl_TOTAL_MON = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.lbl_MON1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbl_SERVICE_FEE = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbl_BILL_DISC_MON = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lbl_DISC_MON = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lbl_TICKET_MON = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lbl_ACTUAL_MON = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lbl_REFUND_MON = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.lbl_NoReceive = New System.Windows.Forms.Label
        Me.pnl_KeyBoard = New System.Windows.Forms.Panel
        CType(Me.grd_view1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Total.SuspendLayout()
        Me.SuspendLayout()
        '
        'grd_view1
        '
        Me.grd_view1.AllowUserToAddRows = False
        Me.grd_view1.AllowUserToDeleteRows = False
        Me.grd_view1.AllowUserToResizeColumns = False
        Me.grd_view1.AllowUserToResizeRows = False
        Me.grd_view1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.grd_view1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grd_view1.ColumnHeadersHeight = 30
        Me.grd_view1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.grd_view1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SER_NO, Me.M_ITEM, Me.S_ITEM, Me.PRD_ID, Me.PRD_NAME, Me.AMOUNT, Me.PRICE, Me.TOTAL_MON, Me.STATUS, Me.M_TABLE_NO, Me.S_TABLE_NO, Me.COMBO_FLAG})
        DataGridViewCellStyle2.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Pink
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.Color.Blue
        Me.grd_view1.DefaultCellStyle = DataGridViewCellStyle2
        Me.grd_view1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grd_view1.Location = New System.Drawing.Point(0, 0)
        Me.grd_view1.MultiSelect = False
        Me.grd_view1.Name = "grd_view1"
        Me.grd_view1.ReadOnly = True
        Me.grd_view1.RowHeadersVisible = False
        Me.grd_view1.RowTemplate.Height = 30
        Me.grd_view1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_view1.Size = New System.Drawing.Size(507, 320)
        Me.grd_view1.TabIndex = 0
        '
        'SER_NO
        '
        Me.SER_NO.DataPropertyName = "SER_NO"
        Me.SER_NO.HeaderText = "單號"
        Me.SER_NO.Name = "SER_NO"
        Me.SER_NO.ReadOnly = True
        Me.SER_NO.Visible = False
        Me.SER_NO.Width = 60
        '
        'M_ITEM
        '
        Me.M_ITEM.DataPropertyName = "M_ITEM"
        Me.M_ITEM.HeaderText = "項次"
        Me.M_ITEM.Name = "M_ITEM"
        Me.M_ITEM.ReadOnly = True
        Me.M_ITEM.Visible = False
        Me.M_ITEM.Width = 40
        '
        'S_ITEM
        '
        Me.S_ITEM.DataPropertyName = "S_ITEM"
        Me.S_ITEM.HeaderText = "子項"
        Me.S_ITEM.Name = "S_ITEM"
        Me.S_ITEM.ReadOnly = True
        Me.S_ITEM.Visible = False
        Me.S_ITEM.Width = 40
        '
        'PRD_ID
        '
        Me.PRD_ID.DataPropertyName = "PRD_ID"
        Me.PRD_ID.HeaderText = "餐點編號"
        Me.PRD_ID.Name = "PRD_ID"
        Me.PRD_ID.ReadOnly = True
        Me.PRD_ID.Visible = False
        Me.PRD_ID.Width = 60
        '
        'PRD_NAME
        '
        Me.PRD_NAME.DataPropertyName = "PRD_NAME"
        Me.PRD_NAME.HeaderText = "餐點名稱"
        Me.PRD_NAME.Name = "PRD_NAME"
        Me.PRD_NAME.ReadOnly = True
        Me.PRD_NAME.Width = 240
        '
        'AMOUNT
        '
        Me.AMOUNT.DataPropertyName = "AMOUNT"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.AMOUNT.DefaultCellStyle = DataGridViewCellStyle3
        Me.AMOUNT.HeaderText = "數量"
        Me.AMOUNT.Name = "AMOUNT"
        Me.AMOUNT.ReadOnly = True
        Me.AMOUNT.Width = 70
        '
        'PRICE
        '
        Me.PRICE.DataPropertyName = "PRICE"
        Me.PRICE.DefaultCellStyle = DataGridViewCellStyle3
        Me.PRICE.HeaderText = "單價"
        Me.PRICE.Name = "PRICE"
        Me.PRICE.ReadOnly = True
        Me.PRICE.Width = 80
        '
        'TOTAL_MON
        '
        Me.TOTAL_MON.DataPropertyName = "TOTAL_MON"
        Me.TOTAL_MON.DefaultCellStyle = DataGridViewCellStyle3
        Me.TOTAL_MON.HeaderText = "金額"
        Me.TOTAL_MON.Name = "TOTAL_MON"
        Me.TOTAL_MON.ReadOnly = True
        Me.TOTAL_MON.Width = 90
        '
        'STATUS
        '
        Me.STATUS.DataPropertyName = "STATUS"
        Me.STATUS.HeaderText = "狀態"
        Me.STATUS.Name = "STATUS"
        Me.STATUS.ReadOnly = True
        Me.STATUS.Visible = False
        Me.STATUS.Width = 40
        '
        'M_TABLE_NO
        '
        Me.M_TABLE_NO.DataPropertyName = "M_TABLE_NO"
        Me.M_TABLE_NO.HeaderText = "桌號"
        Me.M_TABLE_NO.Name = "M_TABLE_NO"
        Me.M_TABLE_NO.ReadOnly = True
        Me.M_TABLE_NO.Visible = False
        Me.M_TABLE_NO.Width = 40
        '
        'S_TABLE_NO
        '
        Me.S_TABLE_NO.DataPropertyName = "S_TABLE_NO"
        Me.S_TABLE_NO.HeaderText = "併桌"
        Me.S_TABLE_NO.Name = "S_TABLE_NO"
        Me.S_TABLE_NO.ReadOnly = True
        Me.S_TABLE_NO.Visible = False
        Me.S_TABLE_NO.Width = 40
        '
        'COMBO_FLAG
        '
        Me.COMBO_FLAG.DataPropertyName = "COMBO_FLAG"
        Me.COMBO_FLAG.HeaderText = "套餐"
        Me.COMBO_FLAG.Name = "COMBO_FLAG"
        Me.COMBO_FLAG.ReadOnly = True
        Me.COMBO_FLAG.Visible = False
        Me.COMBO_FLAG.Width = 40
        '
        'pnl_Total
        '
        Me.pnl_Total.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnl_Total.Controls.Add(Me.lbl_msg)
        Me.pnl_Total.Controls.Add(Me.Label1)
        Me.pnl_Total.Controls.Add(Me.lbl_TOTAL_MON)
        Me.pnl_Total.Controls.Add(Me.Label2)
        Me.pnl_Total.Controls.Add(Me.lbl_MON1)
        Me.pnl_Total.Controls.Add(Me.Label3)
        Me.pnl_Total.Controls.Add(Me.lbl_SERVICE_FEE)
        Me.pnl_Total.Controls.Add(Me.Label4)
        Me.pnl_Total.Controls.Add(Me.lbl_BILL_DISC_MON)
        Me.pnl_Total.Controls.Add(Me.Label5)
        Me.pnl_Total.Controls.Add(Me.lbl_DISC_MON)
        Me.pnl_Total.Controls.Add(Me.Label6)
        Me.pnl_Total.Controls.Add(Me.lbl_TICKET_MON)
        Me.pnl_Total.Controls.Add(Me.Label7)
        Me.pnl_Total.Controls.Add(Me.lbl_ACTUAL_MON)
        Me.pnl_Total.Controls.Add(Me.Label8)
        Me.pnl_Total.Controls.Add(Me.lbl_REFUND_MON)
        Me.pnl_Total.Controls.Add(Me.Label9)
        Me.pnl_Total.Controls.Add(Me.lbl_NoReceive)
        Me.pnl_Total.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_Total.Location = New System.Drawing.Point(0, 320)
        Me.pnl_Total.Name = "pnl_Total"
        Me.pnl_Total.Size = New System.Drawing.Size(507, 100)
        Me.pnl_Total.TabIndex = 1
        '
        'lbl_msg
        '
        Me.lbl_msg.BackColor = System.Drawing.Color.White
        Me.lbl_msg.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_msg.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_msg.ForeColor = System.Drawing.Color.Red
        Me.lbl_msg.Location = New System.Drawing.Point(0, 0)
        Me.lbl_msg.Name = "lbl_msg"
        Me.lbl_msg.Size = New System.Drawing.Size(507, 100)
        Me.lbl_msg.TabIndex = 0
        Me.lbl_msg.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_msg.Visible = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(3, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 30)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "總價"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_TOTAL_MON
        '
        Me.lbl_TOTAL_MON.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_TOTAL_MON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_TOTAL_MON.Location = New System.Drawing.Point(75, 3)
        Me.lbl_TOTAL_MON.Name = "lbl_TOTAL_MON"
        Me.lbl_TOTAL_MON.Size = New System.Drawing.Size(86, 30)
        Me.lbl_TOTAL_MON.TabIndex = 2
        Me.lbl_TOTAL_MON.Text = "0"
        Me.lbl_TOTAL_MON.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(169, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 30)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "應計金額"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_MON1
        '
        Me.lbl_MON1.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_MON1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_MON1.Location = New System.Drawing.Point(241, 3)
        Me.lbl_MON1.Name = "lbl_MON1"
        Me.lbl_MON1.Size = New System.Drawing.Size(86, 30)
        Me.lbl_MON1.TabIndex = 4
        Me.lbl_MON1.Text = "0"
        Me.lbl_MON1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(335, 3)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 30)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "服務費"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_SERVICE_FEE
        '
        Me.lbl_SERVICE_FEE.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_SERVICE_FEE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_SERVICE_FEE.Location = New System.Drawing.Point(407, 3)
        Me.lbl_SERVICE_FEE.Name = "lbl_SERVICE_FEE"
        Me.lbl_SERVICE_FEE.Size = New System.Drawing.Size(86, 30)
        Me.lbl_SERVICE_FEE.TabIndex = 6
        Me.lbl_SERVICE_FEE.Text = "0"
        Me.lbl_SERVICE_FEE.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(3, 35)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 30)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "整單折扣"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_BILL_DISC_MON
        '
        Me.lbl_BILL_DISC_MON.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_BILL_DISC_MON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_BILL_DISC_MON.Location = New System.Drawing.Point(75, 35)
        Me.lbl_BILL_DISC_MON.Name = "lbl_BILL_DISC_MON"
        Me.lbl_BILL_DISC_MON.Size = New System.Drawing.Size(86, 30)
        Me.lbl_BILL_DISC_MON.TabIndex = 8
        Me.lbl_BILL_DISC_MON.Text = "0"
        Me.lbl_BILL_DISC_MON.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(169, 35)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 30)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "會員折扣"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_DISC_MON
        '
        Me.lbl_DISC_MON.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_DISC_MON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_DISC_MON.Location = New System.Drawing.Point(241, 35)
        Me.lbl_DISC_MON.Name = "lbl_DISC_MON"
        Me.lbl_DISC_MON.Size = New System.Drawing.Size(86, 30)
        Me.lbl_DISC_MON.TabIndex = 10
        Me.lbl_DISC_MON.Text = "0"
        Me.lbl_DISC_MON.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(335, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 30)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "餐券"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_TICKET_MON
        '
        Me.lbl_TICKET_MON.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_TICKET_MON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_TICKET_MON.Location = New System.Drawing.Point(407, 35)
        Me.lbl_TICKET_MON.Name = "lbl_TICKET_MON"
        Me.lbl_TICKET_MON.Size = New System.Drawing.Size(86, 30)
        Me.lbl_TICKET_MON.TabIndex = 12
        Me.lbl_TICKET_MON.Text = "0"
        Me.lbl_TICKET_MON.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(3, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(72, 30)
        Me.Label7.TabIndex = 13
        Me.Label7.Text = "實收"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_ACTUAL_MON
        '
        Me.lbl_ACTUAL_MON.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_ACTUAL_MON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_ACTUAL_MON.Location = New System.Drawing.Point(75, 67)
        Me.lbl_ACTUAL_MON.Name = "lbl_ACTUAL_MON"
        Me.lbl_ACTUAL_MON.Size = New System.Drawing.Size(86, 30)
        Me.lbl_ACTUAL_MON.TabIndex = 14
        Me.lbl_ACTUAL_MON.Text = "0"
        Me.lbl_ACTUAL_MON.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(169, 67)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 30)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "找零"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_REFUND_MON
        '
        Me.lbl_REFUND_MON.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_REFUND_MON.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_REFUND_MON.Location = New System.Drawing.Point(241, 67)
        Me.lbl_REFUND_MON.Name = "lbl_REFUND_MON"
        Me.lbl_REFUND_MON.Size = New System.Drawing.Size(86, 30)
        Me.lbl_REFUND_MON.TabIndex = 16
        Me.lbl_REFUND_MON.Text = "0"
        Me.lbl_REFUND_MON.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(335, 67)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(72, 30)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "未收"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_NoReceive
        '
        Me.lbl_NoReceive.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_NoReceive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_NoReceive.Location = New System.Drawing.Point(407, 67)
        Me.lbl_NoReceive.Name = "lbl_NoReceive"
        Me.lbl_NoReceive.Size = New System.Drawing.Size(86, 30)
        Me.lbl_NoReceive.TabIndex = 18
        Me.lbl_NoReceive.Text = "0"
        Me.lbl_NoReceive.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'pnl_KeyBoard
        '
        Me.pnl_KeyBoard.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_KeyBoard.Location = New System.Drawing.Point(0, 420)
        Me.pnl_KeyBoard.Name = "pnl_KeyBoard"
        Me.pnl_KeyBoard.Size = New System.Drawing.Size(507, 338)
        Me.pnl_KeyBoard.TabIndex = 2
        '
        'fm_04_006_OrderMeal2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(507, 758)
        Me.ControlBox = False
        Me.Controls.Add(Me.grd_view1)
        Me.Controls.Add(Me.pnl_Total)
        Me.Controls.Add(Me.pnl_KeyBoard)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_04_006_OrderMeal2"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        CType(Me.grd_view1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Total.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grd_view1 As System.Windows.Forms.DataGridView
    Friend WithEvents SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents M_ITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents S_ITEM As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRD_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AMOUNT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TOTAL_MON As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents STATUS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents M_TABLE_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents S_TABLE_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COMBO_FLAG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pnl_Total As System.Windows.Forms.Panel
    Friend WithEvents lbl_msg As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lbl_TOTAL_MON As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl_MON1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_SERVICE_FEE As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_BILL_DISC_MON As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lbl_DISC_MON As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_TICKET_MON As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_ACTUAL_MON As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbl_REFUND_MON As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lbl_NoReceive As System.Windows.Forms.Label
    Friend WithEvents pnl_KeyBoard As System.Windows.Forms.Panel
End Class

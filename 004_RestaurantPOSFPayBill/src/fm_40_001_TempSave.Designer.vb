<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_40_001_TempSave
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_40_001_TempSave))
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.gpb_TrkMas = New System.Windows.Forms.GroupBox
        Me.pnl_TrkMasList = New System.Windows.Forms.Panel
        Me.dgv_TrkMasList = New System.Windows.Forms.DataGridView
        Me.SER_NO = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LOGIN_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.USER_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pnl_TrkMasControl = New System.Windows.Forms.Panel
        Me.btn_Down = New System.Windows.Forms.Button
        Me.btn_Up = New System.Windows.Forms.Button
        Me.gpb_TrkDet = New System.Windows.Forms.GroupBox
        Me.pnl_TrkDetList = New System.Windows.Forms.Panel
        Me.dgv_TrkDetList = New System.Windows.Forms.DataGridView
        Me.PRD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRD_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.pnl_TrkDetControl = New System.Windows.Forms.Panel
        Me.btn_TrkDetDown = New System.Windows.Forms.Button
        Me.btn_TrkDetUp = New System.Windows.Forms.Button
        Me.pnl_Info = New System.Windows.Forms.Panel
        Me.txt_TmpMon = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lbl_ServiceFee = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt_CASH = New System.Windows.Forms.Label
        Me.txt_PRICE = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.pel_Control1 = New System.Windows.Forms.Panel
        Me.btn_PrtBill = New System.Windows.Forms.Button
        Me.btn_End = New System.Windows.Forms.Button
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
        Me.pel_Control1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel3.Location = New System.Drawing.Point(40, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(936, 32)
        Me.Panel3.TabIndex = 224
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel4.Location = New System.Drawing.Point(40, 711)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(936, 49)
        Me.Panel4.TabIndex = 227
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel6.Location = New System.Drawing.Point(976, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(40, 760)
        Me.Panel6.TabIndex = 226
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(40, 760)
        Me.Panel5.TabIndex = 225
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.SplitContainer1)
        Me.Panel1.Controls.Add(Me.pel_Control1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(40, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(936, 679)
        Me.Panel1.TabIndex = 228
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
        Me.SplitContainer1.Size = New System.Drawing.Size(936, 632)
        Me.SplitContainer1.SplitterDistance = 463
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
        Me.gpb_TrkMas.Size = New System.Drawing.Size(463, 632)
        Me.gpb_TrkMas.TabIndex = 106
        Me.gpb_TrkMas.TabStop = False
        Me.gpb_TrkMas.Text = "選擇暫存單"
        '
        'pnl_TrkMasList
        '
        Me.pnl_TrkMasList.Controls.Add(Me.dgv_TrkMasList)
        Me.pnl_TrkMasList.Controls.Add(Me.pnl_TrkMasControl)
        Me.pnl_TrkMasList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_TrkMasList.Location = New System.Drawing.Point(3, 29)
        Me.pnl_TrkMasList.Name = "pnl_TrkMasList"
        Me.pnl_TrkMasList.Size = New System.Drawing.Size(457, 600)
        Me.pnl_TrkMasList.TabIndex = 0
        '
        'dgv_TrkMasList
        '
        Me.dgv_TrkMasList.AllowUserToAddRows = False
        Me.dgv_TrkMasList.AllowUserToDeleteRows = False
        Me.dgv_TrkMasList.AllowUserToResizeColumns = False
        Me.dgv_TrkMasList.AllowUserToResizeRows = False
        Me.dgv_TrkMasList.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgv_TrkMasList.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.dgv_TrkMasList.ColumnHeadersHeight = 30
        Me.dgv_TrkMasList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.dgv_TrkMasList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SER_NO, Me.LOGIN_TIME, Me.USER_ID})
        Me.dgv_TrkMasList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_TrkMasList.Location = New System.Drawing.Point(0, 0)
        Me.dgv_TrkMasList.Margin = New System.Windows.Forms.Padding(5)
        Me.dgv_TrkMasList.Name = "dgv_TrkMasList"
        Me.dgv_TrkMasList.ReadOnly = True
        Me.dgv_TrkMasList.RowHeadersVisible = False
        Me.dgv_TrkMasList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.dgv_TrkMasList.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgv_TrkMasList.RowTemplate.Height = 24
        Me.dgv_TrkMasList.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgv_TrkMasList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_TrkMasList.Size = New System.Drawing.Size(394, 600)
        Me.dgv_TrkMasList.TabIndex = 1
        '
        'SER_NO
        '
        Me.SER_NO.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.SER_NO.DataPropertyName = "SER_NO"
        Me.SER_NO.HeaderText = "單號"
        Me.SER_NO.Name = "SER_NO"
        Me.SER_NO.ReadOnly = True
        Me.SER_NO.Width = 230
        '
        'LOGIN_TIME
        '
        Me.LOGIN_TIME.DataPropertyName = "LOGIN_TIME"
        Me.LOGIN_TIME.HeaderText = "建立時間"
        Me.LOGIN_TIME.Name = "LOGIN_TIME"
        Me.LOGIN_TIME.ReadOnly = True
        Me.LOGIN_TIME.Visible = False
        Me.LOGIN_TIME.Width = 61
        '
        'USER_ID
        '
        Me.USER_ID.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.USER_ID.DataPropertyName = "USER_ID"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.USER_ID.DefaultCellStyle = DataGridViewCellStyle2
        Me.USER_ID.HeaderText = "使用者"
        Me.USER_ID.Name = "USER_ID"
        Me.USER_ID.ReadOnly = True
        Me.USER_ID.Width = 146
        '
        'pnl_TrkMasControl
        '
        Me.pnl_TrkMasControl.Controls.Add(Me.btn_Down)
        Me.pnl_TrkMasControl.Controls.Add(Me.btn_Up)
        Me.pnl_TrkMasControl.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_TrkMasControl.Location = New System.Drawing.Point(394, 0)
        Me.pnl_TrkMasControl.Name = "pnl_TrkMasControl"
        Me.pnl_TrkMasControl.Size = New System.Drawing.Size(63, 600)
        Me.pnl_TrkMasControl.TabIndex = 3
        '
        'btn_Down
        '
        Me.btn_Down.BackgroundImage = CType(resources.GetObject("btn_Down.BackgroundImage"), System.Drawing.Image)
        Me.btn_Down.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_Down.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_Down.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_Down.Location = New System.Drawing.Point(0, 537)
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
        Me.gpb_TrkDet.Size = New System.Drawing.Size(469, 632)
        Me.gpb_TrkDet.TabIndex = 107
        Me.gpb_TrkDet.TabStop = False
        Me.gpb_TrkDet.Text = "選擇暫存單"
        '
        'pnl_TrkDetList
        '
        Me.pnl_TrkDetList.Controls.Add(Me.dgv_TrkDetList)
        Me.pnl_TrkDetList.Controls.Add(Me.pnl_TrkDetControl)
        Me.pnl_TrkDetList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_TrkDetList.Location = New System.Drawing.Point(3, 29)
        Me.pnl_TrkDetList.Name = "pnl_TrkDetList"
        Me.pnl_TrkDetList.Size = New System.Drawing.Size(463, 436)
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
        Me.dgv_TrkDetList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PRD_ID, Me.PRD_NAME, Me.PRICE})
        Me.dgv_TrkDetList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.dgv_TrkDetList.Location = New System.Drawing.Point(0, 0)
        Me.dgv_TrkDetList.Margin = New System.Windows.Forms.Padding(5)
        Me.dgv_TrkDetList.Name = "dgv_TrkDetList"
        Me.dgv_TrkDetList.ReadOnly = True
        Me.dgv_TrkDetList.RowHeadersVisible = False
        Me.dgv_TrkDetList.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        Me.dgv_TrkDetList.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgv_TrkDetList.RowTemplate.Height = 24
        Me.dgv_TrkDetList.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
        Me.dgv_TrkDetList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.dgv_TrkDetList.Size = New System.Drawing.Size(400, 436)
        Me.dgv_TrkDetList.TabIndex = 1
        '
        'PRD_ID
        '
        Me.PRD_ID.DataPropertyName = "PRD_ID"
        Me.PRD_ID.HeaderText = "餐點編號"
        Me.PRD_ID.Name = "PRD_ID"
        Me.PRD_ID.ReadOnly = True
        Me.PRD_ID.Visible = False
        Me.PRD_ID.Width = 61
        '
        'PRD_NAME
        '
        Me.PRD_NAME.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PRD_NAME.DataPropertyName = "PRD_NAME"
        Me.PRD_NAME.HeaderText = "餐點名稱"
        Me.PRD_NAME.Name = "PRD_NAME"
        Me.PRD_NAME.ReadOnly = True
        Me.PRD_NAME.Width = 270
        '
        'PRICE
        '
        Me.PRICE.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.PRICE.DataPropertyName = "PRICE"
        Me.PRICE.HeaderText = "價格"
        Me.PRICE.Name = "PRICE"
        Me.PRICE.ReadOnly = True
        Me.PRICE.Width = 109
        '
        'pnl_TrkDetControl
        '
        Me.pnl_TrkDetControl.Controls.Add(Me.btn_TrkDetDown)
        Me.pnl_TrkDetControl.Controls.Add(Me.btn_TrkDetUp)
        Me.pnl_TrkDetControl.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_TrkDetControl.Location = New System.Drawing.Point(400, 0)
        Me.pnl_TrkDetControl.Name = "pnl_TrkDetControl"
        Me.pnl_TrkDetControl.Size = New System.Drawing.Size(63, 436)
        Me.pnl_TrkDetControl.TabIndex = 3
        '
        'btn_TrkDetDown
        '
        Me.btn_TrkDetDown.BackgroundImage = CType(resources.GetObject("btn_TrkDetDown.BackgroundImage"), System.Drawing.Image)
        Me.btn_TrkDetDown.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_TrkDetDown.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btn_TrkDetDown.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btn_TrkDetDown.Location = New System.Drawing.Point(0, 373)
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
        Me.pnl_Info.Controls.Add(Me.txt_TmpMon)
        Me.pnl_Info.Controls.Add(Me.Label4)
        Me.pnl_Info.Controls.Add(Me.lbl_ServiceFee)
        Me.pnl_Info.Controls.Add(Me.Label5)
        Me.pnl_Info.Controls.Add(Me.txt_CASH)
        Me.pnl_Info.Controls.Add(Me.txt_PRICE)
        Me.pnl_Info.Controls.Add(Me.Label3)
        Me.pnl_Info.Controls.Add(Me.Label2)
        Me.pnl_Info.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_Info.Location = New System.Drawing.Point(3, 465)
        Me.pnl_Info.Name = "pnl_Info"
        Me.pnl_Info.Size = New System.Drawing.Size(463, 164)
        Me.pnl_Info.TabIndex = 1
        '
        'txt_TmpMon
        '
        Me.txt_TmpMon.AutoSize = True
        Me.txt_TmpMon.BackColor = System.Drawing.Color.Transparent
        Me.txt_TmpMon.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_TmpMon.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_TmpMon.Location = New System.Drawing.Point(93, 82)
        Me.txt_TmpMon.Name = "txt_TmpMon"
        Me.txt_TmpMon.Size = New System.Drawing.Size(24, 25)
        Me.txt_TmpMon.TabIndex = 236
        Me.txt_TmpMon.Text = "0"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(45, 82)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 25)
        Me.Label4.TabIndex = 235
        Me.Label4.Text = "已收"
        '
        'lbl_ServiceFee
        '
        Me.lbl_ServiceFee.AutoSize = True
        Me.lbl_ServiceFee.BackColor = System.Drawing.Color.Transparent
        Me.lbl_ServiceFee.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_ServiceFee.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbl_ServiceFee.Location = New System.Drawing.Point(307, 21)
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
        Me.Label5.Location = New System.Drawing.Point(241, 21)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(72, 25)
        Me.Label5.TabIndex = 233
        Me.Label5.Text = "服務費"
        '
        'txt_CASH
        '
        Me.txt_CASH.AutoSize = True
        Me.txt_CASH.BackColor = System.Drawing.Color.Transparent
        Me.txt_CASH.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_CASH.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_CASH.Location = New System.Drawing.Point(309, 82)
        Me.txt_CASH.Name = "txt_CASH"
        Me.txt_CASH.Size = New System.Drawing.Size(24, 25)
        Me.txt_CASH.TabIndex = 232
        Me.txt_CASH.Text = "0"
        '
        'txt_PRICE
        '
        Me.txt_PRICE.AutoSize = True
        Me.txt_PRICE.BackColor = System.Drawing.Color.Transparent
        Me.txt_PRICE.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.txt_PRICE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txt_PRICE.Location = New System.Drawing.Point(93, 21)
        Me.txt_PRICE.Name = "txt_PRICE"
        Me.txt_PRICE.Size = New System.Drawing.Size(24, 25)
        Me.txt_PRICE.TabIndex = 231
        Me.txt_PRICE.Text = "0"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(261, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 25)
        Me.Label3.TabIndex = 229
        Me.Label3.Text = "未收"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(45, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 25)
        Me.Label2.TabIndex = 228
        Me.Label2.Text = "餐費"
        '
        'pel_Control1
        '
        Me.pel_Control1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pel_Control1.Controls.Add(Me.btn_PrtBill)
        Me.pel_Control1.Controls.Add(Me.btn_End)
        Me.pel_Control1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pel_Control1.Font = New System.Drawing.Font("標楷體", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.pel_Control1.Location = New System.Drawing.Point(0, 632)
        Me.pel_Control1.Name = "pel_Control1"
        Me.pel_Control1.Size = New System.Drawing.Size(936, 47)
        Me.pel_Control1.TabIndex = 59
        '
        'btn_PrtBill
        '
        Me.btn_PrtBill.AutoSize = True
        Me.btn_PrtBill.BackColor = System.Drawing.Color.White
        Me.btn_PrtBill.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_PrtBill.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_PrtBill.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_PrtBill.Image = CType(resources.GetObject("btn_PrtBill.Image"), System.Drawing.Image)
        Me.btn_PrtBill.Location = New System.Drawing.Point(0, 0)
        Me.btn_PrtBill.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.btn_PrtBill.Name = "btn_PrtBill"
        Me.btn_PrtBill.Size = New System.Drawing.Size(122, 43)
        Me.btn_PrtBill.TabIndex = 69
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
        Me.btn_End.Location = New System.Drawing.Point(810, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 6, 3, 6)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 68
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'fm_40_001_TempSave
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Location = New System.Drawing.Point(10, 10)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_40_001_TempSave"
        Me.ShowIcon = False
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
        Me.pel_Control1.ResumeLayout(False)
        Me.pel_Control1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pel_Control1 As System.Windows.Forms.Panel
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents btn_PrtBill As System.Windows.Forms.Button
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
    Friend WithEvents SER_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LOGIN_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents USER_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txt_TmpMon As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lbl_ServiceFee As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_CASH As System.Windows.Forms.Label
    Friend WithEvents txt_PRICE As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PRD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRD_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PRICE As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

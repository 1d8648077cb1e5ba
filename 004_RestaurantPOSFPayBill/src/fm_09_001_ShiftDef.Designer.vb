<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_09_001_ShiftDef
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_09_001_ShiftDef))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.gpb_AddShift = New System.Windows.Forms.GroupBox()
        Me.btn_Add_End = New System.Windows.Forms.Button()
        Me.btn_Add_OK = New System.Windows.Forms.Button()
        Me.cmb_Add_ET_Min = New System.Windows.Forms.ComboBox()
        Me.cmb_Add_ET_Hour = New System.Windows.Forms.ComboBox()
        Me.cmb_Add_ST_Min = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmb_Add_ST_Hour = New System.Windows.Forms.ComboBox()
        Me.txt_Add_ShiftName = New System.Windows.Forms.TextBox()
        Me.txt_Add_ShiftNo = New System.Windows.Forms.TextBox()
        Me.lbl_Add_ShiftET = New System.Windows.Forms.Label()
        Me.lbl_Add_ShiftST = New System.Windows.Forms.Label()
        Me.lbl_Add_ShiftName = New System.Windows.Forms.Label()
        Me.lbl_Add_ShiftNo = New System.Windows.Forms.Label()
        Me.gpb_EditShift = New System.Windows.Forms.GroupBox()
        Me.btn_Edit_End = New System.Windows.Forms.Button()
        Me.btn_Edit_OK = New System.Windows.Forms.Button()
        Me.cmb_Edit_ET_Min = New System.Windows.Forms.ComboBox()
        Me.cmb_Edit_ET_Hour = New System.Windows.Forms.ComboBox()
        Me.cmb_Edit_ST_Min = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmb_Edit_ST_Hour = New System.Windows.Forms.ComboBox()
        Me.txt_Edit_ShiftName = New System.Windows.Forms.TextBox()
        Me.txt_Edit_ShiftNo = New System.Windows.Forms.TextBox()
        Me.lbl_Edit_ShiftET = New System.Windows.Forms.Label()
        Me.lbl_Edit_ShiftST = New System.Windows.Forms.Label()
        Me.lbl_Edit_ShiftName = New System.Windows.Forms.Label()
        Me.lbl_Edit_ShiftNo = New System.Windows.Forms.Label()
        Me.grd_ShiftDef = New System.Windows.Forms.DataGridView()
        Me.SHIFT_NO = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SHIFT_NAME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.START_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.END_TIME = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LST_UPT = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btn_DelShift = New System.Windows.Forms.Button()
        Me.btn_EditShift = New System.Windows.Forms.Button()
        Me.btn_AddShift = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.pnl_Main = New System.Windows.Forms.Panel()
        Me.pnl_Top = New System.Windows.Forms.Panel()
        Me.pnl_Control = New System.Windows.Forms.Panel()
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox()
        Me.btn_End = New System.Windows.Forms.Button()
        Me.gpb_AddShift.SuspendLayout()
        Me.gpb_EditShift.SuspendLayout()
        CType(Me.grd_ShiftDef, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Main.SuspendLayout()
        Me.pnl_Top.SuspendLayout()
        Me.pnl_Control.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gpb_AddShift
        '
        Me.gpb_AddShift.BackColor = System.Drawing.Color.Transparent
        Me.gpb_AddShift.Controls.Add(Me.btn_Add_End)
        Me.gpb_AddShift.Controls.Add(Me.btn_Add_OK)
        Me.gpb_AddShift.Controls.Add(Me.cmb_Add_ET_Min)
        Me.gpb_AddShift.Controls.Add(Me.cmb_Add_ET_Hour)
        Me.gpb_AddShift.Controls.Add(Me.cmb_Add_ST_Min)
        Me.gpb_AddShift.Controls.Add(Me.Label4)
        Me.gpb_AddShift.Controls.Add(Me.Label3)
        Me.gpb_AddShift.Controls.Add(Me.cmb_Add_ST_Hour)
        Me.gpb_AddShift.Controls.Add(Me.txt_Add_ShiftName)
        Me.gpb_AddShift.Controls.Add(Me.txt_Add_ShiftNo)
        Me.gpb_AddShift.Controls.Add(Me.lbl_Add_ShiftET)
        Me.gpb_AddShift.Controls.Add(Me.lbl_Add_ShiftST)
        Me.gpb_AddShift.Controls.Add(Me.lbl_Add_ShiftName)
        Me.gpb_AddShift.Controls.Add(Me.lbl_Add_ShiftNo)
        Me.gpb_AddShift.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.gpb_AddShift.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_AddShift.Location = New System.Drawing.Point(8, 402)
        Me.gpb_AddShift.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_AddShift.Name = "gpb_AddShift"
        Me.gpb_AddShift.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_AddShift.Size = New System.Drawing.Size(722, 220)
        Me.gpb_AddShift.TabIndex = 6
        Me.gpb_AddShift.TabStop = False
        Me.gpb_AddShift.Text = "新增班別設定資料"
        Me.gpb_AddShift.Visible = False
        '
        'btn_Add_End
        '
        Me.btn_Add_End.AutoSize = True
        Me.btn_Add_End.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Add_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Add_End.Image = CType(resources.GetObject("btn_Add_End.Image"), System.Drawing.Image)
        Me.btn_Add_End.Location = New System.Drawing.Point(375, 171)
        Me.btn_Add_End.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Add_End.Name = "btn_Add_End"
        Me.btn_Add_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_Add_End.TabIndex = 28
        Me.btn_Add_End.UseVisualStyleBackColor = False
        '
        'btn_Add_OK
        '
        Me.btn_Add_OK.AutoSize = True
        Me.btn_Add_OK.BackColor = System.Drawing.SystemColors.Control
        Me.btn_Add_OK.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Add_OK.Image = CType(resources.GetObject("btn_Add_OK.Image"), System.Drawing.Image)
        Me.btn_Add_OK.Location = New System.Drawing.Point(190, 171)
        Me.btn_Add_OK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Add_OK.Name = "btn_Add_OK"
        Me.btn_Add_OK.Size = New System.Drawing.Size(122, 43)
        Me.btn_Add_OK.TabIndex = 26
        Me.btn_Add_OK.UseVisualStyleBackColor = False
        '
        'cmb_Add_ET_Min
        '
        Me.cmb_Add_ET_Min.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Add_ET_Min.FormattingEnabled = True
        Me.cmb_Add_ET_Min.Location = New System.Drawing.Point(247, 122)
        Me.cmb_Add_ET_Min.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmb_Add_ET_Min.Name = "cmb_Add_ET_Min"
        Me.cmb_Add_ET_Min.Size = New System.Drawing.Size(77, 39)
        Me.cmb_Add_ET_Min.TabIndex = 25
        '
        'cmb_Add_ET_Hour
        '
        Me.cmb_Add_ET_Hour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Add_ET_Hour.FormattingEnabled = True
        Me.cmb_Add_ET_Hour.Location = New System.Drawing.Point(138, 122)
        Me.cmb_Add_ET_Hour.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmb_Add_ET_Hour.Name = "cmb_Add_ET_Hour"
        Me.cmb_Add_ET_Hour.Size = New System.Drawing.Size(77, 39)
        Me.cmb_Add_ET_Hour.TabIndex = 24
        '
        'cmb_Add_ST_Min
        '
        Me.cmb_Add_ST_Min.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Add_ST_Min.FormattingEnabled = True
        Me.cmb_Add_ST_Min.Location = New System.Drawing.Point(247, 78)
        Me.cmb_Add_ST_Min.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmb_Add_ST_Min.Name = "cmb_Add_ST_Min"
        Me.cmb_Add_ST_Min.Size = New System.Drawing.Size(77, 39)
        Me.cmb_Add_ST_Min.TabIndex = 23
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(222, 126)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 31)
        Me.Label4.TabIndex = 22
        Me.Label4.Text = ":"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(222, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 31)
        Me.Label3.TabIndex = 21
        Me.Label3.Text = ":"
        '
        'cmb_Add_ST_Hour
        '
        Me.cmb_Add_ST_Hour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Add_ST_Hour.FormattingEnabled = True
        Me.cmb_Add_ST_Hour.Location = New System.Drawing.Point(138, 78)
        Me.cmb_Add_ST_Hour.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmb_Add_ST_Hour.Name = "cmb_Add_ST_Hour"
        Me.cmb_Add_ST_Hour.Size = New System.Drawing.Size(77, 39)
        Me.cmb_Add_ST_Hour.TabIndex = 20
        '
        'txt_Add_ShiftName
        '
        Me.txt_Add_ShiftName.Location = New System.Drawing.Point(433, 35)
        Me.txt_Add_ShiftName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Add_ShiftName.Name = "txt_Add_ShiftName"
        Me.txt_Add_ShiftName.Size = New System.Drawing.Size(260, 39)
        Me.txt_Add_ShiftName.TabIndex = 19
        '
        'txt_Add_ShiftNo
        '
        Me.txt_Add_ShiftNo.Location = New System.Drawing.Point(138, 34)
        Me.txt_Add_ShiftNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Add_ShiftNo.Name = "txt_Add_ShiftNo"
        Me.txt_Add_ShiftNo.Size = New System.Drawing.Size(77, 39)
        Me.txt_Add_ShiftNo.TabIndex = 18
        Me.txt_Add_ShiftNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Add_ShiftET
        '
        Me.lbl_Add_ShiftET.AutoSize = True
        Me.lbl_Add_ShiftET.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_ShiftET.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_ShiftET.Location = New System.Drawing.Point(19, 126)
        Me.lbl_Add_ShiftET.Name = "lbl_Add_ShiftET"
        Me.lbl_Add_ShiftET.Size = New System.Drawing.Size(110, 31)
        Me.lbl_Add_ShiftET.TabIndex = 17
        Me.lbl_Add_ShiftET.Text = "結束時間"
        '
        'lbl_Add_ShiftST
        '
        Me.lbl_Add_ShiftST.AutoSize = True
        Me.lbl_Add_ShiftST.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_ShiftST.CausesValidation = False
        Me.lbl_Add_ShiftST.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_ShiftST.Location = New System.Drawing.Point(19, 82)
        Me.lbl_Add_ShiftST.Name = "lbl_Add_ShiftST"
        Me.lbl_Add_ShiftST.Size = New System.Drawing.Size(110, 31)
        Me.lbl_Add_ShiftST.TabIndex = 16
        Me.lbl_Add_ShiftST.Text = "起始時間"
        '
        'lbl_Add_ShiftName
        '
        Me.lbl_Add_ShiftName.AutoSize = True
        Me.lbl_Add_ShiftName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_ShiftName.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Add_ShiftName.Location = New System.Drawing.Point(317, 38)
        Me.lbl_Add_ShiftName.Name = "lbl_Add_ShiftName"
        Me.lbl_Add_ShiftName.Size = New System.Drawing.Size(110, 31)
        Me.lbl_Add_ShiftName.TabIndex = 15
        Me.lbl_Add_ShiftName.Text = "班別名稱"
        '
        'lbl_Add_ShiftNo
        '
        Me.lbl_Add_ShiftNo.AutoSize = True
        Me.lbl_Add_ShiftNo.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Add_ShiftNo.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_Add_ShiftNo.Location = New System.Drawing.Point(19, 38)
        Me.lbl_Add_ShiftNo.Name = "lbl_Add_ShiftNo"
        Me.lbl_Add_ShiftNo.Size = New System.Drawing.Size(86, 31)
        Me.lbl_Add_ShiftNo.TabIndex = 14
        Me.lbl_Add_ShiftNo.Text = "班    別"
        '
        'gpb_EditShift
        '
        Me.gpb_EditShift.BackColor = System.Drawing.Color.Transparent
        Me.gpb_EditShift.Controls.Add(Me.btn_Edit_End)
        Me.gpb_EditShift.Controls.Add(Me.btn_Edit_OK)
        Me.gpb_EditShift.Controls.Add(Me.cmb_Edit_ET_Min)
        Me.gpb_EditShift.Controls.Add(Me.cmb_Edit_ET_Hour)
        Me.gpb_EditShift.Controls.Add(Me.cmb_Edit_ST_Min)
        Me.gpb_EditShift.Controls.Add(Me.Label5)
        Me.gpb_EditShift.Controls.Add(Me.Label6)
        Me.gpb_EditShift.Controls.Add(Me.cmb_Edit_ST_Hour)
        Me.gpb_EditShift.Controls.Add(Me.txt_Edit_ShiftName)
        Me.gpb_EditShift.Controls.Add(Me.txt_Edit_ShiftNo)
        Me.gpb_EditShift.Controls.Add(Me.lbl_Edit_ShiftET)
        Me.gpb_EditShift.Controls.Add(Me.lbl_Edit_ShiftST)
        Me.gpb_EditShift.Controls.Add(Me.lbl_Edit_ShiftName)
        Me.gpb_EditShift.Controls.Add(Me.lbl_Edit_ShiftNo)
        Me.gpb_EditShift.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.gpb_EditShift.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.gpb_EditShift.Location = New System.Drawing.Point(312, 396)
        Me.gpb_EditShift.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_EditShift.Name = "gpb_EditShift"
        Me.gpb_EditShift.Padding = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.gpb_EditShift.Size = New System.Drawing.Size(722, 232)
        Me.gpb_EditShift.TabIndex = 7
        Me.gpb_EditShift.TabStop = False
        Me.gpb_EditShift.Text = "修改班別設定資料"
        Me.gpb_EditShift.Visible = False
        '
        'btn_Edit_End
        '
        Me.btn_Edit_End.AutoSize = True
        Me.btn_Edit_End.BackColor = System.Drawing.Color.Transparent
        Me.btn_Edit_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Edit_End.Image = CType(resources.GetObject("btn_Edit_End.Image"), System.Drawing.Image)
        Me.btn_Edit_End.Location = New System.Drawing.Point(381, 170)
        Me.btn_Edit_End.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Edit_End.Name = "btn_Edit_End"
        Me.btn_Edit_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_Edit_End.TabIndex = 27
        Me.btn_Edit_End.UseVisualStyleBackColor = False
        '
        'btn_Edit_OK
        '
        Me.btn_Edit_OK.AutoSize = True
        Me.btn_Edit_OK.BackColor = System.Drawing.Color.Transparent
        Me.btn_Edit_OK.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Edit_OK.ForeColor = System.Drawing.Color.Transparent
        Me.btn_Edit_OK.Image = CType(resources.GetObject("btn_Edit_OK.Image"), System.Drawing.Image)
        Me.btn_Edit_OK.Location = New System.Drawing.Point(190, 170)
        Me.btn_Edit_OK.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_Edit_OK.Name = "btn_Edit_OK"
        Me.btn_Edit_OK.Size = New System.Drawing.Size(122, 43)
        Me.btn_Edit_OK.TabIndex = 26
        Me.btn_Edit_OK.UseVisualStyleBackColor = False
        '
        'cmb_Edit_ET_Min
        '
        Me.cmb_Edit_ET_Min.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Edit_ET_Min.FormattingEnabled = True
        Me.cmb_Edit_ET_Min.Location = New System.Drawing.Point(247, 122)
        Me.cmb_Edit_ET_Min.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmb_Edit_ET_Min.Name = "cmb_Edit_ET_Min"
        Me.cmb_Edit_ET_Min.Size = New System.Drawing.Size(77, 39)
        Me.cmb_Edit_ET_Min.TabIndex = 25
        '
        'cmb_Edit_ET_Hour
        '
        Me.cmb_Edit_ET_Hour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Edit_ET_Hour.FormattingEnabled = True
        Me.cmb_Edit_ET_Hour.Location = New System.Drawing.Point(138, 122)
        Me.cmb_Edit_ET_Hour.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmb_Edit_ET_Hour.Name = "cmb_Edit_ET_Hour"
        Me.cmb_Edit_ET_Hour.Size = New System.Drawing.Size(77, 39)
        Me.cmb_Edit_ET_Hour.TabIndex = 24
        '
        'cmb_Edit_ST_Min
        '
        Me.cmb_Edit_ST_Min.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Edit_ST_Min.FormattingEnabled = True
        Me.cmb_Edit_ST_Min.Location = New System.Drawing.Point(247, 78)
        Me.cmb_Edit_ST_Min.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmb_Edit_ST_Min.Name = "cmb_Edit_ST_Min"
        Me.cmb_Edit_ST_Min.Size = New System.Drawing.Size(77, 39)
        Me.cmb_Edit_ST_Min.TabIndex = 23
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("新細明體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.Location = New System.Drawing.Point(222, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 21)
        Me.Label5.TabIndex = 22
        Me.Label5.Text = ":"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("新細明體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label6.Location = New System.Drawing.Point(222, 87)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 21)
        Me.Label6.TabIndex = 21
        Me.Label6.Text = ":"
        '
        'cmb_Edit_ST_Hour
        '
        Me.cmb_Edit_ST_Hour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Edit_ST_Hour.FormattingEnabled = True
        Me.cmb_Edit_ST_Hour.Location = New System.Drawing.Point(138, 78)
        Me.cmb_Edit_ST_Hour.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmb_Edit_ST_Hour.Name = "cmb_Edit_ST_Hour"
        Me.cmb_Edit_ST_Hour.Size = New System.Drawing.Size(77, 39)
        Me.cmb_Edit_ST_Hour.TabIndex = 20
        '
        'txt_Edit_ShiftName
        '
        Me.txt_Edit_ShiftName.Location = New System.Drawing.Point(433, 35)
        Me.txt_Edit_ShiftName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Edit_ShiftName.Name = "txt_Edit_ShiftName"
        Me.txt_Edit_ShiftName.Size = New System.Drawing.Size(274, 39)
        Me.txt_Edit_ShiftName.TabIndex = 19
        '
        'txt_Edit_ShiftNo
        '
        Me.txt_Edit_ShiftNo.Enabled = False
        Me.txt_Edit_ShiftNo.Location = New System.Drawing.Point(138, 34)
        Me.txt_Edit_ShiftNo.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_Edit_ShiftNo.Name = "txt_Edit_ShiftNo"
        Me.txt_Edit_ShiftNo.Size = New System.Drawing.Size(77, 39)
        Me.txt_Edit_ShiftNo.TabIndex = 18
        Me.txt_Edit_ShiftNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_Edit_ShiftET
        '
        Me.lbl_Edit_ShiftET.AutoSize = True
        Me.lbl_Edit_ShiftET.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_ShiftET.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_ShiftET.Location = New System.Drawing.Point(19, 126)
        Me.lbl_Edit_ShiftET.Name = "lbl_Edit_ShiftET"
        Me.lbl_Edit_ShiftET.Size = New System.Drawing.Size(110, 31)
        Me.lbl_Edit_ShiftET.TabIndex = 17
        Me.lbl_Edit_ShiftET.Text = "結束時間"
        '
        'lbl_Edit_ShiftST
        '
        Me.lbl_Edit_ShiftST.AutoSize = True
        Me.lbl_Edit_ShiftST.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_ShiftST.CausesValidation = False
        Me.lbl_Edit_ShiftST.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_ShiftST.Location = New System.Drawing.Point(19, 82)
        Me.lbl_Edit_ShiftST.Name = "lbl_Edit_ShiftST"
        Me.lbl_Edit_ShiftST.Size = New System.Drawing.Size(110, 31)
        Me.lbl_Edit_ShiftST.TabIndex = 16
        Me.lbl_Edit_ShiftST.Text = "起始時間"
        '
        'lbl_Edit_ShiftName
        '
        Me.lbl_Edit_ShiftName.AutoSize = True
        Me.lbl_Edit_ShiftName.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_ShiftName.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_ShiftName.Location = New System.Drawing.Point(312, 38)
        Me.lbl_Edit_ShiftName.Name = "lbl_Edit_ShiftName"
        Me.lbl_Edit_ShiftName.Size = New System.Drawing.Size(110, 31)
        Me.lbl_Edit_ShiftName.TabIndex = 15
        Me.lbl_Edit_ShiftName.Text = "班別名稱"
        '
        'lbl_Edit_ShiftNo
        '
        Me.lbl_Edit_ShiftNo.AutoSize = True
        Me.lbl_Edit_ShiftNo.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Edit_ShiftNo.Font = New System.Drawing.Font("微軟正黑體", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_Edit_ShiftNo.Location = New System.Drawing.Point(19, 38)
        Me.lbl_Edit_ShiftNo.Name = "lbl_Edit_ShiftNo"
        Me.lbl_Edit_ShiftNo.Size = New System.Drawing.Size(86, 31)
        Me.lbl_Edit_ShiftNo.TabIndex = 14
        Me.lbl_Edit_ShiftNo.Text = "班    別"
        '
        'grd_ShiftDef
        '
        Me.grd_ShiftDef.AllowUserToAddRows = False
        Me.grd_ShiftDef.AllowUserToDeleteRows = False
        Me.grd_ShiftDef.AllowUserToResizeColumns = False
        Me.grd_ShiftDef.AllowUserToResizeRows = False
        Me.grd_ShiftDef.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.ColumnHeader
        Me.grd_ShiftDef.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        Me.grd_ShiftDef.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grd_ShiftDef.ColumnHeadersHeight = 30
        Me.grd_ShiftDef.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SHIFT_NO, Me.SHIFT_NAME, Me.START_TIME, Me.END_TIME, Me.LST_UPT})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.TopCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grd_ShiftDef.DefaultCellStyle = DataGridViewCellStyle4
        Me.grd_ShiftDef.Dock = System.Windows.Forms.DockStyle.Top
        Me.grd_ShiftDef.Location = New System.Drawing.Point(0, 0)
        Me.grd_ShiftDef.Name = "grd_ShiftDef"
        Me.grd_ShiftDef.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle5.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grd_ShiftDef.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.grd_ShiftDef.RowHeadersVisible = False
        Me.grd_ShiftDef.RowHeadersWidthSizeMode = System.Windows.Forms.DataGridViewRowHeadersWidthSizeMode.AutoSizeToAllHeaders
        Me.grd_ShiftDef.RowTemplate.DefaultCellStyle.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.grd_ShiftDef.RowTemplate.Height = 40
        Me.grd_ShiftDef.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.grd_ShiftDef.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grd_ShiftDef.Size = New System.Drawing.Size(934, 395)
        Me.grd_ShiftDef.TabIndex = 139
        '
        'SHIFT_NO
        '
        Me.SHIFT_NO.DataPropertyName = "SHIFT_NO"
        Me.SHIFT_NO.HeaderText = "班 別"
        Me.SHIFT_NO.Name = "SHIFT_NO"
        Me.SHIFT_NO.ReadOnly = True
        Me.SHIFT_NO.Width = 84
        '
        'SHIFT_NAME
        '
        Me.SHIFT_NAME.DataPropertyName = "SHIFT_NAME"
        Me.SHIFT_NAME.HeaderText = "班別名稱"
        Me.SHIFT_NAME.Name = "SHIFT_NAME"
        Me.SHIFT_NAME.ReadOnly = True
        Me.SHIFT_NAME.Width = 121
        '
        'START_TIME
        '
        Me.START_TIME.DataPropertyName = "START_TIME"
        Me.START_TIME.HeaderText = "起始時間"
        Me.START_TIME.Name = "START_TIME"
        Me.START_TIME.ReadOnly = True
        Me.START_TIME.Width = 121
        '
        'END_TIME
        '
        Me.END_TIME.DataPropertyName = "END_TIME"
        Me.END_TIME.HeaderText = "結束時間"
        Me.END_TIME.Name = "END_TIME"
        Me.END_TIME.ReadOnly = True
        Me.END_TIME.Width = 121
        '
        'LST_UPT
        '
        Me.LST_UPT.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.LST_UPT.DataPropertyName = "LST_UPT"
        Me.LST_UPT.FillWeight = 300.0!
        Me.LST_UPT.HeaderText = "最後更新時間"
        Me.LST_UPT.Name = "LST_UPT"
        Me.LST_UPT.ReadOnly = True
        Me.LST_UPT.Width = 300
        '
        'btn_DelShift
        '
        Me.btn_DelShift.BackColor = System.Drawing.Color.Maroon
        Me.btn_DelShift.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_DelShift.Image = CType(resources.GetObject("btn_DelShift.Image"), System.Drawing.Image)
        Me.btn_DelShift.Location = New System.Drawing.Point(260, 0)
        Me.btn_DelShift.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_DelShift.Name = "btn_DelShift"
        Me.btn_DelShift.Size = New System.Drawing.Size(122, 43)
        Me.btn_DelShift.TabIndex = 7
        Me.btn_DelShift.UseVisualStyleBackColor = False
        '
        'btn_EditShift
        '
        Me.btn_EditShift.BackColor = System.Drawing.Color.Maroon
        Me.btn_EditShift.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_EditShift.ForeColor = System.Drawing.Color.Maroon
        Me.btn_EditShift.Image = CType(resources.GetObject("btn_EditShift.Image"), System.Drawing.Image)
        Me.btn_EditShift.Location = New System.Drawing.Point(132, 0)
        Me.btn_EditShift.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_EditShift.Name = "btn_EditShift"
        Me.btn_EditShift.Size = New System.Drawing.Size(122, 43)
        Me.btn_EditShift.TabIndex = 6
        Me.btn_EditShift.UseVisualStyleBackColor = False
        '
        'btn_AddShift
        '
        Me.btn_AddShift.BackColor = System.Drawing.Color.Maroon
        Me.btn_AddShift.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_AddShift.ForeColor = System.Drawing.Color.Maroon
        Me.btn_AddShift.Image = CType(resources.GetObject("btn_AddShift.Image"), System.Drawing.Image)
        Me.btn_AddShift.Location = New System.Drawing.Point(4, 0)
        Me.btn_AddShift.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_AddShift.Name = "btn_AddShift"
        Me.btn_AddShift.Size = New System.Drawing.Size(122, 43)
        Me.btn_AddShift.TabIndex = 5
        Me.btn_AddShift.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1016, 32)
        Me.Panel1.TabIndex = 220
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel2.Location = New System.Drawing.Point(0, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(39, 728)
        Me.Panel2.TabIndex = 222
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel3.Location = New System.Drawing.Point(39, 713)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(977, 47)
        Me.Panel3.TabIndex = 224
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(977, 32)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(39, 681)
        Me.Panel4.TabIndex = 225
        '
        'pnl_Main
        '
        Me.pnl_Main.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Main.Controls.Add(Me.pnl_Control)
        Me.pnl_Main.Controls.Add(Me.pnl_Top)
        Me.pnl_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Main.Location = New System.Drawing.Point(39, 32)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(938, 681)
        Me.pnl_Main.TabIndex = 226
        '
        'pnl_Top
        '
        Me.pnl_Top.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_Top.Controls.Add(Me.gpb_EditShift)
        Me.pnl_Top.Controls.Add(Me.gpb_AddShift)
        Me.pnl_Top.Controls.Add(Me.grd_ShiftDef)
        Me.pnl_Top.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Top.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.pnl_Top.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Top.Name = "pnl_Top"
        Me.pnl_Top.Size = New System.Drawing.Size(938, 681)
        Me.pnl_Top.TabIndex = 142
        '
        'pnl_Control
        '
        Me.pnl_Control.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_Control.Controls.Add(Me.pbx_Keyboard)
        Me.pnl_Control.Controls.Add(Me.btn_End)
        Me.pnl_Control.Controls.Add(Me.btn_AddShift)
        Me.pnl_Control.Controls.Add(Me.btn_DelShift)
        Me.pnl_Control.Controls.Add(Me.btn_EditShift)
        Me.pnl_Control.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_Control.Location = New System.Drawing.Point(0, 635)
        Me.pnl_Control.Name = "pnl_Control"
        Me.pnl_Control.Size = New System.Drawing.Size(938, 46)
        Me.pnl_Control.TabIndex = 141
        '
        'pbx_Keyboard
        '
        Me.pbx_Keyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbx_Keyboard.Image = CType(resources.GetObject("pbx_Keyboard.Image"), System.Drawing.Image)
        Me.pbx_Keyboard.Location = New System.Drawing.Point(756, 0)
        Me.pbx_Keyboard.Name = "pbx_Keyboard"
        Me.pbx_Keyboard.Size = New System.Drawing.Size(56, 42)
        Me.pbx_Keyboard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx_Keyboard.TabIndex = 145
        Me.pbx_Keyboard.TabStop = False
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(812, 0)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 42)
        Me.btn_End.TabIndex = 144
        Me.btn_End.UseVisualStyleBackColor = True
        '
        'fm_09_001_ShiftDef
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnl_Main)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Name = "fm_09_001_ShiftDef"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.gpb_AddShift.ResumeLayout(False)
        Me.gpb_AddShift.PerformLayout()
        Me.gpb_EditShift.ResumeLayout(False)
        Me.gpb_EditShift.PerformLayout()
        CType(Me.grd_ShiftDef, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Main.ResumeLayout(False)
        Me.pnl_Top.ResumeLayout(False)
        Me.pnl_Control.ResumeLayout(False)
        Me.pnl_Control.PerformLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gpb_AddShift As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Add_OK As System.Windows.Forms.Button
    Friend WithEvents cmb_Add_ET_Min As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Add_ET_Hour As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Add_ST_Min As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmb_Add_ST_Hour As System.Windows.Forms.ComboBox
    Friend WithEvents txt_Add_ShiftName As System.Windows.Forms.TextBox
    Friend WithEvents txt_Add_ShiftNo As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Add_ShiftET As System.Windows.Forms.Label
    Friend WithEvents lbl_Add_ShiftST As System.Windows.Forms.Label
    Friend WithEvents lbl_Add_ShiftName As System.Windows.Forms.Label
    Friend WithEvents lbl_Add_ShiftNo As System.Windows.Forms.Label
    Friend WithEvents gpb_EditShift As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Edit_End As System.Windows.Forms.Button
    Friend WithEvents btn_Edit_OK As System.Windows.Forms.Button
    Friend WithEvents cmb_Edit_ET_Min As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Edit_ET_Hour As System.Windows.Forms.ComboBox
    Friend WithEvents cmb_Edit_ST_Min As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmb_Edit_ST_Hour As System.Windows.Forms.ComboBox
    Friend WithEvents txt_Edit_ShiftName As System.Windows.Forms.TextBox
    Friend WithEvents txt_Edit_ShiftNo As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Edit_ShiftET As System.Windows.Forms.Label
    Friend WithEvents lbl_Edit_ShiftST As System.Windows.Forms.Label
    Friend WithEvents lbl_Edit_ShiftName As System.Windows.Forms.Label
    Friend WithEvents lbl_Edit_ShiftNo As System.Windows.Forms.Label
    Friend WithEvents btn_Add_End As System.Windows.Forms.Button
    Friend WithEvents btn_DelShift As System.Windows.Forms.Button
    Friend WithEvents btn_EditShift As System.Windows.Forms.Button
    Friend WithEvents btn_AddShift As System.Windows.Forms.Button
    Friend WithEvents grd_ShiftDef As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents pnl_Main As System.Windows.Forms.Panel
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents pnl_Control As System.Windows.Forms.Panel
    Friend WithEvents pnl_Top As System.Windows.Forms.Panel
    Friend WithEvents pbx_Keyboard As System.Windows.Forms.PictureBox
    Friend WithEvents SHIFT_NO As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SHIFT_NAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents START_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents END_TIME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LST_UPT As System.Windows.Forms.DataGridViewTextBoxColumn
End Class

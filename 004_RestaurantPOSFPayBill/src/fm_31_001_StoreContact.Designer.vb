<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fm_31_001_StoreContact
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fm_31_001_StoreContact))
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lbl_StoreContact = New System.Windows.Forms.Label
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.pnl_Main = New System.Windows.Forms.Panel
        Me.pnl_StroeContact = New System.Windows.Forms.Panel
        Me.pnl_MainContact = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.txt_ContactPerson = New System.Windows.Forms.TextBox
        Me.txt_Email = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.txt_TerminalNo = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txt_StoreName = New System.Windows.Forms.TextBox
        Me.txt_TaxNo = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt_BranchID = New System.Windows.Forms.TextBox
        Me.txt_Branch = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txt_Address = New System.Windows.Forms.TextBox
        Me.txt_ZIP = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.txt_Remarks = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.txt_Telephone2 = New System.Windows.Forms.TextBox
        Me.txt_Telephone1 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txt_RcptID = New System.Windows.Forms.TextBox
        Me.txt_FAX = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.pnl_ItemControl = New System.Windows.Forms.Panel
        Me.pbx_Keyboard = New System.Windows.Forms.PictureBox
        Me.btn_End = New System.Windows.Forms.Button
        Me.btn_OK = New System.Windows.Forms.Button
        Me.btn_Insert = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.pnl_Main.SuspendLayout()
        Me.pnl_StroeContact.SuspendLayout()
        Me.pnl_MainContact.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.pnl_ItemControl.SuspendLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(5, 1)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 23)
        Me.Label11.TabIndex = 86
        Me.Label11.Text = "*"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("微軟正黑體", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(25, 1)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(112, 23)
        Me.Label3.TabIndex = 85
        Me.Label3.Text = "必填欄位"
        '
        'lbl_StoreContact
        '
        Me.lbl_StoreContact.BackColor = System.Drawing.Color.Transparent
        Me.lbl_StoreContact.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.lbl_StoreContact.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_StoreContact.Location = New System.Drawing.Point(3, 2)
        Me.lbl_StoreContact.Name = "lbl_StoreContact"
        Me.lbl_StoreContact.Size = New System.Drawing.Size(139, 26)
        Me.lbl_StoreContact.TabIndex = 21
        Me.lbl_StoreContact.Text = "商店基本資料"
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Transparent
        Me.Panel19.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel19.Location = New System.Drawing.Point(0, 0)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(1016, 32)
        Me.Panel19.TabIndex = 220
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Transparent
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel20.Location = New System.Drawing.Point(0, 32)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(40, 728)
        Me.Panel20.TabIndex = 222
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Transparent
        Me.Panel21.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel21.Location = New System.Drawing.Point(40, 713)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(976, 47)
        Me.Panel21.TabIndex = 224
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Transparent
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel22.Location = New System.Drawing.Point(976, 32)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(40, 681)
        Me.Panel22.TabIndex = 225
        '
        'pnl_Main
        '
        Me.pnl_Main.BackColor = System.Drawing.Color.Transparent
        Me.pnl_Main.Controls.Add(Me.pnl_StroeContact)
        Me.pnl_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Main.Location = New System.Drawing.Point(40, 32)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(936, 681)
        Me.pnl_Main.TabIndex = 226
        '
        'pnl_StroeContact
        '
        Me.pnl_StroeContact.BackColor = System.Drawing.Color.Transparent
        Me.pnl_StroeContact.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_StroeContact.Controls.Add(Me.pnl_MainContact)
        Me.pnl_StroeContact.Controls.Add(Me.Panel4)
        Me.pnl_StroeContact.Controls.Add(Me.Panel3)
        Me.pnl_StroeContact.Controls.Add(Me.Panel2)
        Me.pnl_StroeContact.Controls.Add(Me.pnl_ItemControl)
        Me.pnl_StroeContact.Controls.Add(Me.Panel1)
        Me.pnl_StroeContact.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_StroeContact.Location = New System.Drawing.Point(0, 0)
        Me.pnl_StroeContact.Name = "pnl_StroeContact"
        Me.pnl_StroeContact.Size = New System.Drawing.Size(936, 681)
        Me.pnl_StroeContact.TabIndex = 80
        '
        'pnl_MainContact
        '
        Me.pnl_MainContact.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_MainContact.Controls.Add(Me.Label12)
        Me.pnl_MainContact.Controls.Add(Me.txt_ContactPerson)
        Me.pnl_MainContact.Controls.Add(Me.txt_Email)
        Me.pnl_MainContact.Controls.Add(Me.Label6)
        Me.pnl_MainContact.Controls.Add(Me.txt_TerminalNo)
        Me.pnl_MainContact.Controls.Add(Me.Label1)
        Me.pnl_MainContact.Controls.Add(Me.Label8)
        Me.pnl_MainContact.Controls.Add(Me.Label10)
        Me.pnl_MainContact.Controls.Add(Me.txt_StoreName)
        Me.pnl_MainContact.Controls.Add(Me.txt_TaxNo)
        Me.pnl_MainContact.Controls.Add(Me.Label5)
        Me.pnl_MainContact.Controls.Add(Me.txt_BranchID)
        Me.pnl_MainContact.Controls.Add(Me.txt_Branch)
        Me.pnl_MainContact.Controls.Add(Me.Label7)
        Me.pnl_MainContact.Controls.Add(Me.Label4)
        Me.pnl_MainContact.Controls.Add(Me.txt_Address)
        Me.pnl_MainContact.Controls.Add(Me.txt_ZIP)
        Me.pnl_MainContact.Controls.Add(Me.Label22)
        Me.pnl_MainContact.Controls.Add(Me.Label20)
        Me.pnl_MainContact.Controls.Add(Me.Label26)
        Me.pnl_MainContact.Controls.Add(Me.txt_Remarks)
        Me.pnl_MainContact.Controls.Add(Me.Label9)
        Me.pnl_MainContact.Controls.Add(Me.Label24)
        Me.pnl_MainContact.Controls.Add(Me.txt_Telephone2)
        Me.pnl_MainContact.Controls.Add(Me.txt_Telephone1)
        Me.pnl_MainContact.Controls.Add(Me.Label14)
        Me.pnl_MainContact.Controls.Add(Me.Label16)
        Me.pnl_MainContact.Controls.Add(Me.txt_RcptID)
        Me.pnl_MainContact.Controls.Add(Me.txt_FAX)
        Me.pnl_MainContact.Controls.Add(Me.Label18)
        Me.pnl_MainContact.Controls.Add(Me.Label2)
        Me.pnl_MainContact.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_MainContact.Location = New System.Drawing.Point(27, 35)
        Me.pnl_MainContact.Name = "pnl_MainContact"
        Me.pnl_MainContact.Size = New System.Drawing.Size(876, 565)
        Me.pnl_MainContact.TabIndex = 94
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(616, 139)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(104, 23)
        Me.Label12.TabIndex = 57
        Me.Label12.Text = "電子郵件"
        '
        'txt_ContactPerson
        '
        Me.txt_ContactPerson.BackColor = System.Drawing.Color.White
        Me.txt_ContactPerson.Location = New System.Drawing.Point(315, 167)
        Me.txt_ContactPerson.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_ContactPerson.MaxLength = 30
        Me.txt_ContactPerson.Name = "txt_ContactPerson"
        Me.txt_ContactPerson.Size = New System.Drawing.Size(255, 29)
        Me.txt_ContactPerson.TabIndex = 38
        '
        'txt_Email
        '
        Me.txt_Email.BackColor = System.Drawing.Color.White
        Me.txt_Email.Location = New System.Drawing.Point(616, 167)
        Me.txt_Email.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Email.MaxLength = 60
        Me.txt_Email.Name = "txt_Email"
        Me.txt_Email.Size = New System.Drawing.Size(255, 29)
        Me.txt_Email.TabIndex = 39
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(616, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 23)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "分店代碼"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_TerminalNo
        '
        Me.txt_TerminalNo.BackColor = System.Drawing.Color.White
        Me.txt_TerminalNo.Location = New System.Drawing.Point(13, 167)
        Me.txt_TerminalNo.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_TerminalNo.MaxLength = 10
        Me.txt_TerminalNo.Name = "txt_TerminalNo"
        Me.txt_TerminalNo.Size = New System.Drawing.Size(255, 29)
        Me.txt_TerminalNo.TabIndex = 37
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.Location = New System.Drawing.Point(13, 23)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(104, 23)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "店名"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(13, 139)
        Me.Label8.Margin = New System.Windows.Forms.Padding(0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 23)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "本機編號"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(315, 139)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 23)
        Me.Label10.TabIndex = 55
        Me.Label10.Text = "連絡人"
        '
        'txt_StoreName
        '
        Me.txt_StoreName.BackColor = System.Drawing.Color.White
        Me.txt_StoreName.Location = New System.Drawing.Point(13, 53)
        Me.txt_StoreName.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_StoreName.MaxLength = 30
        Me.txt_StoreName.Name = "txt_StoreName"
        Me.txt_StoreName.Size = New System.Drawing.Size(255, 29)
        Me.txt_StoreName.TabIndex = 34
        '
        'txt_TaxNo
        '
        Me.txt_TaxNo.BackColor = System.Drawing.Color.White
        Me.txt_TaxNo.Location = New System.Drawing.Point(13, 509)
        Me.txt_TaxNo.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_TaxNo.MaxLength = 10
        Me.txt_TaxNo.Name = "txt_TaxNo"
        Me.txt_TaxNo.Size = New System.Drawing.Size(255, 29)
        Me.txt_TaxNo.TabIndex = 46
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(-1, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(23, 23)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "*"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txt_BranchID
        '
        Me.txt_BranchID.BackColor = System.Drawing.Color.White
        Me.txt_BranchID.Location = New System.Drawing.Point(616, 53)
        Me.txt_BranchID.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_BranchID.MaxLength = 10
        Me.txt_BranchID.Name = "txt_BranchID"
        Me.txt_BranchID.Size = New System.Drawing.Size(255, 29)
        Me.txt_BranchID.TabIndex = 36
        '
        'txt_Branch
        '
        Me.txt_Branch.BackColor = System.Drawing.Color.White
        Me.txt_Branch.Location = New System.Drawing.Point(315, 53)
        Me.txt_Branch.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Branch.MaxLength = 30
        Me.txt_Branch.Name = "txt_Branch"
        Me.txt_Branch.Size = New System.Drawing.Size(255, 29)
        Me.txt_Branch.TabIndex = 35
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label7.ForeColor = System.Drawing.Color.Red
        Me.Label7.Location = New System.Drawing.Point(602, 26)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(23, 23)
        Me.Label7.TabIndex = 63
        Me.Label7.Text = "*"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(315, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 23)
        Me.Label4.TabIndex = 59
        Me.Label4.Text = "分店名"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Address
        '
        Me.txt_Address.BackColor = System.Drawing.Color.White
        Me.txt_Address.Location = New System.Drawing.Point(13, 395)
        Me.txt_Address.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Address.MaxLength = 240
        Me.txt_Address.Name = "txt_Address"
        Me.txt_Address.Size = New System.Drawing.Size(255, 29)
        Me.txt_Address.TabIndex = 43
        '
        'txt_ZIP
        '
        Me.txt_ZIP.BackColor = System.Drawing.Color.White
        Me.txt_ZIP.Location = New System.Drawing.Point(315, 395)
        Me.txt_ZIP.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_ZIP.MaxLength = 10
        Me.txt_ZIP.Name = "txt_ZIP"
        Me.txt_ZIP.Size = New System.Drawing.Size(255, 29)
        Me.txt_ZIP.TabIndex = 44
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(315, 367)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(104, 23)
        Me.Label22.TabIndex = 60
        Me.Label22.Text = "郵遞區號"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(13, 367)
        Me.Label20.Margin = New System.Windows.Forms.Padding(0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 23)
        Me.Label20.TabIndex = 53
        Me.Label20.Text = "地址"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(13, 481)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(104, 23)
        Me.Label26.TabIndex = 48
        Me.Label26.Text = "稅籍編號"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txt_Remarks
        '
        Me.txt_Remarks.BackColor = System.Drawing.Color.White
        Me.txt_Remarks.Location = New System.Drawing.Point(315, 509)
        Me.txt_Remarks.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Remarks.MaxLength = 30
        Me.txt_Remarks.Name = "txt_Remarks"
        Me.txt_Remarks.Size = New System.Drawing.Size(255, 29)
        Me.txt_Remarks.TabIndex = 47
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(315, 481)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(104, 23)
        Me.Label9.TabIndex = 64
        Me.Label9.Text = "備註"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(616, 367)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(104, 23)
        Me.Label24.TabIndex = 51
        Me.Label24.Text = "統一編號"
        '
        'txt_Telephone2
        '
        Me.txt_Telephone2.BackColor = System.Drawing.Color.White
        Me.txt_Telephone2.Location = New System.Drawing.Point(315, 281)
        Me.txt_Telephone2.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Telephone2.MaxLength = 30
        Me.txt_Telephone2.Name = "txt_Telephone2"
        Me.txt_Telephone2.Size = New System.Drawing.Size(255, 29)
        Me.txt_Telephone2.TabIndex = 41
        '
        'txt_Telephone1
        '
        Me.txt_Telephone1.BackColor = System.Drawing.Color.White
        Me.txt_Telephone1.Location = New System.Drawing.Point(13, 281)
        Me.txt_Telephone1.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_Telephone1.MaxLength = 30
        Me.txt_Telephone1.Name = "txt_Telephone1"
        Me.txt_Telephone1.Size = New System.Drawing.Size(255, 29)
        Me.txt_Telephone1.TabIndex = 40
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(13, 253)
        Me.Label14.Margin = New System.Windows.Forms.Padding(0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(104, 23)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "電話1"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(315, 253)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(104, 23)
        Me.Label16.TabIndex = 49
        Me.Label16.Text = "電話2"
        '
        'txt_RcptID
        '
        Me.txt_RcptID.BackColor = System.Drawing.Color.White
        Me.txt_RcptID.Location = New System.Drawing.Point(616, 395)
        Me.txt_RcptID.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_RcptID.MaxLength = 10
        Me.txt_RcptID.Name = "txt_RcptID"
        Me.txt_RcptID.Size = New System.Drawing.Size(255, 29)
        Me.txt_RcptID.TabIndex = 45
        '
        'txt_FAX
        '
        Me.txt_FAX.BackColor = System.Drawing.Color.White
        Me.txt_FAX.Location = New System.Drawing.Point(616, 281)
        Me.txt_FAX.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.txt_FAX.MaxLength = 30
        Me.txt_FAX.Name = "txt_FAX"
        Me.txt_FAX.Size = New System.Drawing.Size(255, 29)
        Me.txt_FAX.TabIndex = 42
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(616, 253)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(104, 23)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = "傳真"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("微軟正黑體", 15.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(301, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 23)
        Me.Label2.TabIndex = 65
        Me.Label2.Text = "*"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel4.Location = New System.Drawing.Point(903, 35)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(29, 565)
        Me.Panel4.TabIndex = 92
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 35)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(27, 565)
        Me.Panel3.TabIndex = 91
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(0, 600)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(932, 30)
        Me.Panel2.TabIndex = 90
        '
        'pnl_ItemControl
        '
        Me.pnl_ItemControl.BackColor = System.Drawing.Color.Transparent
        Me.pnl_ItemControl.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl_ItemControl.Controls.Add(Me.btn_Insert)
        Me.pnl_ItemControl.Controls.Add(Me.pbx_Keyboard)
        Me.pnl_ItemControl.Controls.Add(Me.btn_End)
        Me.pnl_ItemControl.Controls.Add(Me.btn_OK)
        Me.pnl_ItemControl.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_ItemControl.Location = New System.Drawing.Point(0, 630)
        Me.pnl_ItemControl.Name = "pnl_ItemControl"
        Me.pnl_ItemControl.Size = New System.Drawing.Size(932, 47)
        Me.pnl_ItemControl.TabIndex = 89
        '
        'pbx_Keyboard
        '
        Me.pbx_Keyboard.Dock = System.Windows.Forms.DockStyle.Right
        Me.pbx_Keyboard.Image = CType(resources.GetObject("pbx_Keyboard.Image"), System.Drawing.Image)
        Me.pbx_Keyboard.Location = New System.Drawing.Point(750, 0)
        Me.pbx_Keyboard.Name = "pbx_Keyboard"
        Me.pbx_Keyboard.Size = New System.Drawing.Size(56, 43)
        Me.pbx_Keyboard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbx_Keyboard.TabIndex = 68
        Me.pbx_Keyboard.TabStop = False
        '
        'btn_End
        '
        Me.btn_End.AutoSize = True
        Me.btn_End.BackColor = System.Drawing.Color.Transparent
        Me.btn_End.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_End.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_End.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_End.Image = CType(resources.GetObject("btn_End.Image"), System.Drawing.Image)
        Me.btn_End.Location = New System.Drawing.Point(806, 0)
        Me.btn_End.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_End.Name = "btn_End"
        Me.btn_End.Size = New System.Drawing.Size(122, 43)
        Me.btn_End.TabIndex = 67
        Me.btn_End.UseVisualStyleBackColor = False
        '
        'btn_OK
        '
        Me.btn_OK.AutoSize = True
        Me.btn_OK.BackColor = System.Drawing.Color.White
        Me.btn_OK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_OK.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_OK.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_OK.Image = CType(resources.GetObject("btn_OK.Image"), System.Drawing.Image)
        Me.btn_OK.Location = New System.Drawing.Point(0, 0)
        Me.btn_OK.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(122, 43)
        Me.btn_OK.TabIndex = 15
        Me.btn_OK.UseVisualStyleBackColor = False
        '
        'btn_Insert
        '
        Me.btn_Insert.AutoSize = True
        Me.btn_Insert.BackColor = System.Drawing.Color.White
        Me.btn_Insert.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn_Insert.Dock = System.Windows.Forms.DockStyle.Left
        Me.btn_Insert.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.btn_Insert.Image = CType(resources.GetObject("btn_Insert.Image"), System.Drawing.Image)
        Me.btn_Insert.Location = New System.Drawing.Point(122, 0)
        Me.btn_Insert.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.btn_Insert.Name = "btn_Insert"
        Me.btn_Insert.Size = New System.Drawing.Size(122, 43)
        Me.btn_Insert.TabIndex = 66
        Me.btn_Insert.UseVisualStyleBackColor = False
        Me.btn_Insert.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.lbl_StoreContact)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(932, 35)
        Me.Panel1.TabIndex = 85
        '
        'fm_31_001_StoreContact
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1016, 760)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnl_Main)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel19)
        Me.Font = New System.Drawing.Font("微軟正黑體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fm_31_001_StoreContact"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.pnl_Main.ResumeLayout(False)
        Me.pnl_StroeContact.ResumeLayout(False)
        Me.pnl_MainContact.ResumeLayout(False)
        Me.pnl_MainContact.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.pnl_ItemControl.ResumeLayout(False)
        Me.pnl_ItemControl.PerformLayout()
        CType(Me.pbx_Keyboard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_StoreContact As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents pnl_Main As System.Windows.Forms.Panel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btn_End As System.Windows.Forms.Button
    Friend WithEvents btn_Insert As System.Windows.Forms.Button
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents pnl_StroeContact As System.Windows.Forms.Panel
    Friend WithEvents pnl_MainContact As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_ContactPerson As System.Windows.Forms.TextBox
    Friend WithEvents txt_Email As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txt_TerminalNo As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txt_StoreName As System.Windows.Forms.TextBox
    Friend WithEvents txt_TaxNo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_BranchID As System.Windows.Forms.TextBox
    Friend WithEvents txt_Branch As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_Address As System.Windows.Forms.TextBox
    Friend WithEvents txt_ZIP As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents txt_Remarks As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents txt_Telephone2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_Telephone1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txt_RcptID As System.Windows.Forms.TextBox
    Friend WithEvents txt_FAX As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents pnl_ItemControl As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pbx_Keyboard As System.Windows.Forms.PictureBox
End Class

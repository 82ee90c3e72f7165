<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frm_BankInfo
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_BankInfo))
        Me.lbl_Thanks_Heading = New System.Windows.Forms.Label()
        Me.grp_BankInfo = New System.Windows.Forms.GroupBox()
        Me.lbl_Header_R1_B = New System.Windows.Forms.Label()
        Me.lbl_Header_L2_A = New System.Windows.Forms.Label()
        Me.lbl_Header_L2_B = New System.Windows.Forms.Label()
        Me.lbl_Header_L3_A = New System.Windows.Forms.Label()
        Me.lbl_Header_L1_A = New System.Windows.Forms.Label()
        Me.lbl_Header_L3_B = New System.Windows.Forms.Label()
        Me.lbl_Header_L1_B = New System.Windows.Forms.Label()
        Me.lbl_Header_Right = New System.Windows.Forms.Label()
        Me.lbl_Header_Left = New System.Windows.Forms.Label()
        Me.lbl_Header_R2_A = New System.Windows.Forms.Label()
        Me.lbl_Header_R2_B = New System.Windows.Forms.Label()
        Me.lbl_Header_R4_A = New System.Windows.Forms.Label()
        Me.lbl_Header_R3_A = New System.Windows.Forms.Label()
        Me.lbl_Header_R1_A = New System.Windows.Forms.Label()
        Me.lbl_Header_R4_B = New System.Windows.Forms.Label()
        Me.lbl_Header_R3_B = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.grp_Mail = New System.Windows.Forms.GroupBox()
        Me.txt_Comment = New System.Windows.Forms.TextBox()
        Me.lbl_Comment = New System.Windows.Forms.Label()
        Me.txt_Name = New System.Windows.Forms.TextBox()
        Me.lbl_Name = New System.Windows.Forms.Label()
        Me.btn_Submit = New System.Windows.Forms.Button()
        Me.txt_Address_2 = New System.Windows.Forms.TextBox()
        Me.txt_Address_1 = New System.Windows.Forms.TextBox()
        Me.lbl_Msg = New System.Windows.Forms.Label()
        Me.lbl_Address = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lbl_NameSuffix = New System.Windows.Forms.Label()
        Me.lbl_Mail = New System.Windows.Forms.Label()
        Me.grp_Donate_Fee = New System.Windows.Forms.GroupBox()
        Me.pct_Coffee_Cake = New System.Windows.Forms.PictureBox()
        Me.pct_Coffee = New System.Windows.Forms.PictureBox()
        Me.lbl_Donate_Fee = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.grp_BankInfo.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grp_Mail.SuspendLayout()
        Me.grp_Donate_Fee.SuspendLayout()
        CType(Me.pct_Coffee_Cake, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pct_Coffee, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Thanks_Heading
        '
        Me.lbl_Thanks_Heading.BackColor = System.Drawing.Color.White
        Me.lbl_Thanks_Heading.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Thanks_Heading.Location = New System.Drawing.Point(157, 24)
        Me.lbl_Thanks_Heading.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Thanks_Heading.Name = "lbl_Thanks_Heading"
        Me.lbl_Thanks_Heading.Size = New System.Drawing.Size(899, 99)
        Me.lbl_Thanks_Heading.TabIndex = 0
        Me.lbl_Thanks_Heading.Text = "　　「コーヒーウェア」の趣旨にご賛同いただき、誠にありがとうございます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　コー" &
    "ヒー代（寄付金）の振り込み先は、下記のとおりです。"
        Me.lbl_Thanks_Heading.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grp_BankInfo
        '
        Me.grp_BankInfo.BackColor = System.Drawing.Color.White
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_R1_B)
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_L2_A)
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_L2_B)
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_L3_A)
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_L1_A)
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_L3_B)
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_L1_B)
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_Right)
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_Left)
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_R2_A)
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_R2_B)
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_R4_A)
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_R3_A)
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_R1_A)
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_R4_B)
        Me.grp_BankInfo.Controls.Add(Me.lbl_Header_R3_B)
        Me.grp_BankInfo.Controls.Add(Me.Label14)
        Me.grp_BankInfo.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grp_BankInfo.Location = New System.Drawing.Point(157, 278)
        Me.grp_BankInfo.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.grp_BankInfo.Name = "grp_BankInfo"
        Me.grp_BankInfo.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.grp_BankInfo.Size = New System.Drawing.Size(899, 320)
        Me.grp_BankInfo.TabIndex = 3
        Me.grp_BankInfo.TabStop = False
        Me.grp_BankInfo.Text = "　ゆうちょ銀行（普通預金）"
        '
        'lbl_Header_R1_B
        '
        Me.lbl_Header_R1_B.AutoSize = True
        Me.lbl_Header_R1_B.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Header_R1_B.Location = New System.Drawing.Point(552, 115)
        Me.lbl_Header_R1_B.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_R1_B.Name = "lbl_Header_R1_B"
        Me.lbl_Header_R1_B.Size = New System.Drawing.Size(308, 38)
        Me.lbl_Header_R1_B.TabIndex = 20
        Me.lbl_Header_R1_B.Text = "〇〇八（ゼロゼロハチ）"
        '
        'lbl_Header_L2_A
        '
        Me.lbl_Header_L2_A.AutoSize = True
        Me.lbl_Header_L2_A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Header_L2_A.Location = New System.Drawing.Point(66, 163)
        Me.lbl_Header_L2_A.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_L2_A.Name = "lbl_Header_L2_A"
        Me.lbl_Header_L2_A.Size = New System.Drawing.Size(107, 38)
        Me.lbl_Header_L2_A.TabIndex = 13
        Me.lbl_Header_L2_A.Text = "番号："
        '
        'lbl_Header_L2_B
        '
        Me.lbl_Header_L2_B.AutoSize = True
        Me.lbl_Header_L2_B.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Header_L2_B.Location = New System.Drawing.Point(168, 163)
        Me.lbl_Header_L2_B.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_L2_B.Name = "lbl_Header_L2_B"
        Me.lbl_Header_L2_B.Size = New System.Drawing.Size(169, 38)
        Me.lbl_Header_L2_B.TabIndex = 14
        Me.lbl_Header_L2_B.Text = "12345671"
        '
        'lbl_Header_L3_A
        '
        Me.lbl_Header_L3_A.AutoSize = True
        Me.lbl_Header_L3_A.BackColor = System.Drawing.Color.White
        Me.lbl_Header_L3_A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Header_L3_A.Location = New System.Drawing.Point(66, 224)
        Me.lbl_Header_L3_A.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_L3_A.Name = "lbl_Header_L3_A"
        Me.lbl_Header_L3_A.Size = New System.Drawing.Size(107, 38)
        Me.lbl_Header_L3_A.TabIndex = 18
        Me.lbl_Header_L3_A.Text = "名義："
        '
        'lbl_Header_L1_A
        '
        Me.lbl_Header_L1_A.AutoSize = True
        Me.lbl_Header_L1_A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Header_L1_A.Location = New System.Drawing.Point(66, 115)
        Me.lbl_Header_L1_A.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_L1_A.Name = "lbl_Header_L1_A"
        Me.lbl_Header_L1_A.Size = New System.Drawing.Size(107, 38)
        Me.lbl_Header_L1_A.TabIndex = 11
        Me.lbl_Header_L1_A.Text = "記号："
        '
        'lbl_Header_L3_B
        '
        Me.lbl_Header_L3_B.AutoSize = True
        Me.lbl_Header_L3_B.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Header_L3_B.Location = New System.Drawing.Point(173, 224)
        Me.lbl_Header_L3_B.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_L3_B.Name = "lbl_Header_L3_B"
        Me.lbl_Header_L3_B.Size = New System.Drawing.Size(174, 38)
        Me.lbl_Header_L3_B.TabIndex = 19
        Me.lbl_Header_L3_B.Text = "ヤマダ　タロウ"
        '
        'lbl_Header_L1_B
        '
        Me.lbl_Header_L1_B.AutoSize = True
        Me.lbl_Header_L1_B.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Header_L1_B.Location = New System.Drawing.Point(170, 115)
        Me.lbl_Header_L1_B.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_L1_B.Name = "lbl_Header_L1_B"
        Me.lbl_Header_L1_B.Size = New System.Drawing.Size(112, 38)
        Me.lbl_Header_L1_B.TabIndex = 12
        Me.lbl_Header_L1_B.Text = "10000"
        '
        'lbl_Header_Right
        '
        Me.lbl_Header_Right.AutoSize = True
        Me.lbl_Header_Right.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Header_Right.Location = New System.Drawing.Point(448, 61)
        Me.lbl_Header_Right.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_Right.Name = "lbl_Header_Right"
        Me.lbl_Header_Right.Size = New System.Drawing.Size(182, 38)
        Me.lbl_Header_Right.TabIndex = 10
        Me.lbl_Header_Right.Text = "他行から振込"
        '
        'lbl_Header_Left
        '
        Me.lbl_Header_Left.AutoSize = True
        Me.lbl_Header_Left.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Header_Left.Location = New System.Drawing.Point(66, 61)
        Me.lbl_Header_Left.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_Left.Name = "lbl_Header_Left"
        Me.lbl_Header_Left.Size = New System.Drawing.Size(268, 38)
        Me.lbl_Header_Left.TabIndex = 9
        Me.lbl_Header_Left.Text = "ゆうちょ銀行から振込"
        '
        'lbl_Header_R2_A
        '
        Me.lbl_Header_R2_A.AutoSize = True
        Me.lbl_Header_R2_A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Header_R2_A.Location = New System.Drawing.Point(448, 163)
        Me.lbl_Header_R2_A.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_R2_A.Name = "lbl_Header_R2_A"
        Me.lbl_Header_R2_A.Size = New System.Drawing.Size(107, 38)
        Me.lbl_Header_R2_A.TabIndex = 2
        Me.lbl_Header_R2_A.Text = "店番："
        '
        'lbl_Header_R2_B
        '
        Me.lbl_Header_R2_B.AutoSize = True
        Me.lbl_Header_R2_B.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Header_R2_B.Location = New System.Drawing.Point(552, 163)
        Me.lbl_Header_R2_B.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_R2_B.Name = "lbl_Header_R2_B"
        Me.lbl_Header_R2_B.Size = New System.Drawing.Size(74, 38)
        Me.lbl_Header_R2_B.TabIndex = 3
        Me.lbl_Header_R2_B.Text = "008"
        '
        'lbl_Header_R4_A
        '
        Me.lbl_Header_R4_A.AutoSize = True
        Me.lbl_Header_R4_A.BackColor = System.Drawing.Color.White
        Me.lbl_Header_R4_A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Header_R4_A.Location = New System.Drawing.Point(448, 259)
        Me.lbl_Header_R4_A.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_R4_A.Name = "lbl_Header_R4_A"
        Me.lbl_Header_R4_A.Size = New System.Drawing.Size(107, 38)
        Me.lbl_Header_R4_A.TabIndex = 7
        Me.lbl_Header_R4_A.Text = "名義："
        '
        'lbl_Header_R3_A
        '
        Me.lbl_Header_R3_A.AutoSize = True
        Me.lbl_Header_R3_A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Header_R3_A.Location = New System.Drawing.Point(448, 211)
        Me.lbl_Header_R3_A.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_R3_A.Name = "lbl_Header_R3_A"
        Me.lbl_Header_R3_A.Size = New System.Drawing.Size(107, 38)
        Me.lbl_Header_R3_A.TabIndex = 5
        Me.lbl_Header_R3_A.Text = "口座："
        '
        'lbl_Header_R1_A
        '
        Me.lbl_Header_R1_A.AutoSize = True
        Me.lbl_Header_R1_A.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lbl_Header_R1_A.Location = New System.Drawing.Point(448, 115)
        Me.lbl_Header_R1_A.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_R1_A.Name = "lbl_Header_R1_A"
        Me.lbl_Header_R1_A.Size = New System.Drawing.Size(107, 38)
        Me.lbl_Header_R1_A.TabIndex = 0
        Me.lbl_Header_R1_A.Text = "店名："
        '
        'lbl_Header_R4_B
        '
        Me.lbl_Header_R4_B.AutoSize = True
        Me.lbl_Header_R4_B.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Header_R4_B.Location = New System.Drawing.Point(554, 259)
        Me.lbl_Header_R4_B.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_R4_B.Name = "lbl_Header_R4_B"
        Me.lbl_Header_R4_B.Size = New System.Drawing.Size(174, 38)
        Me.lbl_Header_R4_B.TabIndex = 8
        Me.lbl_Header_R4_B.Text = "ヤマダ　タロウ"
        '
        'lbl_Header_R3_B
        '
        Me.lbl_Header_R3_B.AutoSize = True
        Me.lbl_Header_R3_B.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Header_R3_B.Location = New System.Drawing.Point(554, 211)
        Me.lbl_Header_R3_B.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Header_R3_B.Name = "lbl_Header_R3_B"
        Me.lbl_Header_R3_B.Size = New System.Drawing.Size(150, 38)
        Me.lbl_Header_R3_B.TabIndex = 6
        Me.lbl_Header_R3_B.Text = "1234567"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(552, 115)
        Me.Label14.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(0, 38)
        Me.Label14.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(24, 35)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(77, 77)
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'grp_Mail
        '
        Me.grp_Mail.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.grp_Mail.Controls.Add(Me.txt_Comment)
        Me.grp_Mail.Controls.Add(Me.lbl_Comment)
        Me.grp_Mail.Controls.Add(Me.txt_Name)
        Me.grp_Mail.Controls.Add(Me.lbl_Name)
        Me.grp_Mail.Controls.Add(Me.btn_Submit)
        Me.grp_Mail.Controls.Add(Me.txt_Address_2)
        Me.grp_Mail.Controls.Add(Me.txt_Address_1)
        Me.grp_Mail.Controls.Add(Me.lbl_Msg)
        Me.grp_Mail.Controls.Add(Me.lbl_Address)
        Me.grp_Mail.Controls.Add(Me.Label17)
        Me.grp_Mail.Controls.Add(Me.lbl_NameSuffix)
        Me.grp_Mail.Controls.Add(Me.lbl_Mail)
        Me.grp_Mail.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grp_Mail.ForeColor = System.Drawing.Color.Red
        Me.grp_Mail.Location = New System.Drawing.Point(40, 621)
        Me.grp_Mail.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.grp_Mail.Name = "grp_Mail"
        Me.grp_Mail.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.grp_Mail.Size = New System.Drawing.Size(1016, 509)
        Me.grp_Mail.TabIndex = 2
        Me.grp_Mail.TabStop = False
        Me.grp_Mail.Text = "　お礼メールの宛先"
        '
        'txt_Comment
        '
        Me.txt_Comment.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Comment.Location = New System.Drawing.Point(218, 264)
        Me.txt_Comment.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.txt_Comment.Multiline = True
        Me.txt_Comment.Name = "txt_Comment"
        Me.txt_Comment.Size = New System.Drawing.Size(770, 156)
        Me.txt_Comment.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.txt_Comment, "作者（サンプル工房）へのコメントをご自由にお書きください。")
        '
        'lbl_Comment
        '
        Me.lbl_Comment.AutoSize = True
        Me.lbl_Comment.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Comment.ForeColor = System.Drawing.Color.Black
        Me.lbl_Comment.Location = New System.Drawing.Point(19, 274)
        Me.lbl_Comment.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Comment.Name = "lbl_Comment"
        Me.lbl_Comment.Size = New System.Drawing.Size(182, 33)
        Me.lbl_Comment.TabIndex = 2
        Me.lbl_Comment.Text = "作者へのコメント"
        Me.lbl_Comment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txt_Name
        '
        Me.txt_Name.ForeColor = System.Drawing.Color.Blue
        Me.txt_Name.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt_Name.Location = New System.Drawing.Point(218, 140)
        Me.txt_Name.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.txt_Name.Name = "txt_Name"
        Me.txt_Name.Size = New System.Drawing.Size(342, 46)
        Me.txt_Name.TabIndex = 3
        '
        'lbl_Name
        '
        Me.lbl_Name.AutoSize = True
        Me.lbl_Name.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Name.ForeColor = System.Drawing.Color.Black
        Me.lbl_Name.Location = New System.Drawing.Point(120, 150)
        Me.lbl_Name.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Name.Name = "lbl_Name"
        Me.lbl_Name.Size = New System.Drawing.Size(88, 33)
        Me.lbl_Name.TabIndex = 0
        Me.lbl_Name.Text = "お名前"
        Me.lbl_Name.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btn_Submit
        '
        Me.btn_Submit.BackColor = System.Drawing.Color.Lime
        Me.btn_Submit.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_Submit.ForeColor = System.Drawing.Color.Black
        Me.btn_Submit.Image = CType(resources.GetObject("btn_Submit.Image"), System.Drawing.Image)
        Me.btn_Submit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn_Submit.Location = New System.Drawing.Point(830, 437)
        Me.btn_Submit.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.btn_Submit.Name = "btn_Submit"
        Me.btn_Submit.Size = New System.Drawing.Size(160, 54)
        Me.btn_Submit.TabIndex = 10
        Me.btn_Submit.Text = "   送信"
        Me.ToolTip1.SetToolTip(Me.btn_Submit, "上記の内容がサンプル工房にメール送信されます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "あなたにもそのメールが届きます。")
        Me.btn_Submit.UseVisualStyleBackColor = False
        '
        'txt_Address_2
        '
        Me.txt_Address_2.ForeColor = System.Drawing.Color.Blue
        Me.txt_Address_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_Address_2.Location = New System.Drawing.Point(627, 202)
        Me.txt_Address_2.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.txt_Address_2.Name = "txt_Address_2"
        Me.txt_Address_2.Size = New System.Drawing.Size(278, 46)
        Me.txt_Address_2.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.txt_Address_2, "メールアドレスの後半（＠の後）を入力してください。")
        '
        'txt_Address_1
        '
        Me.txt_Address_1.ForeColor = System.Drawing.Color.Blue
        Me.txt_Address_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_Address_1.Location = New System.Drawing.Point(218, 202)
        Me.txt_Address_1.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.txt_Address_1.Name = "txt_Address_1"
        Me.txt_Address_1.Size = New System.Drawing.Size(342, 46)
        Me.txt_Address_1.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txt_Address_1, "メールアドレスの前半（＠の前まで）を入力してください。")
        '
        'lbl_Msg
        '
        Me.lbl_Msg.AutoSize = True
        Me.lbl_Msg.BackColor = System.Drawing.Color.Yellow
        Me.lbl_Msg.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Msg.ForeColor = System.Drawing.Color.Red
        Me.lbl_Msg.Location = New System.Drawing.Point(210, 435)
        Me.lbl_Msg.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Msg.Name = "lbl_Msg"
        Me.lbl_Msg.Size = New System.Drawing.Size(112, 33)
        Me.lbl_Msg.TabIndex = 9
        Me.lbl_Msg.Text = "lbl_Msg"
        '
        'lbl_Address
        '
        Me.lbl_Address.AutoSize = True
        Me.lbl_Address.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Address.ForeColor = System.Drawing.Color.Black
        Me.lbl_Address.Location = New System.Drawing.Point(51, 209)
        Me.lbl_Address.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Address.Name = "lbl_Address"
        Me.lbl_Address.Size = New System.Drawing.Size(153, 33)
        Me.lbl_Address.TabIndex = 1
        Me.lbl_Address.Text = "メールアドレス"
        Me.lbl_Address.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Meiryo UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Blue
        Me.Label17.Location = New System.Drawing.Point(570, 206)
        Me.Label17.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 38)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "@"
        '
        'lbl_NameSuffix
        '
        Me.lbl_NameSuffix.AutoSize = True
        Me.lbl_NameSuffix.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_NameSuffix.ForeColor = System.Drawing.Color.Black
        Me.lbl_NameSuffix.Location = New System.Drawing.Point(573, 150)
        Me.lbl_NameSuffix.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_NameSuffix.Name = "lbl_NameSuffix"
        Me.lbl_NameSuffix.Size = New System.Drawing.Size(41, 33)
        Me.lbl_NameSuffix.TabIndex = 4
        Me.lbl_NameSuffix.Text = "様"
        '
        'lbl_Mail
        '
        Me.lbl_Mail.Font = New System.Drawing.Font("Meiryo UI", 10.875!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Mail.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Mail.Location = New System.Drawing.Point(224, 50)
        Me.lbl_Mail.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Mail.Name = "lbl_Mail"
        Me.lbl_Mail.Size = New System.Drawing.Size(685, 78)
        Me.lbl_Mail.TabIndex = 1
        Me.lbl_Mail.Text = "お礼のメールをお送りいたします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "お名前とメールアドレスをお知らせください。"
        '
        'grp_Donate_Fee
        '
        Me.grp_Donate_Fee.BackColor = System.Drawing.Color.NavajoWhite
        Me.grp_Donate_Fee.Controls.Add(Me.pct_Coffee_Cake)
        Me.grp_Donate_Fee.Controls.Add(Me.pct_Coffee)
        Me.grp_Donate_Fee.Controls.Add(Me.lbl_Donate_Fee)
        Me.grp_Donate_Fee.Location = New System.Drawing.Point(157, 144)
        Me.grp_Donate_Fee.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.grp_Donate_Fee.Name = "grp_Donate_Fee"
        Me.grp_Donate_Fee.Padding = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.grp_Donate_Fee.Size = New System.Drawing.Size(899, 112)
        Me.grp_Donate_Fee.TabIndex = 2
        Me.grp_Donate_Fee.TabStop = False
        Me.grp_Donate_Fee.Text = "　お選びいただいた寄付金額"
        '
        'pct_Coffee_Cake
        '
        Me.pct_Coffee_Cake.BackgroundImage = CType(resources.GetObject("pct_Coffee_Cake.BackgroundImage"), System.Drawing.Image)
        Me.pct_Coffee_Cake.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pct_Coffee_Cake.Location = New System.Drawing.Point(712, 35)
        Me.pct_Coffee_Cake.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.pct_Coffee_Cake.Name = "pct_Coffee_Cake"
        Me.pct_Coffee_Cake.Size = New System.Drawing.Size(61, 61)
        Me.pct_Coffee_Cake.TabIndex = 3
        Me.pct_Coffee_Cake.TabStop = False
        '
        'pct_Coffee
        '
        Me.pct_Coffee.BackgroundImage = CType(resources.GetObject("pct_Coffee.BackgroundImage"), System.Drawing.Image)
        Me.pct_Coffee.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pct_Coffee.Location = New System.Drawing.Point(637, 35)
        Me.pct_Coffee.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.pct_Coffee.Name = "pct_Coffee"
        Me.pct_Coffee.Size = New System.Drawing.Size(61, 61)
        Me.pct_Coffee.TabIndex = 1
        Me.pct_Coffee.TabStop = False
        '
        'lbl_Donate_Fee
        '
        Me.lbl_Donate_Fee.AutoSize = True
        Me.lbl_Donate_Fee.Font = New System.Drawing.Font("Meiryo UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_Donate_Fee.ForeColor = System.Drawing.Color.Blue
        Me.lbl_Donate_Fee.Location = New System.Drawing.Point(61, 48)
        Me.lbl_Donate_Fee.Margin = New System.Windows.Forms.Padding(6, 0, 6, 0)
        Me.lbl_Donate_Fee.Name = "lbl_Donate_Fee"
        Me.lbl_Donate_Fee.Size = New System.Drawing.Size(146, 41)
        Me.lbl_Donate_Fee.TabIndex = 0
        Me.lbl_Donate_Fee.Text = "寄付金額"
        '
        'frm_BankInfo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(192.0!, 192.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.SaddleBrown
        Me.ClientSize = New System.Drawing.Size(1085, 1152)
        Me.Controls.Add(Me.grp_Donate_Fee)
        Me.Controls.Add(Me.grp_Mail)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.grp_BankInfo)
        Me.Controls.Add(Me.lbl_Thanks_Heading)
        Me.Font = New System.Drawing.Font("Meiryo UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(6, 6, 6, 6)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_BankInfo"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "振り込み先"
        Me.grp_BankInfo.ResumeLayout(False)
        Me.grp_BankInfo.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grp_Mail.ResumeLayout(False)
        Me.grp_Mail.PerformLayout()
        Me.grp_Donate_Fee.ResumeLayout(False)
        Me.grp_Donate_Fee.PerformLayout()
        CType(Me.pct_Coffee_Cake, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pct_Coffee, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lbl_Thanks_Heading As Label
    Friend WithEvents grp_BankInfo As GroupBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents lbl_Header_R4_A As Label
    Friend WithEvents lbl_Header_R3_A As Label
    Friend WithEvents lbl_Header_R1_A As Label
    Friend WithEvents lbl_Header_R4_B As Label
    Friend WithEvents lbl_Header_R3_B As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents grp_Mail As GroupBox
    Friend WithEvents txt_Address_2 As TextBox
    Friend WithEvents txt_Address_1 As TextBox
    Friend WithEvents lbl_Address As Label
    Friend WithEvents lbl_Mail As Label
    Friend WithEvents btn_Submit As Button
    Friend WithEvents Label17 As Label
    Friend WithEvents lbl_Msg As Label
    Friend WithEvents grp_Donate_Fee As GroupBox
    Friend WithEvents lbl_Donate_Fee As Label
    Friend WithEvents pct_Coffee_Cake As PictureBox
    Friend WithEvents pct_Coffee As PictureBox
    Friend WithEvents lbl_NameSuffix As Label
    Friend WithEvents txt_Name As TextBox
    Friend WithEvents lbl_Name As Label
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents txt_Comment As TextBox
    Friend WithEvents lbl_Comment As Label
    Friend WithEvents lbl_Header_R2_A As Label
    Friend WithEvents lbl_Header_R2_B As Label
    Friend WithEvents lbl_Header_R1_B As Label
    Friend WithEvents lbl_Header_L2_A As Label
    Friend WithEvents lbl_Header_L2_B As Label
    Friend WithEvents lbl_Header_L3_A As Label
    Friend WithEvents lbl_Header_L1_A As Label
    Friend WithEvents lbl_Header_L3_B As Label
    Friend WithEvents lbl_Header_L1_B As Label
    Friend WithEvents lbl_Header_Right As Label
    Friend WithEvents lbl_Header_Left As Label
End Class

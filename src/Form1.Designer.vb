Partial Class Form1
    Inherits System.Windows.Forms.Form

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기는 사용하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.LoopTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.BG_ProgressBar = New System.ComponentModel.BackgroundWorker()
        Me.Timer_ProgressBar = New System.Windows.Forms.Timer(Me.components)
        Me.FolderBrowserDialog2 = New System.Windows.Forms.FolderBrowserDialog()
        Me.FolderBrowserDialog3 = New System.Windows.Forms.FolderBrowserDialog()
        Me.GroupBox0 = New System.Windows.Forms.GroupBox()
        Me.Panel_box0_Move = New System.Windows.Forms.Panel()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Panel_box5_Move = New System.Windows.Forms.Panel()
        Me.Panel_box5 = New System.Windows.Forms.Panel()
        Me.Label_box5_info = New System.Windows.Forms.Label()
        Me.Button_PictureBox1 = New System.Windows.Forms.Button()
        Me.TextBox_PictureBox1 = New System.Windows.Forms.TextBox()
        Me.Panel_box5_list = New System.Windows.Forms.Panel()
        Me.Label_box5_2 = New System.Windows.Forms.Label()
        Me.Label_box5_4 = New System.Windows.Forms.Label()
        Me.Label_box5_1 = New System.Windows.Forms.Label()
        Me.Label_box5_3 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RadioButton_10분 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_20분 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_50분 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_30분 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_40분 = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_box4ini_info = New System.Windows.Forms.Label()
        Me.Panel_box4_Move = New System.Windows.Forms.Panel()
        Me.Label_box4 = New System.Windows.Forms.Label()
        Me.Label_save_box4 = New System.Windows.Forms.Label()
        Me.Panel_box4 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox4_1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label_TodaySize_info = New System.Windows.Forms.Label()
        Me.Label_TodaySize = New System.Windows.Forms.Label()
        Me.Label_NetWorkState_info = New System.Windows.Forms.Label()
        Me.Label_NetWorkState = New System.Windows.Forms.Label()
        Me.Panel_Foot = New System.Windows.Forms.Panel()
        Me.Label_run_led = New System.Windows.Forms.Label()
        Me.TextBox_log = New System.Windows.Forms.TextBox()
        Me.Label_nowTime = New System.Windows.Forms.Label()
        Me.Panel_box1 = New System.Windows.Forms.Panel()
        Me.Label_Myip = New System.Windows.Forms.Label()
        Me.Label_Limet3 = New System.Windows.Forms.Label()
        Me.Label_Limet2 = New System.Windows.Forms.Label()
        Me.Label_Limet1 = New System.Windows.Forms.Label()
        Me.Label_PG_RunL = New System.Windows.Forms.Label()
        Me.Label_solbetia = New System.Windows.Forms.Label()
        Me.Label_PG_VER = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label_Disk3 = New System.Windows.Forms.Label()
        Me.Label_Disk2 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label_INFO = New System.Windows.Forms.Label()
        Me.Label_Disk1 = New System.Windows.Forms.Label()
        Me.Panel_box1_Move = New System.Windows.Forms.Panel()
        Me.Panel_box1_LOGO = New System.Windows.Forms.Panel()
        Me.PictureBox_LOGO = New System.Windows.Forms.PictureBox()
        Me.Label_mySpanTimeCount = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel_box2_Move = New System.Windows.Forms.Panel()
        Me.Label_box2 = New System.Windows.Forms.Label()
        Me.Label_save_box2 = New System.Windows.Forms.Label()
        Me.Panel_box2 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label_Plus3 = New System.Windows.Forms.Label()
        Me.Label_Plus2 = New System.Windows.Forms.Label()
        Me.Label_Plus1 = New System.Windows.Forms.Label()
        Me.Label_3 = New System.Windows.Forms.Label()
        Me.Label_2 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label_ini_info = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox_Code = New System.Windows.Forms.TextBox()
        Me.Label_1 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Panel_box3_Move = New System.Windows.Forms.Panel()
        Me.Label_box3 = New System.Windows.Forms.Label()
        Me.Label_save_box3 = New System.Windows.Forms.Label()
        Me.Panel_box3 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label_b3_3 = New System.Windows.Forms.Label()
        Me.Label_b3_2 = New System.Windows.Forms.Label()
        Me.Label_b3_1 = New System.Windows.Forms.Label()
        Me.Label_folder_val = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label_box3_1 = New System.Windows.Forms.Label()
        Me.GroupBox0.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel_box5_list.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel_box4_Move.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel_Foot.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_box1_LOGO.SuspendLayout()
        CType(Me.PictureBox_LOGO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.Panel_box2_Move.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel_box3_Move.SuspendLayout()
        Me.SuspendLayout()
        '
        'LoopTimer1
        '
        Me.LoopTimer1.Interval = 3000
        '
        'BG_ProgressBar
        '
        Me.BG_ProgressBar.WorkerReportsProgress = True
        '
        'Timer_ProgressBar
        '
        Me.Timer_ProgressBar.Interval = 2000
        '
        'GroupBox0
        '
        Me.GroupBox0.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox0.BackgroundImage = My.Resources.Resources.배경_615_415_0
        Me.GroupBox0.Controls.Add(Me.Panel_box0_Move)
        Me.GroupBox0.Location = New System.Drawing.Point(1254, 431)
        Me.GroupBox0.Name = "GroupBox0"
        Me.GroupBox0.Size = New System.Drawing.Size(615, 415)
        Me.GroupBox0.TabIndex = 71
        Me.GroupBox0.TabStop = False
        Me.GroupBox0.Text = "GroupBox0"
        Me.GroupBox0.Visible = False
        '
        'Panel_box0_Move
        '
        Me.Panel_box0_Move.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_box0_Move.Location = New System.Drawing.Point(3, 17)
        Me.Panel_box0_Move.Name = "Panel_box0_Move"
        Me.Panel_box0_Move.Size = New System.Drawing.Size(609, 395)
        Me.Panel_box0_Move.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox5.BackgroundImage = My.Resources.Resources.배경3_615_415
        Me.GroupBox5.Controls.Add(Me.Panel_box5_Move)
        Me.GroupBox5.Controls.Add(Me.Panel_box5)
        Me.GroupBox5.Controls.Add(Me.Label_box5_info)
        Me.GroupBox5.Controls.Add(Me.Button_PictureBox1)
        Me.GroupBox5.Controls.Add(Me.TextBox_PictureBox1)
        Me.GroupBox5.Controls.Add(Me.Panel_box5_list)
        Me.GroupBox5.Location = New System.Drawing.Point(1248, 3)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(615, 415)
        Me.GroupBox5.TabIndex = 70
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "GroupBox5"
        Me.GroupBox5.Visible = False
        '
        'Panel_box5_Move
        '
        Me.Panel_box5_Move.Location = New System.Drawing.Point(16, 15)
        Me.Panel_box5_Move.Name = "Panel_box5_Move"
        Me.Panel_box5_Move.Size = New System.Drawing.Size(560, 65)
        Me.Panel_box5_Move.TabIndex = 77
        '
        'Panel_box5
        '
        Me.Panel_box5.Location = New System.Drawing.Point(582, 18)
        Me.Panel_box5.Name = "Panel_box5"
        Me.Panel_box5.Size = New System.Drawing.Size(28, 28)
        Me.Panel_box5.TabIndex = 76
        '
        'Label_box5_info
        '
        Me.Label_box5_info.BackColor = System.Drawing.Color.Transparent
        Me.Label_box5_info.Font = New System.Drawing.Font("나눔고딕", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_box5_info.ForeColor = System.Drawing.Color.White
        Me.Label_box5_info.Location = New System.Drawing.Point(81, 192)
        Me.Label_box5_info.Name = "Label_box5_info"
        Me.Label_box5_info.Size = New System.Drawing.Size(484, 27)
        Me.Label_box5_info.TabIndex = 61
        Me.Label_box5_info.Text = "패스워드를 입력해 주세요"
        Me.Label_box5_info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button_PictureBox1
        '
        Me.Button_PictureBox1.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button_PictureBox1.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button_PictureBox1.ForeColor = System.Drawing.Color.White
        Me.Button_PictureBox1.Location = New System.Drawing.Point(418, 246)
        Me.Button_PictureBox1.Name = "Button_PictureBox1"
        Me.Button_PictureBox1.Size = New System.Drawing.Size(61, 26)
        Me.Button_PictureBox1.TabIndex = 71
        Me.Button_PictureBox1.Text = "확인"
        Me.Button_PictureBox1.UseVisualStyleBackColor = False
        '
        'TextBox_PictureBox1
        '
        Me.TextBox_PictureBox1.BackColor = System.Drawing.Color.White
        Me.TextBox_PictureBox1.Location = New System.Drawing.Point(219, 250)
        Me.TextBox_PictureBox1.Name = "TextBox_PictureBox1"
        Me.TextBox_PictureBox1.Size = New System.Drawing.Size(174, 21)
        Me.TextBox_PictureBox1.TabIndex = 70
        '
        'Panel_box5_list
        '
        Me.Panel_box5_list.Controls.Add(Me.Label_box5_2)
        Me.Panel_box5_list.Controls.Add(Me.Label_box5_4)
        Me.Panel_box5_list.Controls.Add(Me.Label_box5_1)
        Me.Panel_box5_list.Controls.Add(Me.Label_box5_3)
        Me.Panel_box5_list.Location = New System.Drawing.Point(115, 156)
        Me.Panel_box5_list.Name = "Panel_box5_list"
        Me.Panel_box5_list.Size = New System.Drawing.Size(409, 178)
        Me.Panel_box5_list.TabIndex = 79
        Me.Panel_box5_list.Visible = False
        '
        'Label_box5_2
        '
        Me.Label_box5_2.Font = New System.Drawing.Font("나눔고딕", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_box5_2.ForeColor = System.Drawing.Color.White
        Me.Label_box5_2.Location = New System.Drawing.Point(23, 53)
        Me.Label_box5_2.Name = "Label_box5_2"
        Me.Label_box5_2.Size = New System.Drawing.Size(284, 22)
        Me.Label_box5_2.TabIndex = 73
        Me.Label_box5_2.Text = "■ Client Save Folder 환경 수정"
        Me.Label_box5_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_box5_4
        '
        Me.Label_box5_4.Font = New System.Drawing.Font("나눔고딕", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_box5_4.ForeColor = System.Drawing.Color.White
        Me.Label_box5_4.Location = New System.Drawing.Point(23, 145)
        Me.Label_box5_4.Name = "Label_box5_4"
        Me.Label_box5_4.Size = New System.Drawing.Size(263, 24)
        Me.Label_box5_4.TabIndex = 78
        Me.Label_box5_4.Text = "■ 폴더 잠김"
        Me.Label_box5_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_box5_1
        '
        Me.Label_box5_1.Font = New System.Drawing.Font("나눔고딕", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_box5_1.ForeColor = System.Drawing.Color.White
        Me.Label_box5_1.Location = New System.Drawing.Point(23, -1)
        Me.Label_box5_1.Name = "Label_box5_1"
        Me.Label_box5_1.Size = New System.Drawing.Size(180, 35)
        Me.Label_box5_1.TabIndex = 72
        Me.Label_box5_1.Text = "■ Server 환경 수정"
        Me.Label_box5_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_box5_3
        '
        Me.Label_box5_3.Font = New System.Drawing.Font("나눔고딕", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_box5_3.ForeColor = System.Drawing.Color.White
        Me.Label_box5_3.Location = New System.Drawing.Point(23, 100)
        Me.Label_box5_3.Name = "Label_box5_3"
        Me.Label_box5_3.Size = New System.Drawing.Size(163, 24)
        Me.Label_box5_3.TabIndex = 74
        Me.Label_box5_3.Text = "■ 세부 설정"
        Me.Label_box5_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox4.BackgroundImage = My.Resources.Resources.배경3_2_615_415
        Me.GroupBox4.Controls.Add(Me.Panel3)
        Me.GroupBox4.Controls.Add(Me.Panel1)
        Me.GroupBox4.Controls.Add(Me.Label2)
        Me.GroupBox4.Controls.Add(Me.Label_box4ini_info)
        Me.GroupBox4.Controls.Add(Me.Panel_box4_Move)
        Me.GroupBox4.Controls.Add(Me.Label_save_box4)
        Me.GroupBox4.Controls.Add(Me.Panel_box4)
        Me.GroupBox4.Controls.Add(Me.Button6)
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Controls.Add(Me.Label5)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.TextBox4_1)
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Location = New System.Drawing.Point(633, 431)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(615, 415)
        Me.GroupBox4.TabIndex = 70
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "GroupBox4"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RadioButton_10분)
        Me.Panel3.Controls.Add(Me.RadioButton_20분)
        Me.Panel3.Controls.Add(Me.RadioButton_50분)
        Me.Panel3.Controls.Add(Me.RadioButton_30분)
        Me.Panel3.Controls.Add(Me.RadioButton_40분)
        Me.Panel3.Location = New System.Drawing.Point(82, 280)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(372, 31)
        Me.Panel3.TabIndex = 84
        '
        'RadioButton_10분
        '
        Me.RadioButton_10분.AutoSize = True
        Me.RadioButton_10분.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RadioButton_10분.ForeColor = System.Drawing.Color.White
        Me.RadioButton_10분.Location = New System.Drawing.Point(3, 4)
        Me.RadioButton_10분.Name = "RadioButton_10분"
        Me.RadioButton_10분.Size = New System.Drawing.Size(50, 18)
        Me.RadioButton_10분.TabIndex = 78
        Me.RadioButton_10분.TabStop = True
        Me.RadioButton_10분.Text = "10분"
        Me.RadioButton_10분.UseVisualStyleBackColor = True
        '
        'RadioButton_20분
        '
        Me.RadioButton_20분.AutoSize = True
        Me.RadioButton_20분.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RadioButton_20분.ForeColor = System.Drawing.Color.White
        Me.RadioButton_20분.Location = New System.Drawing.Point(86, 4)
        Me.RadioButton_20분.Name = "RadioButton_20분"
        Me.RadioButton_20분.Size = New System.Drawing.Size(50, 18)
        Me.RadioButton_20분.TabIndex = 79
        Me.RadioButton_20분.TabStop = True
        Me.RadioButton_20분.Text = "20분"
        Me.RadioButton_20분.UseVisualStyleBackColor = True
        '
        'RadioButton_50분
        '
        Me.RadioButton_50분.AutoSize = True
        Me.RadioButton_50분.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RadioButton_50분.ForeColor = System.Drawing.Color.White
        Me.RadioButton_50분.Location = New System.Drawing.Point(317, 4)
        Me.RadioButton_50분.Name = "RadioButton_50분"
        Me.RadioButton_50분.Size = New System.Drawing.Size(50, 18)
        Me.RadioButton_50분.TabIndex = 82
        Me.RadioButton_50분.TabStop = True
        Me.RadioButton_50분.Text = "50분"
        Me.RadioButton_50분.UseVisualStyleBackColor = True
        '
        'RadioButton_30분
        '
        Me.RadioButton_30분.AutoSize = True
        Me.RadioButton_30분.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RadioButton_30분.ForeColor = System.Drawing.Color.White
        Me.RadioButton_30분.Location = New System.Drawing.Point(162, 4)
        Me.RadioButton_30분.Name = "RadioButton_30분"
        Me.RadioButton_30분.Size = New System.Drawing.Size(50, 18)
        Me.RadioButton_30분.TabIndex = 80
        Me.RadioButton_30분.TabStop = True
        Me.RadioButton_30분.Text = "30분"
        Me.RadioButton_30분.UseVisualStyleBackColor = True
        '
        'RadioButton_40분
        '
        Me.RadioButton_40분.AutoSize = True
        Me.RadioButton_40분.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RadioButton_40분.ForeColor = System.Drawing.Color.White
        Me.RadioButton_40분.Location = New System.Drawing.Point(245, 4)
        Me.RadioButton_40분.Name = "RadioButton_40분"
        Me.RadioButton_40분.Size = New System.Drawing.Size(50, 18)
        Me.RadioButton_40분.TabIndex = 81
        Me.RadioButton_40분.TabStop = True
        Me.RadioButton_40분.Text = "40분"
        Me.RadioButton_40분.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Location = New System.Drawing.Point(165, 203)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(273, 33)
        Me.Panel1.TabIndex = 83
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RadioButton1.ForeColor = System.Drawing.Color.White
        Me.RadioButton1.Location = New System.Drawing.Point(8, 7)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(108, 18)
        Me.RadioButton1.TabIndex = 64
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "액세스 타임 기준"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.RadioButton2.ForeColor = System.Drawing.Color.White
        Me.RadioButton2.Location = New System.Drawing.Point(165, 7)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(94, 18)
        Me.RadioButton2.TabIndex = 66
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "수정 날짜기준"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(79, 254)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(333, 14)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "복사 프로세서 체크 실행 타임 ( 대상 컴퓨터가 많으면 1, 적으면 5 )"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_box4ini_info
        '
        Me.Label_box4ini_info.BackColor = System.Drawing.Color.Transparent
        Me.Label_box4ini_info.Font = New System.Drawing.Font("나눔고딕", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_box4ini_info.ForeColor = System.Drawing.Color.White
        Me.Label_box4ini_info.Location = New System.Drawing.Point(46, 102)
        Me.Label_box4ini_info.Name = "Label_box4ini_info"
        Me.Label_box4ini_info.Size = New System.Drawing.Size(531, 50)
        Me.Label_box4ini_info.TabIndex = 76
        Me.Label_box4ini_info.Text = "_"
        Me.Label_box4ini_info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_box4_Move
        '
        Me.Panel_box4_Move.Controls.Add(Me.Label_box4)
        Me.Panel_box4_Move.Location = New System.Drawing.Point(16, 15)
        Me.Panel_box4_Move.Name = "Panel_box4_Move"
        Me.Panel_box4_Move.Size = New System.Drawing.Size(560, 65)
        Me.Panel_box4_Move.TabIndex = 73
        '
        'Label_box4
        '
        Me.Label_box4.Font = New System.Drawing.Font("나눔고딕", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_box4.ForeColor = System.Drawing.Color.White
        Me.Label_box4.Location = New System.Drawing.Point(90, 34)
        Me.Label_box4.Name = "Label_box4"
        Me.Label_box4.Size = New System.Drawing.Size(118, 29)
        Me.Label_box4.TabIndex = 71
        Me.Label_box4.Text = "세부 설정"
        Me.Label_box4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_save_box4
        '
        Me.Label_save_box4.Font = New System.Drawing.Font("나눔고딕", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_save_box4.ForeColor = System.Drawing.Color.White
        Me.Label_save_box4.Location = New System.Drawing.Point(523, 350)
        Me.Label_save_box4.Name = "Label_save_box4"
        Me.Label_save_box4.Size = New System.Drawing.Size(92, 54)
        Me.Label_save_box4.TabIndex = 75
        Me.Label_save_box4.Text = "SAVE"
        Me.Label_save_box4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_box4
        '
        Me.Panel_box4.Location = New System.Drawing.Point(585, 15)
        Me.Panel_box4.Name = "Panel_box4"
        Me.Panel_box4.Size = New System.Drawing.Size(28, 28)
        Me.Panel_box4.TabIndex = 74
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button6.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(241, 352)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(110, 26)
        Me.Button6.TabIndex = 70
        Me.Button6.Text = "환경 초기화"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button5.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(80, 352)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(110, 26)
        Me.Button5.TabIndex = 69
        Me.Button5.Text = "새로운 스냅샷 생성"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(79, 212)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 14)
        Me.Label5.TabIndex = 65
        Me.Label5.Text = "백업 기준"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(266, 168)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 14)
        Me.Label4.TabIndex = 63
        Me.Label4.Text = "( 분단위입니다 )"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox4_1
        '
        Me.TextBox4_1.BackColor = System.Drawing.Color.White
        Me.TextBox4_1.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TextBox4_1.Location = New System.Drawing.Point(185, 166)
        Me.TextBox4_1.Multiline = True
        Me.TextBox4_1.Name = "TextBox4_1"
        Me.TextBox4_1.Size = New System.Drawing.Size(59, 21)
        Me.TextBox4_1.TabIndex = 62
        Me.TextBox4_1.Text = "10"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(77, 168)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(87, 14)
        Me.Label10.TabIndex = 46
        Me.Label10.Text = "실시간 백업타임"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.BackgroundImage = My.Resources.Resources.배경3_615_415
        Me.GroupBox1.Controls.Add(Me.Label_TodaySize_info)
        Me.GroupBox1.Controls.Add(Me.Label_TodaySize)
        Me.GroupBox1.Controls.Add(Me.Label_NetWorkState_info)
        Me.GroupBox1.Controls.Add(Me.Label_NetWorkState)
        Me.GroupBox1.Controls.Add(Me.Panel_Foot)
        Me.GroupBox1.Controls.Add(Me.Panel_box1)
        Me.GroupBox1.Controls.Add(Me.Label_Myip)
        Me.GroupBox1.Controls.Add(Me.Label_Limet3)
        Me.GroupBox1.Controls.Add(Me.Label_Limet2)
        Me.GroupBox1.Controls.Add(Me.Label_Limet1)
        Me.GroupBox1.Controls.Add(Me.Label_PG_RunL)
        Me.GroupBox1.Controls.Add(Me.Label_solbetia)
        Me.GroupBox1.Controls.Add(Me.Label_PG_VER)
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.Label_Disk3)
        Me.GroupBox1.Controls.Add(Me.Label_Disk2)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.Label_INFO)
        Me.GroupBox1.Controls.Add(Me.Label_Disk1)
        Me.GroupBox1.Controls.Add(Me.Panel_box1_Move)
        Me.GroupBox1.Controls.Add(Me.Panel_box1_LOGO)
        Me.GroupBox1.Controls.Add(Me.Label_mySpanTimeCount)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(615, 415)
        Me.GroupBox1.TabIndex = 54
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox1"
        Me.GroupBox1.Visible = False
        '
        'Label_TodaySize_info
        '
        Me.Label_TodaySize_info.Font = New System.Drawing.Font("나눔고딕", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_TodaySize_info.ForeColor = System.Drawing.Color.White
        Me.Label_TodaySize_info.Location = New System.Drawing.Point(384, 272)
        Me.Label_TodaySize_info.Name = "Label_TodaySize_info"
        Me.Label_TodaySize_info.Size = New System.Drawing.Size(213, 29)
        Me.Label_TodaySize_info.TabIndex = 83
        Me.Label_TodaySize_info.Text = "_"
        Me.Label_TodaySize_info.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_TodaySize_info.Visible = False
        '
        'Label_TodaySize
        '
        Me.Label_TodaySize.AutoSize = True
        Me.Label_TodaySize.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_TodaySize.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_TodaySize.Location = New System.Drawing.Point(484, 258)
        Me.Label_TodaySize.Name = "Label_TodaySize"
        Me.Label_TodaySize.Size = New System.Drawing.Size(110, 14)
        Me.Label_TodaySize.TabIndex = 82
        Me.Label_TodaySize.Text = "Today Backup Size"
        Me.Label_TodaySize.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label_TodaySize.Visible = False
        '
        'Label_NetWorkState_info
        '
        Me.Label_NetWorkState_info.Font = New System.Drawing.Font("나눔고딕", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_NetWorkState_info.ForeColor = System.Drawing.Color.White
        Me.Label_NetWorkState_info.Location = New System.Drawing.Point(34, 272)
        Me.Label_NetWorkState_info.Name = "Label_NetWorkState_info"
        Me.Label_NetWorkState_info.Size = New System.Drawing.Size(213, 29)
        Me.Label_NetWorkState_info.TabIndex = 81
        Me.Label_NetWorkState_info.Text = "_"
        Me.Label_NetWorkState_info.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_NetWorkState_info.Visible = False
        '
        'Label_NetWorkState
        '
        Me.Label_NetWorkState.AutoSize = True
        Me.Label_NetWorkState.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_NetWorkState.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_NetWorkState.Location = New System.Drawing.Point(36, 258)
        Me.Label_NetWorkState.Name = "Label_NetWorkState"
        Me.Label_NetWorkState.Size = New System.Drawing.Size(88, 14)
        Me.Label_NetWorkState.TabIndex = 80
        Me.Label_NetWorkState.Text = "NetWork State"
        Me.Label_NetWorkState.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_NetWorkState.Visible = False
        '
        'Panel_Foot
        '
        Me.Panel_Foot.BackColor = System.Drawing.Color.Azure
        Me.Panel_Foot.Controls.Add(Me.Label_run_led)
        Me.Panel_Foot.Controls.Add(Me.TextBox_log)
        Me.Panel_Foot.Controls.Add(Me.Label_nowTime)
        Me.Panel_Foot.Location = New System.Drawing.Point(16, 370)
        Me.Panel_Foot.Name = "Panel_Foot"
        Me.Panel_Foot.Size = New System.Drawing.Size(597, 20)
        Me.Panel_Foot.TabIndex = 78
        Me.Panel_Foot.Visible = False
        '
        'Label_run_led
        '
        Me.Label_run_led.Font = New System.Drawing.Font("나눔고딕", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_run_led.ForeColor = System.Drawing.Color.Salmon
        Me.Label_run_led.Location = New System.Drawing.Point(395, -1)
        Me.Label_run_led.Name = "Label_run_led"
        Me.Label_run_led.Size = New System.Drawing.Size(20, 20)
        Me.Label_run_led.TabIndex = 76
        Me.Label_run_led.Text = "●"
        Me.Label_run_led.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox_log
        '
        Me.TextBox_log.BackColor = System.Drawing.Color.Azure
        Me.TextBox_log.ForeColor = System.Drawing.Color.Gray
        Me.TextBox_log.Location = New System.Drawing.Point(23, 1)
        Me.TextBox_log.Multiline = True
        Me.TextBox_log.Name = "TextBox_log"
        Me.TextBox_log.Size = New System.Drawing.Size(367, 18)
        Me.TextBox_log.TabIndex = 79
        '
        'Label_nowTime
        '
        Me.Label_nowTime.AutoSize = True
        Me.Label_nowTime.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_nowTime.ForeColor = System.Drawing.Color.Gray
        Me.Label_nowTime.Location = New System.Drawing.Point(471, 3)
        Me.Label_nowTime.Name = "Label_nowTime"
        Me.Label_nowTime.Size = New System.Drawing.Size(14, 14)
        Me.Label_nowTime.TabIndex = 78
        Me.Label_nowTime.Text = "_"
        Me.Label_nowTime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel_box1
        '
        Me.Panel_box1.Location = New System.Drawing.Point(584, 15)
        Me.Panel_box1.Name = "Panel_box1"
        Me.Panel_box1.Size = New System.Drawing.Size(28, 28)
        Me.Panel_box1.TabIndex = 74
        '
        'Label_Myip
        '
        Me.Label_Myip.AutoSize = True
        Me.Label_Myip.BackColor = System.Drawing.Color.Transparent
        Me.Label_Myip.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Myip.ForeColor = System.Drawing.Color.White
        Me.Label_Myip.Location = New System.Drawing.Point(36, 393)
        Me.Label_Myip.Name = "Label_Myip"
        Me.Label_Myip.Size = New System.Drawing.Size(14, 14)
        Me.Label_Myip.TabIndex = 77
        Me.Label_Myip.Text = "_"
        Me.Label_Myip.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_Limet3
        '
        Me.Label_Limet3.AutoSize = True
        Me.Label_Limet3.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Limet3.ForeColor = System.Drawing.Color.White
        Me.Label_Limet3.Location = New System.Drawing.Point(429, 355)
        Me.Label_Limet3.Name = "Label_Limet3"
        Me.Label_Limet3.Size = New System.Drawing.Size(45, 14)
        Me.Label_Limet3.TabIndex = 67
        Me.Label_Limet3.Text = "Limet3"
        Me.Label_Limet3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Limet3.Visible = False
        '
        'Label_Limet2
        '
        Me.Label_Limet2.AutoSize = True
        Me.Label_Limet2.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Limet2.ForeColor = System.Drawing.Color.White
        Me.Label_Limet2.Location = New System.Drawing.Point(237, 355)
        Me.Label_Limet2.Name = "Label_Limet2"
        Me.Label_Limet2.Size = New System.Drawing.Size(45, 14)
        Me.Label_Limet2.TabIndex = 66
        Me.Label_Limet2.Text = "Limet2"
        Me.Label_Limet2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Limet2.Visible = False
        '
        'Label_Limet1
        '
        Me.Label_Limet1.AutoSize = True
        Me.Label_Limet1.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Limet1.ForeColor = System.Drawing.Color.White
        Me.Label_Limet1.Location = New System.Drawing.Point(36, 355)
        Me.Label_Limet1.Name = "Label_Limet1"
        Me.Label_Limet1.Size = New System.Drawing.Size(45, 14)
        Me.Label_Limet1.TabIndex = 65
        Me.Label_Limet1.Text = "Limet1"
        Me.Label_Limet1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Limet1.Visible = False
        '
        'Label_PG_RunL
        '
        Me.Label_PG_RunL.AutoSize = True
        Me.Label_PG_RunL.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_PG_RunL.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_PG_RunL.Location = New System.Drawing.Point(35, 326)
        Me.Label_PG_RunL.Name = "Label_PG_RunL"
        Me.Label_PG_RunL.Size = New System.Drawing.Size(70, 14)
        Me.Label_PG_RunL.TabIndex = 63
        Me.Label_PG_RunL.Text = "Run Level : "
        Me.Label_PG_RunL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_PG_RunL.Visible = False
        '
        'Label_solbetia
        '
        Me.Label_solbetia.AutoSize = True
        Me.Label_solbetia.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_solbetia.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label_solbetia.Location = New System.Drawing.Point(448, 393)
        Me.Label_solbetia.Name = "Label_solbetia"
        Me.Label_solbetia.Size = New System.Drawing.Size(147, 14)
        Me.Label_solbetia.TabIndex = 62
        Me.Label_solbetia.Text = "(주)예시정보  0000-0000"
        Me.Label_solbetia.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label_PG_VER
        '
        Me.Label_PG_VER.AutoSize = True
        Me.Label_PG_VER.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_PG_VER.ForeColor = System.Drawing.Color.Silver
        Me.Label_PG_VER.Location = New System.Drawing.Point(356, 55)
        Me.Label_PG_VER.Name = "Label_PG_VER"
        Me.Label_PG_VER.Size = New System.Drawing.Size(14, 14)
        Me.Label_PG_VER.TabIndex = 61
        Me.Label_PG_VER.Text = "_"
        Me.Label_PG_VER.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.auto_file_sync_ico2설정
        Me.PictureBox1.Location = New System.Drawing.Point(587, 53)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 60
        Me.PictureBox1.TabStop = False
        '
        'Label_Disk3
        '
        Me.Label_Disk3.AutoSize = True
        Me.Label_Disk3.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Disk3.ForeColor = System.Drawing.Color.White
        Me.Label_Disk3.Location = New System.Drawing.Point(429, 340)
        Me.Label_Disk3.Name = "Label_Disk3"
        Me.Label_Disk3.Size = New System.Drawing.Size(14, 14)
        Me.Label_Disk3.TabIndex = 59
        Me.Label_Disk3.Text = "3"
        Me.Label_Disk3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Disk3.Visible = False
        '
        'Label_Disk2
        '
        Me.Label_Disk2.AutoSize = True
        Me.Label_Disk2.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Disk2.ForeColor = System.Drawing.Color.White
        Me.Label_Disk2.Location = New System.Drawing.Point(237, 340)
        Me.Label_Disk2.Name = "Label_Disk2"
        Me.Label_Disk2.Size = New System.Drawing.Size(14, 14)
        Me.Label_Disk2.TabIndex = 58
        Me.Label_Disk2.Text = "2"
        Me.Label_Disk2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Disk2.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(39, 245)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(550, 10)
        Me.ProgressBar1.TabIndex = 53
        '
        'Label_INFO
        '
        Me.Label_INFO.BackColor = System.Drawing.Color.Transparent
        Me.Label_INFO.Font = New System.Drawing.Font("나눔고딕", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_INFO.ForeColor = System.Drawing.Color.White
        Me.Label_INFO.Location = New System.Drawing.Point(39, 204)
        Me.Label_INFO.Name = "Label_INFO"
        Me.Label_INFO.Size = New System.Drawing.Size(550, 35)
        Me.Label_INFO.TabIndex = 44
        Me.Label_INFO.Text = "_"
        Me.Label_INFO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label_Disk1
        '
        Me.Label_Disk1.AutoSize = True
        Me.Label_Disk1.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Disk1.ForeColor = System.Drawing.Color.White
        Me.Label_Disk1.Location = New System.Drawing.Point(36, 340)
        Me.Label_Disk1.Name = "Label_Disk1"
        Me.Label_Disk1.Size = New System.Drawing.Size(14, 14)
        Me.Label_Disk1.TabIndex = 45
        Me.Label_Disk1.Text = "1"
        Me.Label_Disk1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Disk1.Visible = False
        '
        'Panel_box1_Move
        '
        Me.Panel_box1_Move.Location = New System.Drawing.Point(19, 16)
        Me.Panel_box1_Move.Name = "Panel_box1_Move"
        Me.Panel_box1_Move.Size = New System.Drawing.Size(560, 65)
        Me.Panel_box1_Move.TabIndex = 68
        '
        'Panel_box1_LOGO
        '
        Me.Panel_box1_LOGO.BackColor = System.Drawing.Color.White
        Me.Panel_box1_LOGO.Controls.Add(Me.PictureBox_LOGO)
        Me.Panel_box1_LOGO.Location = New System.Drawing.Point(17, 84)
        Me.Panel_box1_LOGO.Name = "Panel_box1_LOGO"
        Me.Panel_box1_LOGO.Size = New System.Drawing.Size(596, 100)
        Me.Panel_box1_LOGO.TabIndex = 75
        Me.Panel_box1_LOGO.Visible = False
        '
        'PictureBox_LOGO
        '
        Me.PictureBox_LOGO.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox_LOGO.Location = New System.Drawing.Point(1, 1)
        Me.PictureBox_LOGO.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox_LOGO.Name = "PictureBox_LOGO"
        Me.PictureBox_LOGO.Size = New System.Drawing.Size(593, 99)
        Me.PictureBox_LOGO.TabIndex = 54
        Me.PictureBox_LOGO.TabStop = False
        '
        'Label_mySpanTimeCount
        '
        Me.Label_mySpanTimeCount.Font = New System.Drawing.Font("나눔고딕", 129.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_mySpanTimeCount.ForeColor = System.Drawing.Color.NavajoWhite
        Me.Label_mySpanTimeCount.Location = New System.Drawing.Point(176, 213)
        Me.Label_mySpanTimeCount.Name = "Label_mySpanTimeCount"
        Me.Label_mySpanTimeCount.Size = New System.Drawing.Size(266, 169)
        Me.Label_mySpanTimeCount.TabIndex = 79
        Me.Label_mySpanTimeCount.Text = "1"
        Me.Label_mySpanTimeCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label_mySpanTimeCount.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.BackgroundImage = My.Resources.Resources.배경3_2_615_415
        Me.GroupBox2.Controls.Add(Me.Panel_box2_Move)
        Me.GroupBox2.Controls.Add(Me.Label_save_box2)
        Me.GroupBox2.Controls.Add(Me.Panel_box2)
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.Label_Plus3)
        Me.GroupBox2.Controls.Add(Me.Label_Plus2)
        Me.GroupBox2.Controls.Add(Me.Label_Plus1)
        Me.GroupBox2.Controls.Add(Me.Label_3)
        Me.GroupBox2.Controls.Add(Me.Label_2)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.Label_ini_info)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TextBox_Code)
        Me.GroupBox2.Controls.Add(Me.Label_1)
        Me.GroupBox2.Location = New System.Drawing.Point(626, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(615, 415)
        Me.GroupBox2.TabIndex = 55
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'Panel_box2_Move
        '
        Me.Panel_box2_Move.Controls.Add(Me.Label_box2)
        Me.Panel_box2_Move.Location = New System.Drawing.Point(16, 15)
        Me.Panel_box2_Move.Name = "Panel_box2_Move"
        Me.Panel_box2_Move.Size = New System.Drawing.Size(560, 65)
        Me.Panel_box2_Move.TabIndex = 72
        '
        'Label_box2
        '
        Me.Label_box2.Font = New System.Drawing.Font("나눔고딕", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_box2.ForeColor = System.Drawing.Color.White
        Me.Label_box2.Location = New System.Drawing.Point(87, 37)
        Me.Label_box2.Name = "Label_box2"
        Me.Label_box2.Size = New System.Drawing.Size(213, 29)
        Me.Label_box2.TabIndex = 61
        Me.Label_box2.Text = "Server 환경 수정"
        Me.Label_box2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_save_box2
        '
        Me.Label_save_box2.Font = New System.Drawing.Font("나눔고딕", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_save_box2.ForeColor = System.Drawing.Color.White
        Me.Label_save_box2.Location = New System.Drawing.Point(522, 352)
        Me.Label_save_box2.Name = "Label_save_box2"
        Me.Label_save_box2.Size = New System.Drawing.Size(92, 54)
        Me.Label_save_box2.TabIndex = 74
        Me.Label_save_box2.Text = "SAVE"
        Me.Label_save_box2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_box2
        '
        Me.Panel_box2.Location = New System.Drawing.Point(583, 16)
        Me.Panel_box2.Name = "Panel_box2"
        Me.Panel_box2.Size = New System.Drawing.Size(28, 28)
        Me.Panel_box2.TabIndex = 73
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(475, 41)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(28, 28)
        Me.Panel2.TabIndex = 71
        '
        'Label_Plus3
        '
        Me.Label_Plus3.AutoSize = True
        Me.Label_Plus3.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Plus3.ForeColor = System.Drawing.Color.White
        Me.Label_Plus3.Location = New System.Drawing.Point(551, 296)
        Me.Label_Plus3.Name = "Label_Plus3"
        Me.Label_Plus3.Size = New System.Drawing.Size(12, 14)
        Me.Label_Plus3.TabIndex = 60
        Me.Label_Plus3.Text = "-"
        Me.Label_Plus3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Plus3.Visible = False
        '
        'Label_Plus2
        '
        Me.Label_Plus2.AutoSize = True
        Me.Label_Plus2.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Plus2.ForeColor = System.Drawing.Color.White
        Me.Label_Plus2.Location = New System.Drawing.Point(549, 271)
        Me.Label_Plus2.Name = "Label_Plus2"
        Me.Label_Plus2.Size = New System.Drawing.Size(16, 14)
        Me.Label_Plus2.TabIndex = 59
        Me.Label_Plus2.Text = "+"
        Me.Label_Plus2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Plus2.Visible = False
        '
        'Label_Plus1
        '
        Me.Label_Plus1.AutoSize = True
        Me.Label_Plus1.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_Plus1.ForeColor = System.Drawing.Color.White
        Me.Label_Plus1.Location = New System.Drawing.Point(549, 242)
        Me.Label_Plus1.Name = "Label_Plus1"
        Me.Label_Plus1.Size = New System.Drawing.Size(16, 14)
        Me.Label_Plus1.TabIndex = 58
        Me.Label_Plus1.Text = "+"
        Me.Label_Plus1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_Plus1.Visible = False
        '
        'Label_3
        '
        Me.Label_3.AutoSize = True
        Me.Label_3.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_3.ForeColor = System.Drawing.Color.White
        Me.Label_3.Location = New System.Drawing.Point(55, 294)
        Me.Label_3.Name = "Label_3"
        Me.Label_3.Size = New System.Drawing.Size(67, 14)
        Me.Label_3.TabIndex = 57
        Me.Label_3.Text = "저장폴더 3"
        Me.Label_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_3.Visible = False
        '
        'Label_2
        '
        Me.Label_2.AutoSize = True
        Me.Label_2.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_2.ForeColor = System.Drawing.Color.White
        Me.Label_2.Location = New System.Drawing.Point(55, 269)
        Me.Label_2.Name = "Label_2"
        Me.Label_2.Size = New System.Drawing.Size(67, 14)
        Me.Label_2.TabIndex = 56
        Me.Label_2.Text = "저장폴더 2"
        Me.Label_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label_2.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(129, 294)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(414, 21)
        Me.TextBox3.TabIndex = 55
        Me.TextBox3.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(129, 267)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(414, 21)
        Me.TextBox2.TabIndex = 54
        Me.TextBox2.Visible = False
        '
        'Label_ini_info
        '
        Me.Label_ini_info.BackColor = System.Drawing.Color.Transparent
        Me.Label_ini_info.Font = New System.Drawing.Font("나눔고딕", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_ini_info.ForeColor = System.Drawing.Color.White
        Me.Label_ini_info.Location = New System.Drawing.Point(49, 109)
        Me.Label_ini_info.Name = "Label_ini_info"
        Me.Label_ini_info.Size = New System.Drawing.Size(531, 50)
        Me.Label_ini_info.TabIndex = 52
        Me.Label_ini_info.Text = "_"
        Me.Label_ini_info.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(129, 240)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(414, 21)
        Me.TextBox1.TabIndex = 51
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(55, 203)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 14)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "코드"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TextBox_Code
        '
        Me.TextBox_Code.BackColor = System.Drawing.Color.White
        Me.TextBox_Code.Location = New System.Drawing.Point(129, 203)
        Me.TextBox_Code.Name = "TextBox_Code"
        Me.TextBox_Code.Size = New System.Drawing.Size(174, 21)
        Me.TextBox_Code.TabIndex = 47
        '
        'Label_1
        '
        Me.Label_1.AutoSize = True
        Me.Label_1.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_1.ForeColor = System.Drawing.Color.White
        Me.Label_1.Location = New System.Drawing.Point(55, 240)
        Me.Label_1.Name = "Label_1"
        Me.Label_1.Size = New System.Drawing.Size(67, 14)
        Me.Label_1.TabIndex = 50
        Me.Label_1.Text = "저장폴더 1"
        Me.Label_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox3.BackgroundImage = My.Resources.Resources.배경3_2_615_415
        Me.GroupBox3.Controls.Add(Me.Panel_box3_Move)
        Me.GroupBox3.Controls.Add(Me.Label_save_box3)
        Me.GroupBox3.Controls.Add(Me.Panel_box3)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Controls.Add(Me.Label_b3_3)
        Me.GroupBox3.Controls.Add(Me.Label_b3_2)
        Me.GroupBox3.Controls.Add(Me.Label_b3_1)
        Me.GroupBox3.Controls.Add(Me.Label_folder_val)
        Me.GroupBox3.Controls.Add(Me.ListBox1)
        Me.GroupBox3.Controls.Add(Me.Label_box3_1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 429)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(615, 415)
        Me.GroupBox3.TabIndex = 61
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        '
        'Panel_box3_Move
        '
        Me.Panel_box3_Move.Controls.Add(Me.Label_box3)
        Me.Panel_box3_Move.Location = New System.Drawing.Point(17, 15)
        Me.Panel_box3_Move.Name = "Panel_box3_Move"
        Me.Panel_box3_Move.Size = New System.Drawing.Size(560, 65)
        Me.Panel_box3_Move.TabIndex = 72
        '
        'Label_box3
        '
        Me.Label_box3.Font = New System.Drawing.Font("나눔고딕", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_box3.ForeColor = System.Drawing.Color.White
        Me.Label_box3.Location = New System.Drawing.Point(83, 35)
        Me.Label_box3.Name = "Label_box3"
        Me.Label_box3.Size = New System.Drawing.Size(324, 29)
        Me.Label_box3.TabIndex = 53
        Me.Label_box3.Text = "Client Save Folder 환경 수정"
        Me.Label_box3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_save_box3
        '
        Me.Label_save_box3.Font = New System.Drawing.Font("나눔고딕", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_save_box3.ForeColor = System.Drawing.Color.White
        Me.Label_save_box3.Location = New System.Drawing.Point(520, 352)
        Me.Label_save_box3.Name = "Label_save_box3"
        Me.Label_save_box3.Size = New System.Drawing.Size(92, 54)
        Me.Label_save_box3.TabIndex = 71
        Me.Label_save_box3.Text = "SAVE"
        Me.Label_save_box3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_box3
        '
        Me.Panel_box3.Location = New System.Drawing.Point(581, 19)
        Me.Panel_box3.Name = "Panel_box3"
        Me.Panel_box3.Size = New System.Drawing.Size(28, 28)
        Me.Panel_box3.TabIndex = 70
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button4.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(457, 309)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(24, 26)
        Me.Button4.TabIndex = 69
        Me.Button4.Text = "-"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button3.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Location = New System.Drawing.Point(427, 309)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(24, 26)
        Me.Button3.TabIndex = 68
        Me.Button3.Text = "+"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Label_b3_3
        '
        Me.Label_b3_3.AutoSize = True
        Me.Label_b3_3.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_b3_3.ForeColor = System.Drawing.Color.White
        Me.Label_b3_3.Location = New System.Drawing.Point(290, 214)
        Me.Label_b3_3.Name = "Label_b3_3"
        Me.Label_b3_3.Size = New System.Drawing.Size(14, 14)
        Me.Label_b3_3.TabIndex = 67
        Me.Label_b3_3.Text = "_"
        Me.Label_b3_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_b3_2
        '
        Me.Label_b3_2.AutoSize = True
        Me.Label_b3_2.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_b3_2.ForeColor = System.Drawing.Color.White
        Me.Label_b3_2.Location = New System.Drawing.Point(290, 191)
        Me.Label_b3_2.Name = "Label_b3_2"
        Me.Label_b3_2.Size = New System.Drawing.Size(14, 14)
        Me.Label_b3_2.TabIndex = 66
        Me.Label_b3_2.Text = "_"
        Me.Label_b3_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_b3_1
        '
        Me.Label_b3_1.AutoSize = True
        Me.Label_b3_1.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_b3_1.ForeColor = System.Drawing.Color.White
        Me.Label_b3_1.Location = New System.Drawing.Point(290, 170)
        Me.Label_b3_1.Name = "Label_b3_1"
        Me.Label_b3_1.Size = New System.Drawing.Size(14, 14)
        Me.Label_b3_1.TabIndex = 65
        Me.Label_b3_1.Text = "_"
        Me.Label_b3_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label_folder_val
        '
        Me.Label_folder_val.AutoSize = True
        Me.Label_folder_val.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_folder_val.ForeColor = System.Drawing.Color.White
        Me.Label_folder_val.Location = New System.Drawing.Point(290, 309)
        Me.Label_folder_val.Name = "Label_folder_val"
        Me.Label_folder_val.Size = New System.Drawing.Size(86, 14)
        Me.Label_folder_val.TabIndex = 64
        Me.Label_folder_val.Text = "현재 저장폴더 : "
        Me.Label_folder_val.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 14
        Me.ListBox1.Location = New System.Drawing.Point(40, 153)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(211, 172)
        Me.ListBox1.TabIndex = 54
        '
        'Label_box3_1
        '
        Me.Label_box3_1.AutoSize = True
        Me.Label_box3_1.Font = New System.Drawing.Font("나눔고딕", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label_box3_1.ForeColor = System.Drawing.Color.White
        Me.Label_box3_1.Location = New System.Drawing.Point(42, 126)
        Me.Label_box3_1.Name = "Label_box3_1"
        Me.Label_box3_1.Size = New System.Drawing.Size(61, 14)
        Me.Label_box3_1.TabIndex = 46
        Me.Label_box3_1.Text = "저장폴더 1"
        Me.Label_box3_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DodgerBlue
        Me.ClientSize = New System.Drawing.Size(1850, 860)
        Me.Controls.Add(Me.GroupBox0)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " Network Auto Sync"
        Me.TransparencyKey = System.Drawing.Color.DimGray
        Me.GroupBox0.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel_box5_list.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel_box4_Move.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel_Foot.ResumeLayout(False)
        Me.Panel_Foot.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_box1_LOGO.ResumeLayout(False)
        CType(Me.PictureBox_LOGO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel_box2_Move.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Panel_box3_Move.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class

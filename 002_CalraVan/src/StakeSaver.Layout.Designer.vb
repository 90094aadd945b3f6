Partial Class StakeSaver
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StakeSaver))
        Me.txt_LeagueName = New System.Windows.Forms.Label()
        Me.btn_exit = New System.Windows.Forms.Button()
        Me.pnl_StakeSaver = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.cmb_selections = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_maxst = New System.Windows.Forms.TextBox()
        Me.txt_percent = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_odds1 = New System.Windows.Forms.TextBox()
        Me.lbl_odds1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txt_odds9 = New System.Windows.Forms.TextBox()
        Me.lbl_odds9 = New System.Windows.Forms.Label()
        Me.txt_odds8 = New System.Windows.Forms.TextBox()
        Me.lbl_odds8 = New System.Windows.Forms.Label()
        Me.txt_odds7 = New System.Windows.Forms.TextBox()
        Me.lbl_odds7 = New System.Windows.Forms.Label()
        Me.txt_odds6 = New System.Windows.Forms.TextBox()
        Me.lbl_odds6 = New System.Windows.Forms.Label()
        Me.txt_odds5 = New System.Windows.Forms.TextBox()
        Me.lbl_odds5 = New System.Windows.Forms.Label()
        Me.txt_odds4 = New System.Windows.Forms.TextBox()
        Me.lbl_odds4 = New System.Windows.Forms.Label()
        Me.txt_odds3 = New System.Windows.Forms.TextBox()
        Me.lbl_odds3 = New System.Windows.Forms.Label()
        Me.txt_odds2 = New System.Windows.Forms.TextBox()
        Me.lbl_odds2 = New System.Windows.Forms.Label()
        Me.lbl_underfold = New System.Windows.Forms.Label()
        Me.avg_retn = New System.Windows.Forms.TextBox()
        Me.lbl_overfold = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.min_retn = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.max_retn = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.all_retn = New System.Windows.Forms.TextBox()
        Me.txt_ufoldstake = New System.Windows.Forms.TextBox()
        Me.txt_topfoldstk = New System.Windows.Forms.TextBox()
        Me.lbl_underfoldstake = New System.Windows.Forms.Label()
        Me.lbl_topfoldstake = New System.Windows.Forms.Label()
        Me.coverwarn = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.dutchstk = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.res6 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.res4 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.res3 = New System.Windows.Forms.TextBox()
        Me.res5 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.res2 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.res1 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.stk6 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.stk4 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.stk3 = New System.Windows.Forms.TextBox()
        Me.stk5 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.stk2 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.stk1 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.txt_odds15 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txt_odds14 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txt_odds13 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.txt_odds12 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.txt_odds11 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.txt_odds10 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.txt_dcdrawreturn = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txt_dcwinreturn = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txt_dcreturn = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txt_dcdrawstake = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txt_dcwinstake = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txt_dcstake = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.txt_dcdrawodds = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txt_dcwinodds = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txt_dcodds = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txt_dctotalstake = New System.Windows.Forms.TextBox()
        Me.pnl_dutcher = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pnl_doublechance = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.pnl_StakeSaver.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.dutchstk.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.pnl_dutcher.SuspendLayout()
        Me.pnl_doublechance.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_LeagueName
        '
        Me.txt_LeagueName.AutoSize = True
        Me.txt_LeagueName.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LeagueName.Location = New System.Drawing.Point(3, 4)
        Me.txt_LeagueName.Name = "txt_LeagueName"
        Me.txt_LeagueName.Size = New System.Drawing.Size(239, 22)
        Me.txt_LeagueName.TabIndex = 14
        Me.txt_LeagueName.Text = "Accumulator StakeSaver"
        '
        'btn_exit
        '
        Me.btn_exit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_exit.Location = New System.Drawing.Point(876, 346)
        Me.btn_exit.Name = "btn_exit"
        Me.btn_exit.Size = New System.Drawing.Size(120, 23)
        Me.btn_exit.TabIndex = 18
        Me.btn_exit.Text = "Exit"
        Me.btn_exit.UseVisualStyleBackColor = True
        '
        'pnl_StakeSaver
        '
        Me.pnl_StakeSaver.Controls.Add(Me.Label5)
        Me.pnl_StakeSaver.Controls.Add(Me.Label1)
        Me.pnl_StakeSaver.Controls.Add(Me.txt_LeagueName)
        Me.pnl_StakeSaver.Location = New System.Drawing.Point(371, 5)
        Me.pnl_StakeSaver.Name = "pnl_StakeSaver"
        Me.pnl_StakeSaver.Size = New System.Drawing.Size(625, 119)
        Me.pnl_StakeSaver.TabIndex = 19
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(4, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(516, 14)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "You will lose around 5 or 6 units off the payout of a winning accumulator if you " & _
            "save 100% of your stake." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(611, 42)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.sstest1
        Me.PictureBox1.Location = New System.Drawing.Point(12, 5)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(353, 92)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'cmb_selections
        '
        Me.cmb_selections.BackColor = System.Drawing.Color.LemonChiffon
        Me.cmb_selections.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_selections.FormattingEnabled = True
        Me.cmb_selections.Items.AddRange(New Object() {"5", "6", "7", "8", "9"})
        Me.cmb_selections.Location = New System.Drawing.Point(76, 12)
        Me.cmb_selections.Name = "cmb_selections"
        Me.cmb_selections.Size = New System.Drawing.Size(46, 23)
        Me.cmb_selections.TabIndex = 20
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(11, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 14)
        Me.Label2.TabIndex = 21
        Me.Label2.Text = "Selections:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(149, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(62, 14)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "Total Stake:"
        '
        'txt_maxst
        '
        Me.txt_maxst.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_maxst.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_maxst.Location = New System.Drawing.Point(217, 12)
        Me.txt_maxst.Name = "txt_maxst"
        Me.txt_maxst.Size = New System.Drawing.Size(79, 21)
        Me.txt_maxst.TabIndex = 23
        '
        'txt_percent
        '
        Me.txt_percent.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_percent.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_percent.Location = New System.Drawing.Point(462, 12)
        Me.txt_percent.Name = "txt_percent"
        Me.txt_percent.Size = New System.Drawing.Size(79, 21)
        Me.txt_percent.TabIndex = 25
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(310, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(146, 14)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Percentage of stake to save:"
        '
        'txt_odds1
        '
        Me.txt_odds1.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_odds1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_odds1.Location = New System.Drawing.Point(75, 22)
        Me.txt_odds1.Name = "txt_odds1"
        Me.txt_odds1.Size = New System.Drawing.Size(79, 20)
        Me.txt_odds1.TabIndex = 27
        '
        'lbl_odds1
        '
        Me.lbl_odds1.AutoSize = True
        Me.lbl_odds1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_odds1.Location = New System.Drawing.Point(12, 25)
        Me.lbl_odds1.Name = "lbl_odds1"
        Me.lbl_odds1.Size = New System.Drawing.Size(63, 14)
        Me.lbl_odds1.TabIndex = 26
        Me.lbl_odds1.Text = "Selection 1:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button2)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.txt_odds9)
        Me.GroupBox1.Controls.Add(Me.lbl_odds9)
        Me.GroupBox1.Controls.Add(Me.txt_odds8)
        Me.GroupBox1.Controls.Add(Me.lbl_odds8)
        Me.GroupBox1.Controls.Add(Me.txt_odds7)
        Me.GroupBox1.Controls.Add(Me.lbl_odds7)
        Me.GroupBox1.Controls.Add(Me.txt_odds6)
        Me.GroupBox1.Controls.Add(Me.lbl_odds6)
        Me.GroupBox1.Controls.Add(Me.txt_odds5)
        Me.GroupBox1.Controls.Add(Me.lbl_odds5)
        Me.GroupBox1.Controls.Add(Me.txt_odds4)
        Me.GroupBox1.Controls.Add(Me.lbl_odds4)
        Me.GroupBox1.Controls.Add(Me.txt_odds3)
        Me.GroupBox1.Controls.Add(Me.lbl_odds3)
        Me.GroupBox1.Controls.Add(Me.txt_odds2)
        Me.GroupBox1.Controls.Add(Me.lbl_odds2)
        Me.GroupBox1.Controls.Add(Me.txt_odds1)
        Me.GroupBox1.Controls.Add(Me.lbl_odds1)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(534, 150)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Selection Odds (Decimal Only)"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(15, 109)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(79, 23)
        Me.Button2.TabIndex = 46
        Me.Button2.Text = "Clear"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(430, 109)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(79, 23)
        Me.Button1.TabIndex = 45
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txt_odds9
        '
        Me.txt_odds9.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_odds9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_odds9.Location = New System.Drawing.Point(430, 74)
        Me.txt_odds9.Name = "txt_odds9"
        Me.txt_odds9.Size = New System.Drawing.Size(79, 20)
        Me.txt_odds9.TabIndex = 43
        '
        'lbl_odds9
        '
        Me.lbl_odds9.AutoSize = True
        Me.lbl_odds9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_odds9.Location = New System.Drawing.Point(367, 77)
        Me.lbl_odds9.Name = "lbl_odds9"
        Me.lbl_odds9.Size = New System.Drawing.Size(63, 14)
        Me.lbl_odds9.TabIndex = 42
        Me.lbl_odds9.Text = "Selection 9:"
        '
        'txt_odds8
        '
        Me.txt_odds8.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_odds8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_odds8.Location = New System.Drawing.Point(430, 48)
        Me.txt_odds8.Name = "txt_odds8"
        Me.txt_odds8.Size = New System.Drawing.Size(79, 20)
        Me.txt_odds8.TabIndex = 41
        '
        'lbl_odds8
        '
        Me.lbl_odds8.AutoSize = True
        Me.lbl_odds8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_odds8.Location = New System.Drawing.Point(367, 51)
        Me.lbl_odds8.Name = "lbl_odds8"
        Me.lbl_odds8.Size = New System.Drawing.Size(63, 14)
        Me.lbl_odds8.TabIndex = 40
        Me.lbl_odds8.Text = "Selection 8:"
        '
        'txt_odds7
        '
        Me.txt_odds7.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_odds7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_odds7.Location = New System.Drawing.Point(430, 22)
        Me.txt_odds7.Name = "txt_odds7"
        Me.txt_odds7.Size = New System.Drawing.Size(79, 20)
        Me.txt_odds7.TabIndex = 39
        '
        'lbl_odds7
        '
        Me.lbl_odds7.AutoSize = True
        Me.lbl_odds7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_odds7.Location = New System.Drawing.Point(367, 25)
        Me.lbl_odds7.Name = "lbl_odds7"
        Me.lbl_odds7.Size = New System.Drawing.Size(63, 14)
        Me.lbl_odds7.TabIndex = 38
        Me.lbl_odds7.Text = "Selection 7:"
        '
        'txt_odds6
        '
        Me.txt_odds6.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_odds6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_odds6.Location = New System.Drawing.Point(251, 74)
        Me.txt_odds6.Name = "txt_odds6"
        Me.txt_odds6.Size = New System.Drawing.Size(79, 20)
        Me.txt_odds6.TabIndex = 37
        '
        'lbl_odds6
        '
        Me.lbl_odds6.AutoSize = True
        Me.lbl_odds6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_odds6.Location = New System.Drawing.Point(188, 77)
        Me.lbl_odds6.Name = "lbl_odds6"
        Me.lbl_odds6.Size = New System.Drawing.Size(63, 14)
        Me.lbl_odds6.TabIndex = 36
        Me.lbl_odds6.Text = "Selection 6:"
        '
        'txt_odds5
        '
        Me.txt_odds5.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_odds5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_odds5.Location = New System.Drawing.Point(251, 48)
        Me.txt_odds5.Name = "txt_odds5"
        Me.txt_odds5.Size = New System.Drawing.Size(79, 20)
        Me.txt_odds5.TabIndex = 35
        '
        'lbl_odds5
        '
        Me.lbl_odds5.AutoSize = True
        Me.lbl_odds5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_odds5.Location = New System.Drawing.Point(188, 51)
        Me.lbl_odds5.Name = "lbl_odds5"
        Me.lbl_odds5.Size = New System.Drawing.Size(63, 14)
        Me.lbl_odds5.TabIndex = 34
        Me.lbl_odds5.Text = "Selection 5:"
        '
        'txt_odds4
        '
        Me.txt_odds4.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_odds4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_odds4.Location = New System.Drawing.Point(251, 22)
        Me.txt_odds4.Name = "txt_odds4"
        Me.txt_odds4.Size = New System.Drawing.Size(79, 20)
        Me.txt_odds4.TabIndex = 33
        '
        'lbl_odds4
        '
        Me.lbl_odds4.AutoSize = True
        Me.lbl_odds4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_odds4.Location = New System.Drawing.Point(188, 25)
        Me.lbl_odds4.Name = "lbl_odds4"
        Me.lbl_odds4.Size = New System.Drawing.Size(63, 14)
        Me.lbl_odds4.TabIndex = 32
        Me.lbl_odds4.Text = "Selection 4:"
        '
        'txt_odds3
        '
        Me.txt_odds3.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_odds3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_odds3.Location = New System.Drawing.Point(75, 74)
        Me.txt_odds3.Name = "txt_odds3"
        Me.txt_odds3.Size = New System.Drawing.Size(79, 20)
        Me.txt_odds3.TabIndex = 31
        '
        'lbl_odds3
        '
        Me.lbl_odds3.AutoSize = True
        Me.lbl_odds3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_odds3.Location = New System.Drawing.Point(12, 77)
        Me.lbl_odds3.Name = "lbl_odds3"
        Me.lbl_odds3.Size = New System.Drawing.Size(63, 14)
        Me.lbl_odds3.TabIndex = 30
        Me.lbl_odds3.Text = "Selection 3:"
        '
        'txt_odds2
        '
        Me.txt_odds2.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_odds2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_odds2.Location = New System.Drawing.Point(75, 48)
        Me.txt_odds2.Name = "txt_odds2"
        Me.txt_odds2.Size = New System.Drawing.Size(79, 20)
        Me.txt_odds2.TabIndex = 29
        '
        'lbl_odds2
        '
        Me.lbl_odds2.AutoSize = True
        Me.lbl_odds2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_odds2.Location = New System.Drawing.Point(12, 51)
        Me.lbl_odds2.Name = "lbl_odds2"
        Me.lbl_odds2.Size = New System.Drawing.Size(63, 14)
        Me.lbl_odds2.TabIndex = 28
        Me.lbl_odds2.Text = "Selection 2:"
        '
        'lbl_underfold
        '
        Me.lbl_underfold.AutoSize = True
        Me.lbl_underfold.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_underfold.Location = New System.Drawing.Point(156, 63)
        Me.lbl_underfold.Name = "lbl_underfold"
        Me.lbl_underfold.Size = New System.Drawing.Size(107, 14)
        Me.lbl_underfold.TabIndex = 29
        Me.lbl_underfold.Text = "If 4 selections win"
        '
        'avg_retn
        '
        Me.avg_retn.BackColor = System.Drawing.Color.Azure
        Me.avg_retn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.avg_retn.Location = New System.Drawing.Point(171, 93)
        Me.avg_retn.Name = "avg_retn"
        Me.avg_retn.ReadOnly = True
        Me.avg_retn.Size = New System.Drawing.Size(79, 21)
        Me.avg_retn.TabIndex = 30
        '
        'lbl_overfold
        '
        Me.lbl_overfold.AutoSize = True
        Me.lbl_overfold.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_overfold.Location = New System.Drawing.Point(151, 121)
        Me.lbl_overfold.Name = "lbl_overfold"
        Me.lbl_overfold.Size = New System.Drawing.Size(122, 14)
        Me.lbl_overfold.TabIndex = 31
        Me.lbl_overfold.Text = "If all 6 selections win"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(162, 77)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(96, 14)
        Me.Label6.TabIndex = 32
        Me.Label6.Text = "Average Returned"
        '
        'min_retn
        '
        Me.min_retn.BackColor = System.Drawing.Color.Azure
        Me.min_retn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.min_retn.Location = New System.Drawing.Point(290, 93)
        Me.min_retn.Name = "min_retn"
        Me.min_retn.ReadOnly = True
        Me.min_retn.Size = New System.Drawing.Size(79, 21)
        Me.min_retn.TabIndex = 33
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(280, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 14)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Minimum Returned"
        '
        'max_retn
        '
        Me.max_retn.BackColor = System.Drawing.Color.Azure
        Me.max_retn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.max_retn.Location = New System.Drawing.Point(52, 93)
        Me.max_retn.Name = "max_retn"
        Me.max_retn.ReadOnly = True
        Me.max_retn.Size = New System.Drawing.Size(79, 21)
        Me.max_retn.TabIndex = 35
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(42, 77)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 14)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Maximum Returned"
        '
        'all_retn
        '
        Me.all_retn.BackColor = System.Drawing.Color.Azure
        Me.all_retn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.all_retn.Location = New System.Drawing.Point(171, 138)
        Me.all_retn.Name = "all_retn"
        Me.all_retn.ReadOnly = True
        Me.all_retn.Size = New System.Drawing.Size(79, 21)
        Me.all_retn.TabIndex = 37
        '
        'txt_ufoldstake
        '
        Me.txt_ufoldstake.BackColor = System.Drawing.Color.Azure
        Me.txt_ufoldstake.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_ufoldstake.Location = New System.Drawing.Point(98, 28)
        Me.txt_ufoldstake.Name = "txt_ufoldstake"
        Me.txt_ufoldstake.ReadOnly = True
        Me.txt_ufoldstake.Size = New System.Drawing.Size(67, 21)
        Me.txt_ufoldstake.TabIndex = 39
        '
        'txt_topfoldstk
        '
        Me.txt_topfoldstk.BackColor = System.Drawing.Color.Azure
        Me.txt_topfoldstk.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_topfoldstk.Location = New System.Drawing.Point(326, 28)
        Me.txt_topfoldstk.Name = "txt_topfoldstk"
        Me.txt_topfoldstk.ReadOnly = True
        Me.txt_topfoldstk.Size = New System.Drawing.Size(67, 21)
        Me.txt_topfoldstk.TabIndex = 40
        '
        'lbl_underfoldstake
        '
        Me.lbl_underfoldstake.AutoSize = True
        Me.lbl_underfoldstake.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_underfoldstake.Location = New System.Drawing.Point(9, 31)
        Me.lbl_underfoldstake.Name = "lbl_underfoldstake"
        Me.lbl_underfoldstake.Size = New System.Drawing.Size(86, 14)
        Me.lbl_underfoldstake.TabIndex = 41
        Me.lbl_underfoldstake.Text = "UnderFold Stake"
        '
        'lbl_topfoldstake
        '
        Me.lbl_topfoldstake.AutoSize = True
        Me.lbl_topfoldstake.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_topfoldstake.Location = New System.Drawing.Point(249, 31)
        Me.lbl_topfoldstake.Name = "lbl_topfoldstake"
        Me.lbl_topfoldstake.Size = New System.Drawing.Size(74, 14)
        Me.lbl_topfoldstake.TabIndex = 42
        Me.lbl_topfoldstake.Text = "TopFold Stake"
        '
        'coverwarn
        '
        Me.coverwarn.AutoSize = True
        Me.coverwarn.BackColor = System.Drawing.Color.Transparent
        Me.coverwarn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.coverwarn.ForeColor = System.Drawing.Color.Yellow
        Me.coverwarn.Location = New System.Drawing.Point(16, 327)
        Me.coverwarn.Name = "coverwarn"
        Me.coverwarn.Size = New System.Drawing.Size(0, 14)
        Me.coverwarn.TabIndex = 43
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.txt_ufoldstake)
        Me.GroupBox2.Controls.Add(Me.lbl_topfoldstake)
        Me.GroupBox2.Controls.Add(Me.all_retn)
        Me.GroupBox2.Controls.Add(Me.lbl_underfoldstake)
        Me.GroupBox2.Controls.Add(Me.lbl_overfold)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.min_retn)
        Me.GroupBox2.Controls.Add(Me.txt_topfoldstk)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.max_retn)
        Me.GroupBox2.Controls.Add(Me.lbl_underfold)
        Me.GroupBox2.Controls.Add(Me.avg_retn)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(564, 15)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(406, 178)
        Me.GroupBox2.TabIndex = 44
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Staking and Returns"
        Me.GroupBox2.Visible = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(167, 31)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(42, 14)
        Me.Label13.TabIndex = 42
        Me.Label13.Text = "per line"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 106)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(0, 0)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(984, 235)
        Me.TabControl1.TabIndex = 45
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.cmb_selections)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.txt_percent)
        Me.TabPage1.Controls.Add(Me.txt_maxst)
        Me.TabPage1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(976, 207)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Accumulator StakeSaver"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.dutchstk)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.Label31)
        Me.TabPage2.Controls.Add(Me.TextBox17)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Margin = New System.Windows.Forms.Padding(0)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(976, 207)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Dutching Calculator"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'dutchstk
        '
        Me.dutchstk.Controls.Add(Me.Label16)
        Me.dutchstk.Controls.Add(Me.Label19)
        Me.dutchstk.Controls.Add(Me.res6)
        Me.dutchstk.Controls.Add(Me.Label20)
        Me.dutchstk.Controls.Add(Me.res4)
        Me.dutchstk.Controls.Add(Me.Label21)
        Me.dutchstk.Controls.Add(Me.Label22)
        Me.dutchstk.Controls.Add(Me.res3)
        Me.dutchstk.Controls.Add(Me.res5)
        Me.dutchstk.Controls.Add(Me.Label23)
        Me.dutchstk.Controls.Add(Me.res2)
        Me.dutchstk.Controls.Add(Me.Label30)
        Me.dutchstk.Controls.Add(Me.res1)
        Me.dutchstk.Controls.Add(Me.Label18)
        Me.dutchstk.Controls.Add(Me.stk6)
        Me.dutchstk.Controls.Add(Me.Label17)
        Me.dutchstk.Controls.Add(Me.stk4)
        Me.dutchstk.Controls.Add(Me.Label15)
        Me.dutchstk.Controls.Add(Me.Label14)
        Me.dutchstk.Controls.Add(Me.stk3)
        Me.dutchstk.Controls.Add(Me.stk5)
        Me.dutchstk.Controls.Add(Me.Label12)
        Me.dutchstk.Controls.Add(Me.stk2)
        Me.dutchstk.Controls.Add(Me.Label9)
        Me.dutchstk.Controls.Add(Me.stk1)
        Me.dutchstk.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dutchstk.Location = New System.Drawing.Point(377, 16)
        Me.dutchstk.Name = "dutchstk"
        Me.dutchstk.Size = New System.Drawing.Size(592, 178)
        Me.dutchstk.TabIndex = 52
        Me.dutchstk.TabStop = False
        Me.dutchstk.Text = "Staking and Returns"
        Me.dutchstk.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(10, 152)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(0, 15)
        Me.Label16.TabIndex = 47
        Me.Label16.Visible = False
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(519, 100)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(46, 14)
        Me.Label19.TabIndex = 67
        Me.Label19.Text = "Result 6"
        '
        'res6
        '
        Me.res6.BackColor = System.Drawing.Color.Azure
        Me.res6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.res6.Location = New System.Drawing.Point(503, 118)
        Me.res6.Name = "res6"
        Me.res6.ReadOnly = True
        Me.res6.Size = New System.Drawing.Size(80, 21)
        Me.res6.TabIndex = 66
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(325, 100)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(46, 14)
        Me.Label20.TabIndex = 65
        Me.Label20.Text = "Result 4"
        '
        'res4
        '
        Me.res4.BackColor = System.Drawing.Color.Azure
        Me.res4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.res4.Location = New System.Drawing.Point(308, 118)
        Me.res4.Name = "res4"
        Me.res4.ReadOnly = True
        Me.res4.Size = New System.Drawing.Size(80, 21)
        Me.res4.TabIndex = 64
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(228, 100)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(46, 14)
        Me.Label21.TabIndex = 62
        Me.Label21.Text = "Result 3"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(424, 100)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(46, 14)
        Me.Label22.TabIndex = 63
        Me.Label22.Text = "Result 5"
        '
        'res3
        '
        Me.res3.BackColor = System.Drawing.Color.Azure
        Me.res3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.res3.Location = New System.Drawing.Point(211, 118)
        Me.res3.Name = "res3"
        Me.res3.ReadOnly = True
        Me.res3.Size = New System.Drawing.Size(80, 21)
        Me.res3.TabIndex = 60
        '
        'res5
        '
        Me.res5.BackColor = System.Drawing.Color.Azure
        Me.res5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.res5.Location = New System.Drawing.Point(407, 118)
        Me.res5.Name = "res5"
        Me.res5.ReadOnly = True
        Me.res5.Size = New System.Drawing.Size(80, 21)
        Me.res5.TabIndex = 61
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(128, 100)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(46, 14)
        Me.Label23.TabIndex = 59
        Me.Label23.Text = "Result 2"
        '
        'res2
        '
        Me.res2.BackColor = System.Drawing.Color.Azure
        Me.res2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.res2.Location = New System.Drawing.Point(110, 118)
        Me.res2.Name = "res2"
        Me.res2.ReadOnly = True
        Me.res2.Size = New System.Drawing.Size(80, 21)
        Me.res2.TabIndex = 58
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(27, 100)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(46, 14)
        Me.Label30.TabIndex = 57
        Me.Label30.Text = "Result 1"
        '
        'res1
        '
        Me.res1.BackColor = System.Drawing.Color.Azure
        Me.res1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.res1.Location = New System.Drawing.Point(10, 118)
        Me.res1.Name = "res1"
        Me.res1.ReadOnly = True
        Me.res1.Size = New System.Drawing.Size(79, 21)
        Me.res1.TabIndex = 56
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(519, 39)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 14)
        Me.Label18.TabIndex = 55
        Me.Label18.Text = "Stake 6"
        '
        'stk6
        '
        Me.stk6.BackColor = System.Drawing.Color.Azure
        Me.stk6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stk6.Location = New System.Drawing.Point(503, 57)
        Me.stk6.Name = "stk6"
        Me.stk6.ReadOnly = True
        Me.stk6.Size = New System.Drawing.Size(80, 21)
        Me.stk6.TabIndex = 54
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(325, 39)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(43, 14)
        Me.Label17.TabIndex = 53
        Me.Label17.Text = "Stake 4"
        '
        'stk4
        '
        Me.stk4.BackColor = System.Drawing.Color.Azure
        Me.stk4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stk4.Location = New System.Drawing.Point(308, 57)
        Me.stk4.Name = "stk4"
        Me.stk4.ReadOnly = True
        Me.stk4.Size = New System.Drawing.Size(80, 21)
        Me.stk4.TabIndex = 52
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(228, 39)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(43, 14)
        Me.Label15.TabIndex = 51
        Me.Label15.Text = "Stake 3"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(424, 39)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(43, 14)
        Me.Label14.TabIndex = 51
        Me.Label14.Text = "Stake 5"
        '
        'stk3
        '
        Me.stk3.BackColor = System.Drawing.Color.Azure
        Me.stk3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stk3.Location = New System.Drawing.Point(211, 57)
        Me.stk3.Name = "stk3"
        Me.stk3.ReadOnly = True
        Me.stk3.Size = New System.Drawing.Size(80, 21)
        Me.stk3.TabIndex = 50
        '
        'stk5
        '
        Me.stk5.BackColor = System.Drawing.Color.Azure
        Me.stk5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stk5.Location = New System.Drawing.Point(407, 57)
        Me.stk5.Name = "stk5"
        Me.stk5.ReadOnly = True
        Me.stk5.Size = New System.Drawing.Size(80, 21)
        Me.stk5.TabIndex = 50
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(128, 39)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(43, 14)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "Stake 2"
        '
        'stk2
        '
        Me.stk2.BackColor = System.Drawing.Color.Azure
        Me.stk2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stk2.Location = New System.Drawing.Point(110, 57)
        Me.stk2.Name = "stk2"
        Me.stk2.ReadOnly = True
        Me.stk2.Size = New System.Drawing.Size(80, 21)
        Me.stk2.TabIndex = 48
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(27, 39)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(43, 14)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "Stake 1"
        '
        'stk1
        '
        Me.stk1.BackColor = System.Drawing.Color.Azure
        Me.stk1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.stk1.Location = New System.Drawing.Point(10, 57)
        Me.stk1.Name = "stk1"
        Me.stk1.ReadOnly = True
        Me.stk1.Size = New System.Drawing.Size(79, 21)
        Me.stk1.TabIndex = 35
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.txt_odds15)
        Me.GroupBox4.Controls.Add(Me.Label24)
        Me.GroupBox4.Controls.Add(Me.txt_odds14)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.txt_odds13)
        Me.GroupBox4.Controls.Add(Me.Label26)
        Me.GroupBox4.Controls.Add(Me.txt_odds12)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Controls.Add(Me.txt_odds11)
        Me.GroupBox4.Controls.Add(Me.Label28)
        Me.GroupBox4.Controls.Add(Me.txt_odds10)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(6, 43)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(352, 150)
        Me.GroupBox4.TabIndex = 51
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Selection Odds (Decimal Only)"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(15, 109)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(79, 23)
        Me.Button3.TabIndex = 46
        Me.Button3.Text = "Clear"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(251, 110)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(79, 23)
        Me.Button4.TabIndex = 45
        Me.Button4.Text = "Calculate"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'txt_odds15
        '
        Me.txt_odds15.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_odds15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_odds15.Location = New System.Drawing.Point(251, 74)
        Me.txt_odds15.Name = "txt_odds15"
        Me.txt_odds15.Size = New System.Drawing.Size(79, 20)
        Me.txt_odds15.TabIndex = 37
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(188, 77)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(63, 14)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "Selection 6:"
        '
        'txt_odds14
        '
        Me.txt_odds14.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_odds14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_odds14.Location = New System.Drawing.Point(251, 48)
        Me.txt_odds14.Name = "txt_odds14"
        Me.txt_odds14.Size = New System.Drawing.Size(79, 20)
        Me.txt_odds14.TabIndex = 35
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(188, 51)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(63, 14)
        Me.Label25.TabIndex = 34
        Me.Label25.Text = "Selection 5:"
        '
        'txt_odds13
        '
        Me.txt_odds13.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_odds13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_odds13.Location = New System.Drawing.Point(251, 22)
        Me.txt_odds13.Name = "txt_odds13"
        Me.txt_odds13.Size = New System.Drawing.Size(79, 20)
        Me.txt_odds13.TabIndex = 33
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(188, 25)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(63, 14)
        Me.Label26.TabIndex = 32
        Me.Label26.Text = "Selection 4:"
        '
        'txt_odds12
        '
        Me.txt_odds12.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_odds12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_odds12.Location = New System.Drawing.Point(75, 74)
        Me.txt_odds12.Name = "txt_odds12"
        Me.txt_odds12.Size = New System.Drawing.Size(79, 20)
        Me.txt_odds12.TabIndex = 31
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(12, 77)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(63, 14)
        Me.Label27.TabIndex = 30
        Me.Label27.Text = "Selection 3:"
        '
        'txt_odds11
        '
        Me.txt_odds11.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_odds11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_odds11.Location = New System.Drawing.Point(75, 48)
        Me.txt_odds11.Name = "txt_odds11"
        Me.txt_odds11.Size = New System.Drawing.Size(79, 20)
        Me.txt_odds11.TabIndex = 29
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(12, 51)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(63, 14)
        Me.Label28.TabIndex = 28
        Me.Label28.Text = "Selection 2:"
        '
        'txt_odds10
        '
        Me.txt_odds10.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_odds10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_odds10.Location = New System.Drawing.Point(75, 22)
        Me.txt_odds10.Name = "txt_odds10"
        Me.txt_odds10.Size = New System.Drawing.Size(79, 20)
        Me.txt_odds10.TabIndex = 27
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(12, 25)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(63, 14)
        Me.Label29.TabIndex = 26
        Me.Label29.Text = "Selection 1:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(13, 17)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(62, 14)
        Me.Label31.TabIndex = 47
        Me.Label31.Text = "Total Stake:"
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.LemonChiffon
        Me.TextBox17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(81, 13)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(79, 21)
        Me.TextBox17.TabIndex = 48
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.GroupBox5)
        Me.TabPage3.Controls.Add(Me.GroupBox3)
        Me.TabPage3.Controls.Add(Me.Label40)
        Me.TabPage3.Controls.Add(Me.txt_dctotalstake)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(976, 207)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Double Chance Calculator"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label44)
        Me.GroupBox5.Controls.Add(Me.txt_dcdrawreturn)
        Me.GroupBox5.Controls.Add(Me.Label46)
        Me.GroupBox5.Controls.Add(Me.txt_dcwinreturn)
        Me.GroupBox5.Controls.Add(Me.Label47)
        Me.GroupBox5.Controls.Add(Me.txt_dcreturn)
        Me.GroupBox5.Controls.Add(Me.Label50)
        Me.GroupBox5.Controls.Add(Me.txt_dcdrawstake)
        Me.GroupBox5.Controls.Add(Me.Label52)
        Me.GroupBox5.Controls.Add(Me.txt_dcwinstake)
        Me.GroupBox5.Controls.Add(Me.Label53)
        Me.GroupBox5.Controls.Add(Me.txt_dcstake)
        Me.GroupBox5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(377, 16)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(592, 178)
        Me.GroupBox5.TabIndex = 55
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Staking and Returns"
        Me.GroupBox5.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Red
        Me.Label41.Location = New System.Drawing.Point(10, 152)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(0, 15)
        Me.Label41.TabIndex = 47
        Me.Label41.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(404, 100)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(69, 14)
        Me.Label44.TabIndex = 62
        Me.Label44.Text = "Draw Return"
        '
        'txt_dcdrawreturn
        '
        Me.txt_dcdrawreturn.BackColor = System.Drawing.Color.Azure
        Me.txt_dcdrawreturn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_dcdrawreturn.Location = New System.Drawing.Point(398, 118)
        Me.txt_dcdrawreturn.Name = "txt_dcdrawreturn"
        Me.txt_dcdrawreturn.ReadOnly = True
        Me.txt_dcdrawreturn.Size = New System.Drawing.Size(80, 21)
        Me.txt_dcdrawreturn.TabIndex = 60
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(307, 100)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(60, 14)
        Me.Label46.TabIndex = 59
        Me.Label46.Text = "Win Return"
        '
        'txt_dcwinreturn
        '
        Me.txt_dcwinreturn.BackColor = System.Drawing.Color.Azure
        Me.txt_dcwinreturn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_dcwinreturn.Location = New System.Drawing.Point(297, 118)
        Me.txt_dcwinreturn.Name = "txt_dcwinreturn"
        Me.txt_dcwinreturn.ReadOnly = True
        Me.txt_dcwinreturn.Size = New System.Drawing.Size(80, 21)
        Me.txt_dcwinreturn.TabIndex = 58
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(101, 100)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(115, 14)
        Me.Label47.TabIndex = 57
        Me.Label47.Text = "Double Chance Return"
        '
        'txt_dcreturn
        '
        Me.txt_dcreturn.BackColor = System.Drawing.Color.Azure
        Me.txt_dcreturn.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_dcreturn.Location = New System.Drawing.Point(116, 118)
        Me.txt_dcreturn.Name = "txt_dcreturn"
        Me.txt_dcreturn.ReadOnly = True
        Me.txt_dcreturn.Size = New System.Drawing.Size(79, 21)
        Me.txt_dcreturn.TabIndex = 56
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.Location = New System.Drawing.Point(406, 39)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(64, 14)
        Me.Label50.TabIndex = 51
        Me.Label50.Text = "Draw Stake"
        '
        'txt_dcdrawstake
        '
        Me.txt_dcdrawstake.BackColor = System.Drawing.Color.Azure
        Me.txt_dcdrawstake.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_dcdrawstake.Location = New System.Drawing.Point(398, 57)
        Me.txt_dcdrawstake.Name = "txt_dcdrawstake"
        Me.txt_dcdrawstake.ReadOnly = True
        Me.txt_dcdrawstake.Size = New System.Drawing.Size(80, 21)
        Me.txt_dcdrawstake.TabIndex = 50
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(310, 39)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(55, 14)
        Me.Label52.TabIndex = 49
        Me.Label52.Text = "Win Stake"
        '
        'txt_dcwinstake
        '
        Me.txt_dcwinstake.BackColor = System.Drawing.Color.Azure
        Me.txt_dcwinstake.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_dcwinstake.Location = New System.Drawing.Point(297, 57)
        Me.txt_dcwinstake.Name = "txt_dcwinstake"
        Me.txt_dcwinstake.ReadOnly = True
        Me.txt_dcwinstake.Size = New System.Drawing.Size(80, 21)
        Me.txt_dcwinstake.TabIndex = 48
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(103, 39)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(110, 14)
        Me.Label53.TabIndex = 47
        Me.Label53.Text = "Double Chance Stake"
        '
        'txt_dcstake
        '
        Me.txt_dcstake.BackColor = System.Drawing.Color.Azure
        Me.txt_dcstake.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_dcstake.Location = New System.Drawing.Point(116, 57)
        Me.txt_dcstake.Name = "txt_dcstake"
        Me.txt_dcstake.ReadOnly = True
        Me.txt_dcstake.Size = New System.Drawing.Size(79, 21)
        Me.txt_dcstake.TabIndex = 35
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.Button6)
        Me.GroupBox3.Controls.Add(Me.txt_dcdrawodds)
        Me.GroupBox3.Controls.Add(Me.Label37)
        Me.GroupBox3.Controls.Add(Me.txt_dcwinodds)
        Me.GroupBox3.Controls.Add(Me.Label38)
        Me.GroupBox3.Controls.Add(Me.txt_dcodds)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 43)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(352, 150)
        Me.GroupBox3.TabIndex = 54
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Selection Odds (Decimal Only)"
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(15, 109)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(79, 23)
        Me.Button5.TabIndex = 46
        Me.Button5.Text = "Clear"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(251, 110)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(79, 23)
        Me.Button6.TabIndex = 45
        Me.Button6.Text = "Calculate"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'txt_dcdrawodds
        '
        Me.txt_dcdrawodds.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_dcdrawodds.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_dcdrawodds.Location = New System.Drawing.Point(132, 74)
        Me.txt_dcdrawodds.Name = "txt_dcdrawodds"
        Me.txt_dcdrawodds.Size = New System.Drawing.Size(79, 20)
        Me.txt_dcdrawodds.TabIndex = 31
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(63, 77)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(66, 14)
        Me.Label37.TabIndex = 30
        Me.Label37.Text = "Draw Odds:"
        '
        'txt_dcwinodds
        '
        Me.txt_dcwinodds.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_dcwinodds.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_dcwinodds.Location = New System.Drawing.Point(132, 48)
        Me.txt_dcwinodds.Name = "txt_dcwinodds"
        Me.txt_dcwinodds.Size = New System.Drawing.Size(79, 20)
        Me.txt_dcwinodds.TabIndex = 29
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(72, 51)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(57, 14)
        Me.Label38.TabIndex = 28
        Me.Label38.Text = "Win Odds:"
        '
        'txt_dcodds
        '
        Me.txt_dcodds.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_dcodds.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_dcodds.Location = New System.Drawing.Point(132, 22)
        Me.txt_dcodds.Name = "txt_dcodds"
        Me.txt_dcodds.Size = New System.Drawing.Size(79, 20)
        Me.txt_dcodds.TabIndex = 27
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(17, 25)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(112, 14)
        Me.Label39.TabIndex = 26
        Me.Label39.Text = "Double Chance Odds:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(13, 17)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(62, 14)
        Me.Label40.TabIndex = 52
        Me.Label40.Text = "Total Stake:"
        '
        'txt_dctotalstake
        '
        Me.txt_dctotalstake.BackColor = System.Drawing.Color.LemonChiffon
        Me.txt_dctotalstake.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_dctotalstake.Location = New System.Drawing.Point(81, 13)
        Me.txt_dctotalstake.Name = "txt_dctotalstake"
        Me.txt_dctotalstake.Size = New System.Drawing.Size(79, 21)
        Me.txt_dctotalstake.TabIndex = 53
        '
        'pnl_dutcher
        '
        Me.pnl_dutcher.Controls.Add(Me.Label10)
        Me.pnl_dutcher.Controls.Add(Me.Label11)
        Me.pnl_dutcher.Location = New System.Drawing.Point(371, 5)
        Me.pnl_dutcher.Name = "pnl_dutcher"
        Me.pnl_dutcher.Size = New System.Drawing.Size(625, 82)
        Me.pnl_dutcher.TabIndex = 20
        Me.pnl_dutcher.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(598, 42)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = resources.GetString("Label10.Text")
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(194, 22)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Dutching Calculator"
        '
        'pnl_doublechance
        '
        Me.pnl_doublechance.Controls.Add(Me.Label32)
        Me.pnl_doublechance.Controls.Add(Me.Label33)
        Me.pnl_doublechance.Location = New System.Drawing.Point(371, 5)
        Me.pnl_doublechance.Name = "pnl_doublechance"
        Me.pnl_doublechance.Size = New System.Drawing.Size(625, 98)
        Me.pnl_doublechance.TabIndex = 21
        Me.pnl_doublechance.Visible = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(4, 26)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(592, 84)
        Me.Label32.TabIndex = 15
        Me.Label32.Text = resources.GetString("Label32.Text")
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(3, 4)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(252, 22)
        Me.Label33.TabIndex = 14
        Me.Label33.Text = "Double Chance Calculator"
        '
        'StakeSaver
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1008, 381)
        Me.Controls.Add(Me.pnl_doublechance)
        Me.Controls.Add(Me.pnl_dutcher)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.coverwarn)
        Me.Controls.Add(Me.pnl_StakeSaver)
        Me.Controls.Add(Me.btn_exit)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 576)
        Me.MinimizeBox = False
        Me.Name = "StakeSaver"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CalraVan - Accumulator StakeSaver"
        Me.pnl_StakeSaver.ResumeLayout(False)
        Me.pnl_StakeSaver.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.dutchstk.ResumeLayout(False)
        Me.dutchstk.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.pnl_dutcher.ResumeLayout(False)
        Me.pnl_dutcher.PerformLayout()
        Me.pnl_doublechance.ResumeLayout(False)
        Me.pnl_doublechance.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class

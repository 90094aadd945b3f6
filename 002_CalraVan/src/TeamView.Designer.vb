<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TeamView
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TeamView))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txt_LeagueName = New System.Windows.Forms.Label()
        Me.lbl_teamName = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txt_HomeScored3 = New System.Windows.Forms.TextBox()
        Me.txt_HomeScored2 = New System.Windows.Forms.TextBox()
        Me.txt_HomeScored1 = New System.Windows.Forms.TextBox()
        Me.txt_homeBehind = New System.Windows.Forms.TextBox()
        Me.txt_HomeAhead = New System.Windows.Forms.TextBox()
        Me.txt_homeForm = New System.Windows.Forms.TextBox()
        Me.txt_HomeCPG = New System.Windows.Forms.TextBox()
        Me.txt_HomeSPG = New System.Windows.Forms.TextBox()
        Me.txt_HomePPG = New System.Windows.Forms.TextBox()
        Me.txt_homeFailed = New System.Windows.Forms.TextBox()
        Me.txt_homeOver25 = New System.Windows.Forms.TextBox()
        Me.txt_homeLost = New System.Windows.Forms.TextBox()
        Me.txt_homeDrawn = New System.Windows.Forms.TextBox()
        Me.txt_homeWon = New System.Windows.Forms.TextBox()
        Me.txt_HomeGames = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txt_AwayScored3 = New System.Windows.Forms.TextBox()
        Me.txt_AwayScored2 = New System.Windows.Forms.TextBox()
        Me.txt_AwayScored1 = New System.Windows.Forms.TextBox()
        Me.txt_AwayBehind = New System.Windows.Forms.TextBox()
        Me.txt_AwayAhead = New System.Windows.Forms.TextBox()
        Me.txt_awayForm = New System.Windows.Forms.TextBox()
        Me.txt_AwayCPG = New System.Windows.Forms.TextBox()
        Me.txt_AwaySPG = New System.Windows.Forms.TextBox()
        Me.txt_AwayPPG = New System.Windows.Forms.TextBox()
        Me.txt_awayFailed = New System.Windows.Forms.TextBox()
        Me.txt_awayOver25 = New System.Windows.Forms.TextBox()
        Me.txt_awayLost = New System.Windows.Forms.TextBox()
        Me.txt_awayDrawn = New System.Windows.Forms.TextBox()
        Me.txt_awayWon = New System.Windows.Forms.TextBox()
        Me.txt_AwayGames = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.txt_AllScored3 = New System.Windows.Forms.TextBox()
        Me.txt_AllScored2 = New System.Windows.Forms.TextBox()
        Me.txt_AllScored1 = New System.Windows.Forms.TextBox()
        Me.txt_AllBehind = New System.Windows.Forms.TextBox()
        Me.txt_AllAhead = New System.Windows.Forms.TextBox()
        Me.txt_allForm = New System.Windows.Forms.TextBox()
        Me.txt_AllCPG = New System.Windows.Forms.TextBox()
        Me.txt_AllSPG = New System.Windows.Forms.TextBox()
        Me.txt_AllPPG = New System.Windows.Forms.TextBox()
        Me.txt_allFailed = New System.Windows.Forms.TextBox()
        Me.txt_allOver25 = New System.Windows.Forms.TextBox()
        Me.txt_allLost = New System.Windows.Forms.TextBox()
        Me.txt_allDrawn = New System.Windows.Forms.TextBox()
        Me.txt_allWon = New System.Windows.Forms.TextBox()
        Me.txt_AllGames = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.pnl_statistics = New System.Windows.Forms.Panel()
        Me.pnl_matchrecord = New System.Windows.Forms.Panel()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.MatchDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Opponent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Score = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ratings = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Performance = New System.Windows.Forms.DataGridViewImageColumn()
        Me.lgeflag = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.pnl_statistics.SuspendLayout()
        Me.pnl_matchrecord.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lgeflag, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(272, 459)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(131, 34)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.lgeflag)
        Me.Panel1.Controls.Add(Me.txt_LeagueName)
        Me.Panel1.Controls.Add(Me.lbl_teamName)
        Me.Panel1.Location = New System.Drawing.Point(-24, -5)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(480, 54)
        Me.Panel1.TabIndex = 2
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(295, 11)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 34)
        Me.Button2.TabIndex = 22
        Me.Button2.Text = "Previous Matches"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txt_LeagueName
        '
        Me.txt_LeagueName.AutoSize = True
        Me.txt_LeagueName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LeagueName.ForeColor = System.Drawing.Color.Black
        Me.txt_LeagueName.Location = New System.Drawing.Point(54, 31)
        Me.txt_LeagueName.Name = "txt_LeagueName"
        Me.txt_LeagueName.Size = New System.Drawing.Size(150, 14)
        Me.txt_LeagueName.TabIndex = 1
        Me.txt_LeagueName.Text = "English League Championship"
        '
        'lbl_teamName
        '
        Me.lbl_teamName.AutoSize = True
        Me.lbl_teamName.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_teamName.ForeColor = System.Drawing.Color.Black
        Me.lbl_teamName.Location = New System.Drawing.Point(29, 9)
        Me.lbl_teamName.Name = "lbl_teamName"
        Me.lbl_teamName.Size = New System.Drawing.Size(232, 22)
        Me.lbl_teamName.TabIndex = 0
        Me.lbl_teamName.Text = "Hampton and Richmond"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txt_HomeScored3)
        Me.GroupBox1.Controls.Add(Me.txt_HomeScored2)
        Me.GroupBox1.Controls.Add(Me.txt_HomeScored1)
        Me.GroupBox1.Controls.Add(Me.txt_homeBehind)
        Me.GroupBox1.Controls.Add(Me.txt_HomeAhead)
        Me.GroupBox1.Controls.Add(Me.txt_homeForm)
        Me.GroupBox1.Controls.Add(Me.txt_HomeCPG)
        Me.GroupBox1.Controls.Add(Me.txt_HomeSPG)
        Me.GroupBox1.Controls.Add(Me.txt_HomePPG)
        Me.GroupBox1.Controls.Add(Me.txt_homeFailed)
        Me.GroupBox1.Controls.Add(Me.txt_homeOver25)
        Me.GroupBox1.Controls.Add(Me.txt_homeLost)
        Me.GroupBox1.Controls.Add(Me.txt_homeDrawn)
        Me.GroupBox1.Controls.Add(Me.txt_homeWon)
        Me.GroupBox1.Controls.Add(Me.txt_HomeGames)
        Me.GroupBox1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(113, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(90, 375)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Home"
        '
        'txt_HomeScored3
        '
        Me.txt_HomeScored3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_HomeScored3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_HomeScored3.Location = New System.Drawing.Point(13, 346)
        Me.txt_HomeScored3.Name = "txt_HomeScored3"
        Me.txt_HomeScored3.ReadOnly = True
        Me.txt_HomeScored3.Size = New System.Drawing.Size(62, 20)
        Me.txt_HomeScored3.TabIndex = 14
        Me.txt_HomeScored3.Text = "0/20"
        Me.txt_HomeScored3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_HomeScored2
        '
        Me.txt_HomeScored2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_HomeScored2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_HomeScored2.Location = New System.Drawing.Point(13, 323)
        Me.txt_HomeScored2.Name = "txt_HomeScored2"
        Me.txt_HomeScored2.ReadOnly = True
        Me.txt_HomeScored2.Size = New System.Drawing.Size(62, 20)
        Me.txt_HomeScored2.TabIndex = 13
        Me.txt_HomeScored2.Text = "15/30"
        Me.txt_HomeScored2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_HomeScored1
        '
        Me.txt_HomeScored1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_HomeScored1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_HomeScored1.Location = New System.Drawing.Point(13, 300)
        Me.txt_HomeScored1.Name = "txt_HomeScored1"
        Me.txt_HomeScored1.ReadOnly = True
        Me.txt_HomeScored1.Size = New System.Drawing.Size(62, 20)
        Me.txt_HomeScored1.TabIndex = 12
        Me.txt_HomeScored1.Text = "WDWLL"
        Me.txt_HomeScored1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_homeBehind
        '
        Me.txt_homeBehind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_homeBehind.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_homeBehind.Location = New System.Drawing.Point(13, 276)
        Me.txt_homeBehind.Name = "txt_homeBehind"
        Me.txt_homeBehind.ReadOnly = True
        Me.txt_homeBehind.Size = New System.Drawing.Size(62, 20)
        Me.txt_homeBehind.TabIndex = 11
        Me.txt_homeBehind.Text = "0/20"
        Me.txt_homeBehind.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_HomeAhead
        '
        Me.txt_HomeAhead.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_HomeAhead.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_HomeAhead.Location = New System.Drawing.Point(13, 253)
        Me.txt_HomeAhead.Name = "txt_HomeAhead"
        Me.txt_HomeAhead.ReadOnly = True
        Me.txt_HomeAhead.Size = New System.Drawing.Size(62, 20)
        Me.txt_HomeAhead.TabIndex = 10
        Me.txt_HomeAhead.Text = "15/30"
        Me.txt_HomeAhead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_homeForm
        '
        Me.txt_homeForm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_homeForm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_homeForm.Location = New System.Drawing.Point(13, 230)
        Me.txt_homeForm.Name = "txt_homeForm"
        Me.txt_homeForm.ReadOnly = True
        Me.txt_homeForm.Size = New System.Drawing.Size(62, 20)
        Me.txt_homeForm.TabIndex = 9
        Me.txt_homeForm.Text = "WDWLL"
        Me.txt_homeForm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_HomeCPG
        '
        Me.txt_HomeCPG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_HomeCPG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_HomeCPG.Location = New System.Drawing.Point(13, 207)
        Me.txt_HomeCPG.Name = "txt_HomeCPG"
        Me.txt_HomeCPG.ReadOnly = True
        Me.txt_HomeCPG.Size = New System.Drawing.Size(62, 20)
        Me.txt_HomeCPG.TabIndex = 8
        Me.txt_HomeCPG.Text = "1.32"
        Me.txt_HomeCPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_HomeSPG
        '
        Me.txt_HomeSPG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_HomeSPG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_HomeSPG.Location = New System.Drawing.Point(13, 184)
        Me.txt_HomeSPG.Name = "txt_HomeSPG"
        Me.txt_HomeSPG.ReadOnly = True
        Me.txt_HomeSPG.Size = New System.Drawing.Size(62, 20)
        Me.txt_HomeSPG.TabIndex = 7
        Me.txt_HomeSPG.Text = "14"
        Me.txt_HomeSPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_HomePPG
        '
        Me.txt_HomePPG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_HomePPG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_HomePPG.Location = New System.Drawing.Point(13, 161)
        Me.txt_HomePPG.Name = "txt_HomePPG"
        Me.txt_HomePPG.ReadOnly = True
        Me.txt_HomePPG.Size = New System.Drawing.Size(62, 20)
        Me.txt_HomePPG.TabIndex = 6
        Me.txt_HomePPG.Text = "14"
        Me.txt_HomePPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_homeFailed
        '
        Me.txt_homeFailed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_homeFailed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_homeFailed.Location = New System.Drawing.Point(13, 138)
        Me.txt_homeFailed.Name = "txt_homeFailed"
        Me.txt_homeFailed.ReadOnly = True
        Me.txt_homeFailed.Size = New System.Drawing.Size(62, 20)
        Me.txt_homeFailed.TabIndex = 5
        Me.txt_homeFailed.Text = "48.29%"
        Me.txt_homeFailed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_homeOver25
        '
        Me.txt_homeOver25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_homeOver25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_homeOver25.Location = New System.Drawing.Point(13, 115)
        Me.txt_homeOver25.Name = "txt_homeOver25"
        Me.txt_homeOver25.ReadOnly = True
        Me.txt_homeOver25.Size = New System.Drawing.Size(62, 20)
        Me.txt_homeOver25.TabIndex = 4
        Me.txt_homeOver25.Text = "14"
        Me.txt_homeOver25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_homeLost
        '
        Me.txt_homeLost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_homeLost.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_homeLost.Location = New System.Drawing.Point(13, 92)
        Me.txt_homeLost.Name = "txt_homeLost"
        Me.txt_homeLost.ReadOnly = True
        Me.txt_homeLost.Size = New System.Drawing.Size(62, 20)
        Me.txt_homeLost.TabIndex = 3
        Me.txt_homeLost.Text = "14"
        Me.txt_homeLost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_homeDrawn
        '
        Me.txt_homeDrawn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_homeDrawn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_homeDrawn.Location = New System.Drawing.Point(13, 69)
        Me.txt_homeDrawn.Name = "txt_homeDrawn"
        Me.txt_homeDrawn.ReadOnly = True
        Me.txt_homeDrawn.Size = New System.Drawing.Size(62, 20)
        Me.txt_homeDrawn.TabIndex = 2
        Me.txt_homeDrawn.Text = "14"
        Me.txt_homeDrawn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_homeWon
        '
        Me.txt_homeWon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_homeWon.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_homeWon.Location = New System.Drawing.Point(13, 46)
        Me.txt_homeWon.Name = "txt_homeWon"
        Me.txt_homeWon.ReadOnly = True
        Me.txt_homeWon.Size = New System.Drawing.Size(62, 20)
        Me.txt_homeWon.TabIndex = 1
        Me.txt_homeWon.Text = "14"
        Me.txt_homeWon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_HomeGames
        '
        Me.txt_HomeGames.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_HomeGames.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_HomeGames.Location = New System.Drawing.Point(13, 23)
        Me.txt_HomeGames.Name = "txt_HomeGames"
        Me.txt_HomeGames.ReadOnly = True
        Me.txt_HomeGames.Size = New System.Drawing.Size(62, 20)
        Me.txt_HomeGames.TabIndex = 0
        Me.txt_HomeGames.Text = "14"
        Me.txt_HomeGames.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txt_AwayScored3)
        Me.GroupBox2.Controls.Add(Me.txt_AwayScored2)
        Me.GroupBox2.Controls.Add(Me.txt_AwayScored1)
        Me.GroupBox2.Controls.Add(Me.txt_AwayBehind)
        Me.GroupBox2.Controls.Add(Me.txt_AwayAhead)
        Me.GroupBox2.Controls.Add(Me.txt_awayForm)
        Me.GroupBox2.Controls.Add(Me.txt_AwayCPG)
        Me.GroupBox2.Controls.Add(Me.txt_AwaySPG)
        Me.GroupBox2.Controls.Add(Me.txt_AwayPPG)
        Me.GroupBox2.Controls.Add(Me.txt_awayFailed)
        Me.GroupBox2.Controls.Add(Me.txt_awayOver25)
        Me.GroupBox2.Controls.Add(Me.txt_awayLost)
        Me.GroupBox2.Controls.Add(Me.txt_awayDrawn)
        Me.GroupBox2.Controls.Add(Me.txt_awayWon)
        Me.GroupBox2.Controls.Add(Me.txt_AwayGames)
        Me.GroupBox2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(209, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(90, 375)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Away"
        '
        'txt_AwayScored3
        '
        Me.txt_AwayScored3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AwayScored3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AwayScored3.Location = New System.Drawing.Point(13, 346)
        Me.txt_AwayScored3.Name = "txt_AwayScored3"
        Me.txt_AwayScored3.ReadOnly = True
        Me.txt_AwayScored3.Size = New System.Drawing.Size(62, 20)
        Me.txt_AwayScored3.TabIndex = 26
        Me.txt_AwayScored3.Text = "14"
        Me.txt_AwayScored3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AwayScored2
        '
        Me.txt_AwayScored2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AwayScored2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AwayScored2.Location = New System.Drawing.Point(13, 323)
        Me.txt_AwayScored2.Name = "txt_AwayScored2"
        Me.txt_AwayScored2.ReadOnly = True
        Me.txt_AwayScored2.Size = New System.Drawing.Size(62, 20)
        Me.txt_AwayScored2.TabIndex = 25
        Me.txt_AwayScored2.Text = "14"
        Me.txt_AwayScored2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AwayScored1
        '
        Me.txt_AwayScored1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AwayScored1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AwayScored1.Location = New System.Drawing.Point(13, 300)
        Me.txt_AwayScored1.Name = "txt_AwayScored1"
        Me.txt_AwayScored1.ReadOnly = True
        Me.txt_AwayScored1.Size = New System.Drawing.Size(62, 20)
        Me.txt_AwayScored1.TabIndex = 24
        Me.txt_AwayScored1.Text = "WDWLL"
        Me.txt_AwayScored1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AwayBehind
        '
        Me.txt_AwayBehind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AwayBehind.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AwayBehind.Location = New System.Drawing.Point(13, 276)
        Me.txt_AwayBehind.Name = "txt_AwayBehind"
        Me.txt_AwayBehind.ReadOnly = True
        Me.txt_AwayBehind.Size = New System.Drawing.Size(62, 20)
        Me.txt_AwayBehind.TabIndex = 23
        Me.txt_AwayBehind.Text = "14"
        Me.txt_AwayBehind.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AwayAhead
        '
        Me.txt_AwayAhead.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AwayAhead.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AwayAhead.Location = New System.Drawing.Point(13, 253)
        Me.txt_AwayAhead.Name = "txt_AwayAhead"
        Me.txt_AwayAhead.ReadOnly = True
        Me.txt_AwayAhead.Size = New System.Drawing.Size(62, 20)
        Me.txt_AwayAhead.TabIndex = 22
        Me.txt_AwayAhead.Text = "14"
        Me.txt_AwayAhead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_awayForm
        '
        Me.txt_awayForm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_awayForm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_awayForm.Location = New System.Drawing.Point(13, 230)
        Me.txt_awayForm.Name = "txt_awayForm"
        Me.txt_awayForm.ReadOnly = True
        Me.txt_awayForm.Size = New System.Drawing.Size(62, 20)
        Me.txt_awayForm.TabIndex = 21
        Me.txt_awayForm.Text = "WDWLL"
        Me.txt_awayForm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AwayCPG
        '
        Me.txt_AwayCPG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AwayCPG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AwayCPG.Location = New System.Drawing.Point(13, 207)
        Me.txt_AwayCPG.Name = "txt_AwayCPG"
        Me.txt_AwayCPG.ReadOnly = True
        Me.txt_AwayCPG.Size = New System.Drawing.Size(62, 20)
        Me.txt_AwayCPG.TabIndex = 20
        Me.txt_AwayCPG.Text = "14"
        Me.txt_AwayCPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AwaySPG
        '
        Me.txt_AwaySPG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AwaySPG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AwaySPG.Location = New System.Drawing.Point(13, 184)
        Me.txt_AwaySPG.Name = "txt_AwaySPG"
        Me.txt_AwaySPG.ReadOnly = True
        Me.txt_AwaySPG.Size = New System.Drawing.Size(62, 20)
        Me.txt_AwaySPG.TabIndex = 19
        Me.txt_AwaySPG.Text = "14"
        Me.txt_AwaySPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AwayPPG
        '
        Me.txt_AwayPPG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AwayPPG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AwayPPG.Location = New System.Drawing.Point(13, 161)
        Me.txt_AwayPPG.Name = "txt_AwayPPG"
        Me.txt_AwayPPG.ReadOnly = True
        Me.txt_AwayPPG.Size = New System.Drawing.Size(62, 20)
        Me.txt_AwayPPG.TabIndex = 18
        Me.txt_AwayPPG.Text = "14"
        Me.txt_AwayPPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_awayFailed
        '
        Me.txt_awayFailed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_awayFailed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_awayFailed.Location = New System.Drawing.Point(13, 138)
        Me.txt_awayFailed.Name = "txt_awayFailed"
        Me.txt_awayFailed.ReadOnly = True
        Me.txt_awayFailed.Size = New System.Drawing.Size(62, 20)
        Me.txt_awayFailed.TabIndex = 17
        Me.txt_awayFailed.Text = "14"
        Me.txt_awayFailed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_awayOver25
        '
        Me.txt_awayOver25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_awayOver25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_awayOver25.Location = New System.Drawing.Point(13, 115)
        Me.txt_awayOver25.Name = "txt_awayOver25"
        Me.txt_awayOver25.ReadOnly = True
        Me.txt_awayOver25.Size = New System.Drawing.Size(62, 20)
        Me.txt_awayOver25.TabIndex = 16
        Me.txt_awayOver25.Text = "14"
        Me.txt_awayOver25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_awayLost
        '
        Me.txt_awayLost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_awayLost.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_awayLost.Location = New System.Drawing.Point(13, 92)
        Me.txt_awayLost.Name = "txt_awayLost"
        Me.txt_awayLost.ReadOnly = True
        Me.txt_awayLost.Size = New System.Drawing.Size(62, 20)
        Me.txt_awayLost.TabIndex = 15
        Me.txt_awayLost.Text = "14"
        Me.txt_awayLost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_awayDrawn
        '
        Me.txt_awayDrawn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_awayDrawn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_awayDrawn.Location = New System.Drawing.Point(13, 69)
        Me.txt_awayDrawn.Name = "txt_awayDrawn"
        Me.txt_awayDrawn.ReadOnly = True
        Me.txt_awayDrawn.Size = New System.Drawing.Size(62, 20)
        Me.txt_awayDrawn.TabIndex = 14
        Me.txt_awayDrawn.Text = "14"
        Me.txt_awayDrawn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_awayWon
        '
        Me.txt_awayWon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_awayWon.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_awayWon.Location = New System.Drawing.Point(13, 46)
        Me.txt_awayWon.Name = "txt_awayWon"
        Me.txt_awayWon.ReadOnly = True
        Me.txt_awayWon.Size = New System.Drawing.Size(62, 20)
        Me.txt_awayWon.TabIndex = 13
        Me.txt_awayWon.Text = "14"
        Me.txt_awayWon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AwayGames
        '
        Me.txt_AwayGames.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AwayGames.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AwayGames.Location = New System.Drawing.Point(13, 23)
        Me.txt_AwayGames.Name = "txt_AwayGames"
        Me.txt_AwayGames.ReadOnly = True
        Me.txt_AwayGames.Size = New System.Drawing.Size(62, 20)
        Me.txt_AwayGames.TabIndex = 12
        Me.txt_AwayGames.Text = "14"
        Me.txt_AwayGames.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.txt_AllScored3)
        Me.GroupBox4.Controls.Add(Me.txt_AllScored2)
        Me.GroupBox4.Controls.Add(Me.txt_AllScored1)
        Me.GroupBox4.Controls.Add(Me.txt_AllBehind)
        Me.GroupBox4.Controls.Add(Me.txt_AllAhead)
        Me.GroupBox4.Controls.Add(Me.txt_allForm)
        Me.GroupBox4.Controls.Add(Me.txt_AllCPG)
        Me.GroupBox4.Controls.Add(Me.txt_AllSPG)
        Me.GroupBox4.Controls.Add(Me.txt_AllPPG)
        Me.GroupBox4.Controls.Add(Me.txt_allFailed)
        Me.GroupBox4.Controls.Add(Me.txt_allOver25)
        Me.GroupBox4.Controls.Add(Me.txt_allLost)
        Me.GroupBox4.Controls.Add(Me.txt_allDrawn)
        Me.GroupBox4.Controls.Add(Me.txt_allWon)
        Me.GroupBox4.Controls.Add(Me.txt_AllGames)
        Me.GroupBox4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(307, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(90, 375)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "All"
        '
        'txt_AllScored3
        '
        Me.txt_AllScored3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AllScored3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AllScored3.Location = New System.Drawing.Point(13, 346)
        Me.txt_AllScored3.Name = "txt_AllScored3"
        Me.txt_AllScored3.ReadOnly = True
        Me.txt_AllScored3.Size = New System.Drawing.Size(62, 20)
        Me.txt_AllScored3.TabIndex = 26
        Me.txt_AllScored3.Text = "14"
        Me.txt_AllScored3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AllScored2
        '
        Me.txt_AllScored2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AllScored2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AllScored2.Location = New System.Drawing.Point(13, 323)
        Me.txt_AllScored2.Name = "txt_AllScored2"
        Me.txt_AllScored2.ReadOnly = True
        Me.txt_AllScored2.Size = New System.Drawing.Size(62, 20)
        Me.txt_AllScored2.TabIndex = 25
        Me.txt_AllScored2.Text = "14"
        Me.txt_AllScored2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AllScored1
        '
        Me.txt_AllScored1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AllScored1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AllScored1.Location = New System.Drawing.Point(13, 300)
        Me.txt_AllScored1.Name = "txt_AllScored1"
        Me.txt_AllScored1.ReadOnly = True
        Me.txt_AllScored1.Size = New System.Drawing.Size(62, 20)
        Me.txt_AllScored1.TabIndex = 24
        Me.txt_AllScored1.Text = "WDWLL"
        Me.txt_AllScored1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AllBehind
        '
        Me.txt_AllBehind.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AllBehind.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AllBehind.Location = New System.Drawing.Point(13, 276)
        Me.txt_AllBehind.Name = "txt_AllBehind"
        Me.txt_AllBehind.ReadOnly = True
        Me.txt_AllBehind.Size = New System.Drawing.Size(62, 20)
        Me.txt_AllBehind.TabIndex = 23
        Me.txt_AllBehind.Text = "14"
        Me.txt_AllBehind.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AllAhead
        '
        Me.txt_AllAhead.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AllAhead.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AllAhead.Location = New System.Drawing.Point(13, 253)
        Me.txt_AllAhead.Name = "txt_AllAhead"
        Me.txt_AllAhead.ReadOnly = True
        Me.txt_AllAhead.Size = New System.Drawing.Size(62, 20)
        Me.txt_AllAhead.TabIndex = 22
        Me.txt_AllAhead.Text = "14"
        Me.txt_AllAhead.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_allForm
        '
        Me.txt_allForm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_allForm.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_allForm.Location = New System.Drawing.Point(13, 230)
        Me.txt_allForm.Name = "txt_allForm"
        Me.txt_allForm.ReadOnly = True
        Me.txt_allForm.Size = New System.Drawing.Size(62, 20)
        Me.txt_allForm.TabIndex = 21
        Me.txt_allForm.Text = "WDWLL"
        Me.txt_allForm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AllCPG
        '
        Me.txt_AllCPG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AllCPG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AllCPG.Location = New System.Drawing.Point(13, 207)
        Me.txt_AllCPG.Name = "txt_AllCPG"
        Me.txt_AllCPG.ReadOnly = True
        Me.txt_AllCPG.Size = New System.Drawing.Size(62, 20)
        Me.txt_AllCPG.TabIndex = 20
        Me.txt_AllCPG.Text = "14"
        Me.txt_AllCPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AllSPG
        '
        Me.txt_AllSPG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AllSPG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AllSPG.Location = New System.Drawing.Point(13, 184)
        Me.txt_AllSPG.Name = "txt_AllSPG"
        Me.txt_AllSPG.ReadOnly = True
        Me.txt_AllSPG.Size = New System.Drawing.Size(62, 20)
        Me.txt_AllSPG.TabIndex = 19
        Me.txt_AllSPG.Text = "14"
        Me.txt_AllSPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AllPPG
        '
        Me.txt_AllPPG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AllPPG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AllPPG.Location = New System.Drawing.Point(13, 161)
        Me.txt_AllPPG.Name = "txt_AllPPG"
        Me.txt_AllPPG.ReadOnly = True
        Me.txt_AllPPG.Size = New System.Drawing.Size(62, 20)
        Me.txt_AllPPG.TabIndex = 18
        Me.txt_AllPPG.Text = "14"
        Me.txt_AllPPG.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_allFailed
        '
        Me.txt_allFailed.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_allFailed.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_allFailed.Location = New System.Drawing.Point(13, 138)
        Me.txt_allFailed.Name = "txt_allFailed"
        Me.txt_allFailed.ReadOnly = True
        Me.txt_allFailed.Size = New System.Drawing.Size(62, 20)
        Me.txt_allFailed.TabIndex = 17
        Me.txt_allFailed.Text = "14"
        Me.txt_allFailed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_allOver25
        '
        Me.txt_allOver25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_allOver25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_allOver25.Location = New System.Drawing.Point(13, 115)
        Me.txt_allOver25.Name = "txt_allOver25"
        Me.txt_allOver25.ReadOnly = True
        Me.txt_allOver25.Size = New System.Drawing.Size(62, 20)
        Me.txt_allOver25.TabIndex = 16
        Me.txt_allOver25.Text = "14"
        Me.txt_allOver25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_allLost
        '
        Me.txt_allLost.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_allLost.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_allLost.Location = New System.Drawing.Point(13, 92)
        Me.txt_allLost.Name = "txt_allLost"
        Me.txt_allLost.ReadOnly = True
        Me.txt_allLost.Size = New System.Drawing.Size(62, 20)
        Me.txt_allLost.TabIndex = 15
        Me.txt_allLost.Text = "14"
        Me.txt_allLost.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_allDrawn
        '
        Me.txt_allDrawn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_allDrawn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_allDrawn.Location = New System.Drawing.Point(13, 69)
        Me.txt_allDrawn.Name = "txt_allDrawn"
        Me.txt_allDrawn.ReadOnly = True
        Me.txt_allDrawn.Size = New System.Drawing.Size(62, 20)
        Me.txt_allDrawn.TabIndex = 14
        Me.txt_allDrawn.Text = "14"
        Me.txt_allDrawn.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_allWon
        '
        Me.txt_allWon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_allWon.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_allWon.Location = New System.Drawing.Point(13, 46)
        Me.txt_allWon.Name = "txt_allWon"
        Me.txt_allWon.ReadOnly = True
        Me.txt_allWon.Size = New System.Drawing.Size(62, 20)
        Me.txt_allWon.TabIndex = 13
        Me.txt_allWon.Text = "14"
        Me.txt_allWon.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txt_AllGames
        '
        Me.txt_AllGames.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_AllGames.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_AllGames.Location = New System.Drawing.Point(13, 23)
        Me.txt_AllGames.Name = "txt_AllGames"
        Me.txt_AllGames.ReadOnly = True
        Me.txt_AllGames.Size = New System.Drawing.Size(62, 20)
        Me.txt_AllGames.TabIndex = 12
        Me.txt_AllGames.Text = "14"
        Me.txt_AllGames.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(29, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 15)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Matches Played"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(38, 51)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 15)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Matches Won"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(30, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Matches Drawn"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(39, 97)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Matches Lost"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(33, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 15)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Over 2.5 Goals"
        Me.ToolTip1.SetToolTip(Me.Label5, "Percentage of games where team has scored")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(30, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(76, 15)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Failed to Score"
        Me.ToolTip1.SetToolTip(Me.Label6, "Percentage of games where team has failed to score")
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(23, 166)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(83, 15)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "Points Per Game"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(20, 189)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(86, 15)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "Scored Per Game"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(6, 212)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(100, 15)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Conceded Per Game"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(74, 235)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(32, 15)
        Me.Label10.TabIndex = 15
        Me.Label10.Text = "Form"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(17, 258)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 15)
        Me.Label11.TabIndex = 16
        Me.Label11.Text = "Ahead on Ratings"
        Me.ToolTip1.SetToolTip(Me.Label11, "Matches won when ahead on ratings")
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(13, 281)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(93, 15)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "Behind on Ratings"
        Me.ToolTip1.SetToolTip(Me.Label12, "Matches won when behind on ratings")
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(247, 438)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(156, 14)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Statistics include cup matches."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(25, 350)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(81, 15)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Scored 3+ Goals"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(30, 327)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(76, 15)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "Scored 2 Goals"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(35, 304)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(71, 15)
        Me.Label16.TabIndex = 19
        Me.Label16.Text = "Scored 1 Goal"
        '
        'pnl_statistics
        '
        Me.pnl_statistics.Controls.Add(Me.Label14)
        Me.pnl_statistics.Controls.Add(Me.Label15)
        Me.pnl_statistics.Controls.Add(Me.Label16)
        Me.pnl_statistics.Controls.Add(Me.Label12)
        Me.pnl_statistics.Controls.Add(Me.Label11)
        Me.pnl_statistics.Controls.Add(Me.Label10)
        Me.pnl_statistics.Controls.Add(Me.Label9)
        Me.pnl_statistics.Controls.Add(Me.Label8)
        Me.pnl_statistics.Controls.Add(Me.Label7)
        Me.pnl_statistics.Controls.Add(Me.Label6)
        Me.pnl_statistics.Controls.Add(Me.Label5)
        Me.pnl_statistics.Controls.Add(Me.Label4)
        Me.pnl_statistics.Controls.Add(Me.Label3)
        Me.pnl_statistics.Controls.Add(Me.Label2)
        Me.pnl_statistics.Controls.Add(Me.Label1)
        Me.pnl_statistics.Controls.Add(Me.GroupBox2)
        Me.pnl_statistics.Controls.Add(Me.GroupBox4)
        Me.pnl_statistics.Controls.Add(Me.GroupBox1)
        Me.pnl_statistics.Location = New System.Drawing.Point(1, 54)
        Me.pnl_statistics.Name = "pnl_statistics"
        Me.pnl_statistics.Size = New System.Drawing.Size(450, 384)
        Me.pnl_statistics.TabIndex = 22
        '
        'pnl_matchrecord
        '
        Me.pnl_matchrecord.Controls.Add(Me.DataGridView1)
        Me.pnl_matchrecord.Location = New System.Drawing.Point(1, 54)
        Me.pnl_matchrecord.Name = "pnl_matchrecord"
        Me.pnl_matchrecord.Size = New System.Drawing.Size(411, 381)
        Me.pnl_matchrecord.TabIndex = 23
        Me.pnl_matchrecord.Visible = False
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MatchDate, Me.Opponent, Me.Score, Me.Ratings, Me.OU, Me.Performance})
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle8
        Me.DataGridView1.Location = New System.Drawing.Point(9, 12)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(388, 360)
        Me.DataGridView1.TabIndex = 0
        '
        'MatchDate
        '
        Me.MatchDate.HeaderText = "Date"
        Me.MatchDate.Name = "MatchDate"
        Me.MatchDate.ReadOnly = True
        Me.MatchDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.MatchDate.Width = 65
        '
        'Opponent
        '
        Me.Opponent.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Opponent.HeaderText = "Opponent"
        Me.Opponent.Name = "Opponent"
        Me.Opponent.ReadOnly = True
        Me.Opponent.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Score
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Score.DefaultCellStyle = DataGridViewCellStyle1
        Me.Score.HeaderText = "Score"
        Me.Score.Name = "Score"
        Me.Score.ReadOnly = True
        Me.Score.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Score.Width = 40
        '
        'Ratings
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Ratings.DefaultCellStyle = DataGridViewCellStyle2
        Me.Ratings.HeaderText = "Rating"
        Me.Ratings.Name = "Ratings"
        Me.Ratings.ReadOnly = True
        Me.Ratings.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Ratings.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Ratings.Width = 45
        '
        'OU
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.OU.DefaultCellStyle = DataGridViewCellStyle3
        Me.OU.HeaderText = "O/U"
        Me.OU.Name = "OU"
        Me.OU.ReadOnly = True
        Me.OU.Width = 30
        '
        'Performance
        '
        Me.Performance.HeaderText = "Perf."
        Me.Performance.Name = "Performance"
        Me.Performance.ReadOnly = True
        Me.Performance.Width = 50
        '
        'lgeflag
        '
        Me.lgeflag.Image = My.Resources.Resources.england
        Me.lgeflag.Location = New System.Drawing.Point(34, 32)
        Me.lgeflag.Name = "lgeflag"
        Me.lgeflag.Size = New System.Drawing.Size(16, 11)
        Me.lgeflag.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.lgeflag.TabIndex = 2
        Me.lgeflag.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.sstest1
        Me.PictureBox1.Location = New System.Drawing.Point(3, 436)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(235, 57)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'TeamView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(408, 499)
        Me.Controls.Add(Me.pnl_statistics)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.pnl_matchrecord)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "TeamView"
        Me.Text = "CalraVan - Team Data View"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.pnl_statistics.ResumeLayout(False)
        Me.pnl_statistics.PerformLayout()
        Me.pnl_matchrecord.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lgeflag, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_teamName As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents txt_homeBehind As System.Windows.Forms.TextBox
    Friend WithEvents txt_HomeAhead As System.Windows.Forms.TextBox
    Friend WithEvents txt_homeForm As System.Windows.Forms.TextBox
    Friend WithEvents txt_HomeCPG As System.Windows.Forms.TextBox
    Friend WithEvents txt_HomeSPG As System.Windows.Forms.TextBox
    Friend WithEvents txt_HomePPG As System.Windows.Forms.TextBox
    Friend WithEvents txt_homeFailed As System.Windows.Forms.TextBox
    Friend WithEvents txt_homeOver25 As System.Windows.Forms.TextBox
    Friend WithEvents txt_homeLost As System.Windows.Forms.TextBox
    Friend WithEvents txt_homeDrawn As System.Windows.Forms.TextBox
    Friend WithEvents txt_homeWon As System.Windows.Forms.TextBox
    Friend WithEvents txt_HomeGames As System.Windows.Forms.TextBox
    Friend WithEvents txt_AwayBehind As System.Windows.Forms.TextBox
    Friend WithEvents txt_AwayAhead As System.Windows.Forms.TextBox
    Friend WithEvents txt_awayForm As System.Windows.Forms.TextBox
    Friend WithEvents txt_AwayCPG As System.Windows.Forms.TextBox
    Friend WithEvents txt_AwaySPG As System.Windows.Forms.TextBox
    Friend WithEvents txt_AwayPPG As System.Windows.Forms.TextBox
    Friend WithEvents txt_awayFailed As System.Windows.Forms.TextBox
    Friend WithEvents txt_awayOver25 As System.Windows.Forms.TextBox
    Friend WithEvents txt_awayLost As System.Windows.Forms.TextBox
    Friend WithEvents txt_awayDrawn As System.Windows.Forms.TextBox
    Friend WithEvents txt_awayWon As System.Windows.Forms.TextBox
    Friend WithEvents txt_AwayGames As System.Windows.Forms.TextBox
    Friend WithEvents txt_AllBehind As System.Windows.Forms.TextBox
    Friend WithEvents txt_AllAhead As System.Windows.Forms.TextBox
    Friend WithEvents txt_allForm As System.Windows.Forms.TextBox
    Friend WithEvents txt_AllCPG As System.Windows.Forms.TextBox
    Friend WithEvents txt_AllSPG As System.Windows.Forms.TextBox
    Friend WithEvents txt_AllPPG As System.Windows.Forms.TextBox
    Friend WithEvents txt_allFailed As System.Windows.Forms.TextBox
    Friend WithEvents txt_allOver25 As System.Windows.Forms.TextBox
    Friend WithEvents txt_allLost As System.Windows.Forms.TextBox
    Friend WithEvents txt_allDrawn As System.Windows.Forms.TextBox
    Friend WithEvents txt_allWon As System.Windows.Forms.TextBox
    Friend WithEvents txt_AllGames As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lgeflag As System.Windows.Forms.PictureBox
    Friend WithEvents txt_LeagueName As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txt_HomeScored3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_HomeScored2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_HomeScored1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_AwayScored3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_AwayScored2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_AwayScored1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_AllScored3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_AllScored2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_AllScored1 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents pnl_statistics As System.Windows.Forms.Panel
    Friend WithEvents pnl_matchrecord As System.Windows.Forms.Panel
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents MatchDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Opponent As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Score As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ratings As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Performance As System.Windows.Forms.DataGridViewImageColumn
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LeagueView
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LeagueView))
        Me.cmb_leagueSelect = New System.Windows.Forms.ComboBox()
        Me.lgeView = New System.Windows.Forms.DataGridView()
        Me.Pos = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Team = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HomeP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HomeW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HomeD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HomeL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HomeF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HomeA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HomePPG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AwayP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AwayW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AwayD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AwayL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AwayF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AwayA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AwayPPG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalW = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AllF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AllA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalPerc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PPG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Points = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProjPoints = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PredictedFinish = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_HGpG = New System.Windows.Forms.Label()
        Me.lbl_AGpG = New System.Windows.Forms.Label()
        Me.lbl_HPpG = New System.Windows.Forms.Label()
        Me.lbl_overs15 = New System.Windows.Forms.Label()
        Me.lbl_HomeBias = New System.Windows.Forms.Label()
        Me.txt_LeagueName = New System.Windows.Forms.Label()
        Me.pnl_leaguestatistics = New System.Windows.Forms.GroupBox()
        Me.lb_nsdcom = New System.Windows.Forms.Label()
        Me.lb_sdcom = New System.Windows.Forms.Label()
        Me.lb_hwcom = New System.Windows.Forms.Label()
        Me.lb_awcom = New System.Windows.Forms.Label()
        Me.lb_cmO35 = New System.Windows.Forms.Label()
        Me.lb_cmO25 = New System.Windows.Forms.Label()
        Me.lb_cmO15 = New System.Windows.Forms.Label()
        Me.lb_caAvGpG = New System.Windows.Forms.Label()
        Me.lb_caAGpG = New System.Windows.Forms.Label()
        Me.lb_caHGpG = New System.Windows.Forms.Label()
        Me.lbl_lge00draw = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbl_lgesd = New System.Windows.Forms.Label()
        Me.lbl_lghmewin = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl_lgeawwin = New System.Windows.Forms.Label()
        Me.lbl_overs35 = New System.Windows.Forms.Label()
        Me.lbl_overs25 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.pnl_LeagueName = New System.Windows.Forms.Panel()
        Me.img_LeagueFlag = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.pnl_headers = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.lgeView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_leaguestatistics.SuspendLayout()
        Me.pnl_LeagueName.SuspendLayout()
        CType(Me.img_LeagueFlag, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_headers.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmb_leagueSelect
        '
        Me.cmb_leagueSelect.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_leagueSelect.FormattingEnabled = True
        Me.cmb_leagueSelect.Location = New System.Drawing.Point(96, 97)
        Me.cmb_leagueSelect.Name = "cmb_leagueSelect"
        Me.cmb_leagueSelect.Size = New System.Drawing.Size(236, 22)
        Me.cmb_leagueSelect.TabIndex = 0
        '
        'lgeView
        '
        Me.lgeView.AllowUserToAddRows = False
        Me.lgeView.AllowUserToDeleteRows = False
        Me.lgeView.AllowUserToResizeColumns = False
        Me.lgeView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        Me.lgeView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.lgeView.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.lgeView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.lgeView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lgeView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Pos, Me.Team, Me.HomeP, Me.HomeW, Me.HomeD, Me.HomeL, Me.HomeF, Me.HomeA, Me.HomePPG, Me.AwayP, Me.AwayW, Me.AwayD, Me.AwayL, Me.AwayF, Me.AwayA, Me.AwayPPG, Me.TotalP, Me.TotalW, Me.TotalD, Me.TotalL, Me.AllF, Me.AllA, Me.TotalPerc, Me.GD, Me.PPG, Me.Points, Me.ProjPoints, Me.PredictedFinish})
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Yellow
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.lgeView.DefaultCellStyle = DataGridViewCellStyle4
        Me.lgeView.GridColor = System.Drawing.Color.Silver
        Me.lgeView.Location = New System.Drawing.Point(12, 143)
        Me.lgeView.MultiSelect = False
        Me.lgeView.Name = "lgeView"
        Me.lgeView.ReadOnly = True
        Me.lgeView.RowHeadersVisible = False
        Me.lgeView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.lgeView.ShowEditingIcon = False
        Me.lgeView.Size = New System.Drawing.Size(984, 348)
        Me.lgeView.TabIndex = 1
        Me.lgeView.Visible = False
        '
        'Pos
        '
        Me.Pos.HeaderText = "Pos."
        Me.Pos.Name = "Pos"
        Me.Pos.ReadOnly = True
        Me.Pos.Width = 30
        '
        'Team
        '
        Me.Team.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Team.DefaultCellStyle = DataGridViewCellStyle5
        Me.Team.DividerWidth = 2
        Me.Team.HeaderText = "Team"
        Me.Team.Name = "Team"
        Me.Team.ReadOnly = True
        Me.Team.Width = 156
        '
        'HomeP
        '
        Me.HomeP.HeaderText = "P"
        Me.HomeP.Name = "HomeP"
        Me.HomeP.ReadOnly = True
        Me.HomeP.ToolTipText = "Home Matches Played"
        Me.HomeP.Width = 25
        '
        'HomeW
        '
        Me.HomeW.HeaderText = "W"
        Me.HomeW.Name = "HomeW"
        Me.HomeW.ReadOnly = True
        Me.HomeW.ToolTipText = "Home Matches Won"
        Me.HomeW.Width = 25
        '
        'HomeD
        '
        Me.HomeD.HeaderText = "D"
        Me.HomeD.Name = "HomeD"
        Me.HomeD.ReadOnly = True
        Me.HomeD.ToolTipText = "Home Matches Drawn"
        Me.HomeD.Width = 25
        '
        'HomeL
        '
        Me.HomeL.HeaderText = "L"
        Me.HomeL.Name = "HomeL"
        Me.HomeL.ReadOnly = True
        Me.HomeL.ToolTipText = "Home Matches Lost"
        Me.HomeL.Width = 25
        '
        'HomeF
        '
        Me.HomeF.HeaderText = "F"
        Me.HomeF.Name = "HomeF"
        Me.HomeF.ReadOnly = True
        Me.HomeF.ToolTipText = "Goals Scored at Home"
        Me.HomeF.Width = 25
        '
        'HomeA
        '
        Me.HomeA.HeaderText = "A"
        Me.HomeA.Name = "HomeA"
        Me.HomeA.ReadOnly = True
        Me.HomeA.ToolTipText = "Goals Conceded at Home"
        Me.HomeA.Width = 25
        '
        'HomePPG
        '
        Me.HomePPG.DividerWidth = 2
        Me.HomePPG.HeaderText = "2.5+"
        Me.HomePPG.Name = "HomePPG"
        Me.HomePPG.ReadOnly = True
        Me.HomePPG.ToolTipText = "Percentage of times team has been involved in a match that contained more than 2." & _
    "5 goals"
        Me.HomePPG.Width = 40
        '
        'AwayP
        '
        Me.AwayP.HeaderText = "P"
        Me.AwayP.Name = "AwayP"
        Me.AwayP.ReadOnly = True
        Me.AwayP.ToolTipText = "Away Matches Played"
        Me.AwayP.Width = 25
        '
        'AwayW
        '
        Me.AwayW.HeaderText = "W"
        Me.AwayW.Name = "AwayW"
        Me.AwayW.ReadOnly = True
        Me.AwayW.ToolTipText = "Away Matches Won"
        Me.AwayW.Width = 25
        '
        'AwayD
        '
        Me.AwayD.HeaderText = "D"
        Me.AwayD.Name = "AwayD"
        Me.AwayD.ReadOnly = True
        Me.AwayD.ToolTipText = "Away Matches Drawn"
        Me.AwayD.Width = 25
        '
        'AwayL
        '
        Me.AwayL.HeaderText = "L"
        Me.AwayL.Name = "AwayL"
        Me.AwayL.ReadOnly = True
        Me.AwayL.ToolTipText = "Away Matches Lost"
        Me.AwayL.Width = 25
        '
        'AwayF
        '
        Me.AwayF.HeaderText = "F"
        Me.AwayF.Name = "AwayF"
        Me.AwayF.ReadOnly = True
        Me.AwayF.ToolTipText = "Goals Scored Away"
        Me.AwayF.Width = 25
        '
        'AwayA
        '
        Me.AwayA.HeaderText = "A"
        Me.AwayA.Name = "AwayA"
        Me.AwayA.ReadOnly = True
        Me.AwayA.ToolTipText = "Goals Conceded Away"
        Me.AwayA.Width = 25
        '
        'AwayPPG
        '
        Me.AwayPPG.DividerWidth = 2
        Me.AwayPPG.HeaderText = "2.5+"
        Me.AwayPPG.Name = "AwayPPG"
        Me.AwayPPG.ReadOnly = True
        Me.AwayPPG.ToolTipText = "Percentage of times team has been involved in a match that contained more than 2." & _
    "5 goals"
        Me.AwayPPG.Width = 40
        '
        'TotalP
        '
        Me.TotalP.HeaderText = "P"
        Me.TotalP.Name = "TotalP"
        Me.TotalP.ReadOnly = True
        Me.TotalP.ToolTipText = "Total Matches Played"
        Me.TotalP.Width = 25
        '
        'TotalW
        '
        Me.TotalW.HeaderText = "W"
        Me.TotalW.Name = "TotalW"
        Me.TotalW.ReadOnly = True
        Me.TotalW.ToolTipText = "Total Matches Won"
        Me.TotalW.Width = 25
        '
        'TotalD
        '
        Me.TotalD.HeaderText = "D"
        Me.TotalD.Name = "TotalD"
        Me.TotalD.ReadOnly = True
        Me.TotalD.ToolTipText = "Total Matches Drawn"
        Me.TotalD.Width = 25
        '
        'TotalL
        '
        Me.TotalL.HeaderText = "L"
        Me.TotalL.Name = "TotalL"
        Me.TotalL.ReadOnly = True
        Me.TotalL.ToolTipText = "Total Matches Lost"
        Me.TotalL.Width = 25
        '
        'AllF
        '
        Me.AllF.HeaderText = "F"
        Me.AllF.Name = "AllF"
        Me.AllF.ReadOnly = True
        Me.AllF.ToolTipText = "Total Goals Scored"
        Me.AllF.Width = 25
        '
        'AllA
        '
        Me.AllA.HeaderText = "A"
        Me.AllA.Name = "AllA"
        Me.AllA.ReadOnly = True
        Me.AllA.ToolTipText = "Total Goals Conceded"
        Me.AllA.Width = 25
        '
        'TotalPerc
        '
        Me.TotalPerc.HeaderText = "WR%"
        Me.TotalPerc.Name = "TotalPerc"
        Me.TotalPerc.ReadOnly = True
        Me.TotalPerc.ToolTipText = "Total Win Rate"
        Me.TotalPerc.Width = 50
        '
        'GD
        '
        Me.GD.HeaderText = "GD"
        Me.GD.Name = "GD"
        Me.GD.ReadOnly = True
        Me.GD.ToolTipText = "Total Goal Difference"
        Me.GD.Width = 25
        '
        'PPG
        '
        Me.PPG.HeaderText = "2.5+"
        Me.PPG.Name = "PPG"
        Me.PPG.ReadOnly = True
        Me.PPG.ToolTipText = "Percentage of times team has been involved in a match that contained more than 2." & _
    "5 goals"
        Me.PPG.Width = 40
        '
        'Points
        '
        Me.Points.DividerWidth = 2
        Me.Points.HeaderText = "Pts"
        Me.Points.Name = "Points"
        Me.Points.ReadOnly = True
        Me.Points.ToolTipText = "League Points"
        Me.Points.Width = 50
        '
        'ProjPoints
        '
        Me.ProjPoints.HeaderText = "PP"
        Me.ProjPoints.Name = "ProjPoints"
        Me.ProjPoints.ReadOnly = True
        Me.ProjPoints.ToolTipText = "Projected League Points"
        Me.ProjPoints.Width = 40
        '
        'PredictedFinish
        '
        Me.PredictedFinish.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.PredictedFinish.HeaderText = "PF"
        Me.PredictedFinish.Name = "PredictedFinish"
        Me.PredictedFinish.ReadOnly = True
        Me.PredictedFinish.ToolTipText = "Projected Finishing Position"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 14)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Avg. Home Goals Per Game:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(146, 14)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Avg. Away Goals Per Game:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(44, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 14)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Avg. Goals Per Game:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(447, 59)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 14)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "Home Bias:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(456, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 14)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Over 1.5:"
        '
        'lbl_HGpG
        '
        Me.lbl_HGpG.AutoSize = True
        Me.lbl_HGpG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_HGpG.Location = New System.Drawing.Point(158, 17)
        Me.lbl_HGpG.Name = "lbl_HGpG"
        Me.lbl_HGpG.Size = New System.Drawing.Size(28, 14)
        Me.lbl_HGpG.TabIndex = 8
        Me.lbl_HGpG.Text = "0.00"
        '
        'lbl_AGpG
        '
        Me.lbl_AGpG.AutoSize = True
        Me.lbl_AGpG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_AGpG.Location = New System.Drawing.Point(158, 31)
        Me.lbl_AGpG.Name = "lbl_AGpG"
        Me.lbl_AGpG.Size = New System.Drawing.Size(28, 14)
        Me.lbl_AGpG.TabIndex = 9
        Me.lbl_AGpG.Text = "0.00"
        '
        'lbl_HPpG
        '
        Me.lbl_HPpG.AutoSize = True
        Me.lbl_HPpG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_HPpG.Location = New System.Drawing.Point(158, 45)
        Me.lbl_HPpG.Name = "lbl_HPpG"
        Me.lbl_HPpG.Size = New System.Drawing.Size(28, 14)
        Me.lbl_HPpG.TabIndex = 12
        Me.lbl_HPpG.Text = "0.00"
        '
        'lbl_overs15
        '
        Me.lbl_overs15.AutoSize = True
        Me.lbl_overs15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_overs15.Location = New System.Drawing.Point(514, 17)
        Me.lbl_overs15.Name = "lbl_overs15"
        Me.lbl_overs15.Size = New System.Drawing.Size(43, 14)
        Me.lbl_overs15.TabIndex = 15
        Me.lbl_overs15.Text = "83.94%"
        '
        'lbl_HomeBias
        '
        Me.lbl_HomeBias.AutoSize = True
        Me.lbl_HomeBias.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_HomeBias.Location = New System.Drawing.Point(514, 59)
        Me.lbl_HomeBias.Name = "lbl_HomeBias"
        Me.lbl_HomeBias.Size = New System.Drawing.Size(28, 14)
        Me.lbl_HomeBias.TabIndex = 14
        Me.lbl_HomeBias.Text = "0.00"
        '
        'txt_LeagueName
        '
        Me.txt_LeagueName.AutoSize = True
        Me.txt_LeagueName.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_LeagueName.Location = New System.Drawing.Point(35, 5)
        Me.txt_LeagueName.Name = "txt_LeagueName"
        Me.txt_LeagueName.Size = New System.Drawing.Size(206, 22)
        Me.txt_LeagueName.TabIndex = 14
        Me.txt_LeagueName.Text = "Swedish Allsvenskan"
        '
        'pnl_leaguestatistics
        '
        Me.pnl_leaguestatistics.Controls.Add(Me.lb_nsdcom)
        Me.pnl_leaguestatistics.Controls.Add(Me.lb_sdcom)
        Me.pnl_leaguestatistics.Controls.Add(Me.lb_hwcom)
        Me.pnl_leaguestatistics.Controls.Add(Me.lb_awcom)
        Me.pnl_leaguestatistics.Controls.Add(Me.lb_cmO35)
        Me.pnl_leaguestatistics.Controls.Add(Me.lb_cmO25)
        Me.pnl_leaguestatistics.Controls.Add(Me.lb_cmO15)
        Me.pnl_leaguestatistics.Controls.Add(Me.lb_caAvGpG)
        Me.pnl_leaguestatistics.Controls.Add(Me.lb_caAGpG)
        Me.pnl_leaguestatistics.Controls.Add(Me.lb_caHGpG)
        Me.pnl_leaguestatistics.Controls.Add(Me.lbl_lge00draw)
        Me.pnl_leaguestatistics.Controls.Add(Me.Label20)
        Me.pnl_leaguestatistics.Controls.Add(Me.Label14)
        Me.pnl_leaguestatistics.Controls.Add(Me.lbl_lgesd)
        Me.pnl_leaguestatistics.Controls.Add(Me.lbl_lghmewin)
        Me.pnl_leaguestatistics.Controls.Add(Me.Label17)
        Me.pnl_leaguestatistics.Controls.Add(Me.Label18)
        Me.pnl_leaguestatistics.Controls.Add(Me.lbl_lgeawwin)
        Me.pnl_leaguestatistics.Controls.Add(Me.lbl_overs35)
        Me.pnl_leaguestatistics.Controls.Add(Me.Label4)
        Me.pnl_leaguestatistics.Controls.Add(Me.lbl_overs25)
        Me.pnl_leaguestatistics.Controls.Add(Me.lbl_overs15)
        Me.pnl_leaguestatistics.Controls.Add(Me.Label11)
        Me.pnl_leaguestatistics.Controls.Add(Me.Label8)
        Me.pnl_leaguestatistics.Controls.Add(Me.lbl_HPpG)
        Me.pnl_leaguestatistics.Controls.Add(Me.Label9)
        Me.pnl_leaguestatistics.Controls.Add(Me.lbl_HomeBias)
        Me.pnl_leaguestatistics.Controls.Add(Me.Label1)
        Me.pnl_leaguestatistics.Controls.Add(Me.Label2)
        Me.pnl_leaguestatistics.Controls.Add(Me.Label7)
        Me.pnl_leaguestatistics.Controls.Add(Me.lbl_HGpG)
        Me.pnl_leaguestatistics.Controls.Add(Me.lbl_AGpG)
        Me.pnl_leaguestatistics.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnl_leaguestatistics.Location = New System.Drawing.Point(387, 36)
        Me.pnl_leaguestatistics.Name = "pnl_leaguestatistics"
        Me.pnl_leaguestatistics.Size = New System.Drawing.Size(609, 81)
        Me.pnl_leaguestatistics.TabIndex = 17
        Me.pnl_leaguestatistics.TabStop = False
        Me.pnl_leaguestatistics.Text = "League Statistics"
        Me.pnl_leaguestatistics.Visible = False
        '
        'lb_nsdcom
        '
        Me.lb_nsdcom.AutoSize = True
        Me.lb_nsdcom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_nsdcom.Location = New System.Drawing.Point(377, 59)
        Me.lb_nsdcom.Name = "lb_nsdcom"
        Me.lb_nsdcom.Size = New System.Drawing.Size(28, 14)
        Me.lb_nsdcom.TabIndex = 37
        Me.lb_nsdcom.Text = "0.00"
        '
        'lb_sdcom
        '
        Me.lb_sdcom.AutoSize = True
        Me.lb_sdcom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_sdcom.Location = New System.Drawing.Point(377, 45)
        Me.lb_sdcom.Name = "lb_sdcom"
        Me.lb_sdcom.Size = New System.Drawing.Size(28, 14)
        Me.lb_sdcom.TabIndex = 36
        Me.lb_sdcom.Text = "0.00"
        '
        'lb_hwcom
        '
        Me.lb_hwcom.AutoSize = True
        Me.lb_hwcom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_hwcom.Location = New System.Drawing.Point(377, 17)
        Me.lb_hwcom.Name = "lb_hwcom"
        Me.lb_hwcom.Size = New System.Drawing.Size(49, 14)
        Me.lb_hwcom.TabIndex = 35
        Me.lb_hwcom.Text = "100.00%"
        '
        'lb_awcom
        '
        Me.lb_awcom.AutoSize = True
        Me.lb_awcom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_awcom.Location = New System.Drawing.Point(377, 31)
        Me.lb_awcom.Name = "lb_awcom"
        Me.lb_awcom.Size = New System.Drawing.Size(28, 14)
        Me.lb_awcom.TabIndex = 34
        Me.lb_awcom.Text = "0.00"
        '
        'lb_cmO35
        '
        Me.lb_cmO35.AutoSize = True
        Me.lb_cmO35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_cmO35.Location = New System.Drawing.Point(559, 45)
        Me.lb_cmO35.Name = "lb_cmO35"
        Me.lb_cmO35.Size = New System.Drawing.Size(43, 14)
        Me.lb_cmO35.TabIndex = 33
        Me.lb_cmO35.Text = "82.74%"
        '
        'lb_cmO25
        '
        Me.lb_cmO25.AutoSize = True
        Me.lb_cmO25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_cmO25.Location = New System.Drawing.Point(559, 31)
        Me.lb_cmO25.Name = "lb_cmO25"
        Me.lb_cmO25.Size = New System.Drawing.Size(43, 14)
        Me.lb_cmO25.TabIndex = 32
        Me.lb_cmO25.Text = "84.39%"
        '
        'lb_cmO15
        '
        Me.lb_cmO15.AutoSize = True
        Me.lb_cmO15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_cmO15.Location = New System.Drawing.Point(559, 17)
        Me.lb_cmO15.Name = "lb_cmO15"
        Me.lb_cmO15.Size = New System.Drawing.Size(43, 14)
        Me.lb_cmO15.TabIndex = 31
        Me.lb_cmO15.Text = "83.94%"
        '
        'lb_caAvGpG
        '
        Me.lb_caAvGpG.AutoSize = True
        Me.lb_caAvGpG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_caAvGpG.Location = New System.Drawing.Point(192, 45)
        Me.lb_caAvGpG.Name = "lb_caAvGpG"
        Me.lb_caAvGpG.Size = New System.Drawing.Size(28, 14)
        Me.lb_caAvGpG.TabIndex = 30
        Me.lb_caAvGpG.Text = "0.00"
        '
        'lb_caAGpG
        '
        Me.lb_caAGpG.AutoSize = True
        Me.lb_caAGpG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_caAGpG.Location = New System.Drawing.Point(192, 31)
        Me.lb_caAGpG.Name = "lb_caAGpG"
        Me.lb_caAGpG.Size = New System.Drawing.Size(28, 14)
        Me.lb_caAGpG.TabIndex = 29
        Me.lb_caAGpG.Text = "0.00"
        '
        'lb_caHGpG
        '
        Me.lb_caHGpG.AutoSize = True
        Me.lb_caHGpG.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lb_caHGpG.Location = New System.Drawing.Point(192, 17)
        Me.lb_caHGpG.Name = "lb_caHGpG"
        Me.lb_caHGpG.Size = New System.Drawing.Size(28, 14)
        Me.lb_caHGpG.TabIndex = 28
        Me.lb_caHGpG.Text = "0.00"
        '
        'lbl_lge00draw
        '
        Me.lbl_lge00draw.AutoSize = True
        Me.lbl_lge00draw.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_lge00draw.Location = New System.Drawing.Point(331, 59)
        Me.lbl_lge00draw.Name = "lbl_lge00draw"
        Me.lbl_lge00draw.Size = New System.Drawing.Size(28, 14)
        Me.lbl_lge00draw.TabIndex = 27
        Me.lbl_lge00draw.Text = "0.00"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(269, 59)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(56, 14)
        Me.Label20.TabIndex = 26
        Me.Label20.Text = "0-0 Draw:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(261, 17)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 14)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "Home Wins:"
        '
        'lbl_lgesd
        '
        Me.lbl_lgesd.AutoSize = True
        Me.lbl_lgesd.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_lgesd.Location = New System.Drawing.Point(331, 45)
        Me.lbl_lgesd.Name = "lbl_lgesd"
        Me.lbl_lgesd.Size = New System.Drawing.Size(28, 14)
        Me.lbl_lgesd.TabIndex = 25
        Me.lbl_lgesd.Text = "0.00"
        '
        'lbl_lghmewin
        '
        Me.lbl_lghmewin.AutoSize = True
        Me.lbl_lghmewin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_lghmewin.Location = New System.Drawing.Point(331, 17)
        Me.lbl_lghmewin.Name = "lbl_lghmewin"
        Me.lbl_lghmewin.Size = New System.Drawing.Size(49, 14)
        Me.lbl_lghmewin.TabIndex = 24
        Me.lbl_lghmewin.Text = "100.00%"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(258, 31)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(67, 14)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Away Wins:"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(256, 45)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(69, 14)
        Me.Label18.TabIndex = 22
        Me.Label18.Text = "Score Draw:"
        '
        'lbl_lgeawwin
        '
        Me.lbl_lgeawwin.AutoSize = True
        Me.lbl_lgeawwin.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_lgeawwin.Location = New System.Drawing.Point(331, 31)
        Me.lbl_lgeawwin.Name = "lbl_lgeawwin"
        Me.lbl_lgeawwin.Size = New System.Drawing.Size(28, 14)
        Me.lbl_lgeawwin.TabIndex = 23
        Me.lbl_lgeawwin.Text = "0.00"
        '
        'lbl_overs35
        '
        Me.lbl_overs35.AutoSize = True
        Me.lbl_overs35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_overs35.Location = New System.Drawing.Point(514, 45)
        Me.lbl_overs35.Name = "lbl_overs35"
        Me.lbl_overs35.Size = New System.Drawing.Size(43, 14)
        Me.lbl_overs35.TabIndex = 19
        Me.lbl_overs35.Text = "82.74%"
        '
        'lbl_overs25
        '
        Me.lbl_overs25.AutoSize = True
        Me.lbl_overs25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_overs25.Location = New System.Drawing.Point(514, 31)
        Me.lbl_overs25.Name = "lbl_overs25"
        Me.lbl_overs25.Size = New System.Drawing.Size(43, 14)
        Me.lbl_overs25.TabIndex = 17
        Me.lbl_overs25.Text = "84.39%"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(456, 45)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 14)
        Me.Label11.TabIndex = 18
        Me.Label11.Text = "Over 3.5:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(456, 31)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(52, 14)
        Me.Label9.TabIndex = 16
        Me.Label9.Text = "Over 2.5:"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(876, 493)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 23)
        Me.Button1.TabIndex = 18
        Me.Button1.Text = "Exit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'pnl_LeagueName
        '
        Me.pnl_LeagueName.Controls.Add(Me.img_LeagueFlag)
        Me.pnl_LeagueName.Controls.Add(Me.txt_LeagueName)
        Me.pnl_LeagueName.Location = New System.Drawing.Point(387, 5)
        Me.pnl_LeagueName.Name = "pnl_LeagueName"
        Me.pnl_LeagueName.Size = New System.Drawing.Size(609, 27)
        Me.pnl_LeagueName.TabIndex = 19
        Me.pnl_LeagueName.Visible = False
        '
        'img_LeagueFlag
        '
        Me.img_LeagueFlag.Image = My.Resources.Resources.se
        Me.img_LeagueFlag.Location = New System.Drawing.Point(2, 8)
        Me.img_LeagueFlag.Name = "img_LeagueFlag"
        Me.img_LeagueFlag.Size = New System.Drawing.Size(27, 17)
        Me.img_LeagueFlag.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.img_LeagueFlag.TabIndex = 15
        Me.img_LeagueFlag.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(61, 1)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(34, 15)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Home"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(252, 1)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 15)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Away"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(447, 1)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 15)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "All"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(698, 1)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(59, 15)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Projections"
        '
        'pnl_headers
        '
        Me.pnl_headers.BackColor = System.Drawing.Color.Transparent
        Me.pnl_headers.Controls.Add(Me.Label13)
        Me.pnl_headers.Controls.Add(Me.Label12)
        Me.pnl_headers.Controls.Add(Me.Label10)
        Me.pnl_headers.Controls.Add(Me.Label6)
        Me.pnl_headers.Location = New System.Drawing.Point(211, 125)
        Me.pnl_headers.Name = "pnl_headers"
        Me.pnl_headers.Size = New System.Drawing.Size(785, 17)
        Me.pnl_headers.TabIndex = 24
        Me.pnl_headers.Visible = False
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
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(11, 101)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(79, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Select League:"
        '
        'LeagueView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1008, 519)
        Me.Controls.Add(Me.pnl_headers)
        Me.Controls.Add(Me.pnl_LeagueName)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.pnl_leaguestatistics)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lgeView)
        Me.Controls.Add(Me.cmb_leagueSelect)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1024, 576)
        Me.MinimizeBox = False
        Me.Name = "LeagueView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CalraVan - League Viewer"
        CType(Me.lgeView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_leaguestatistics.ResumeLayout(False)
        Me.pnl_leaguestatistics.PerformLayout()
        Me.pnl_LeagueName.ResumeLayout(False)
        Me.pnl_LeagueName.PerformLayout()
        CType(Me.img_LeagueFlag, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_headers.ResumeLayout(False)
        Me.pnl_headers.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmb_leagueSelect As System.Windows.Forms.ComboBox
    Friend WithEvents lgeView As System.Windows.Forms.DataGridView
    Friend WithEvents lbl_overs15 As System.Windows.Forms.Label
    Friend WithEvents lbl_HomeBias As System.Windows.Forms.Label
    Friend WithEvents lbl_HPpG As System.Windows.Forms.Label
    Friend WithEvents lbl_AGpG As System.Windows.Forms.Label
    Friend WithEvents lbl_HGpG As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txt_LeagueName As System.Windows.Forms.Label
    Friend WithEvents img_LeagueFlag As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_leaguestatistics As System.Windows.Forms.GroupBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents lbl_overs35 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lbl_overs25 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents pnl_LeagueName As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents pnl_headers As System.Windows.Forms.Panel
    Friend WithEvents lbl_lge00draw As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents lbl_lgesd As System.Windows.Forms.Label
    Friend WithEvents lbl_lghmewin As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbl_lgeawwin As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Pos As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Team As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HomeP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HomeW As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HomeD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HomeL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HomeF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HomeA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HomePPG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AwayP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AwayW As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AwayD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AwayL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AwayF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AwayA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AwayPPG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalW As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AllF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AllA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TotalPerc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PPG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Points As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ProjPoints As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PredictedFinish As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lb_caAvGpG As System.Windows.Forms.Label
    Friend WithEvents lb_caAGpG As System.Windows.Forms.Label
    Friend WithEvents lb_caHGpG As System.Windows.Forms.Label
    Friend WithEvents lb_cmO35 As System.Windows.Forms.Label
    Friend WithEvents lb_cmO25 As System.Windows.Forms.Label
    Friend WithEvents lb_cmO15 As System.Windows.Forms.Label
    Friend WithEvents lb_nsdcom As System.Windows.Forms.Label
    Friend WithEvents lb_sdcom As System.Windows.Forms.Label
    Friend WithEvents lb_hwcom As System.Windows.Forms.Label
    Friend WithEvents lb_awcom As System.Windows.Forms.Label
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FixtureView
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FixtureView))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Check = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LeagueFlag = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Home = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HRat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HLG1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.HLG2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.HLG3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.HLG4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.HLG5 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.Away = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ARat = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ALG1 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ALG2 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ALG3 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ALG4 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.ALG5 = New System.Windows.Forms.DataGridViewImageColumn()
        Me.CAvF = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CAvA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Scorepred = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HomeData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AwayData = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HGC1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HGC2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HGC3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HGC4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HGC5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGC1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGC2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGC3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGC4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AGC5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.txt_strongattacks = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_fixturecount = New System.Windows.Forms.Label()
        Me.pnl_delay = New System.Windows.Forms.Panel()
        Me.txt_delay = New System.Windows.Forms.TextBox()
        Me.pnl_controls = New System.Windows.Forms.Panel()
        Me.curteam = New System.Windows.Forms.Label()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_weakattacks = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.cmb_fltstars = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmb_flttimes = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.P = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.W = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.D = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.L = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.F = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.A = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GPG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GCPG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Overs = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_delay.SuspendLayout()
        Me.pnl_controls.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(878, 126)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(131, 27)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Exit"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePicker1.Location = New System.Drawing.Point(873, 7)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(133, 26)
        Me.DateTimePicker1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(801, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Fixtures for:"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.ColumnHeadersHeight = 22
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Check, Me.ID, Me.LeagueFlag, Me.Home, Me.HRat, Me.HLG1, Me.HLG2, Me.HLG3, Me.HLG4, Me.HLG5, Me.Away, Me.ARat, Me.ALG1, Me.ALG2, Me.ALG3, Me.ALG4, Me.ALG5, Me.CAvF, Me.CAvA, Me.Scorepred, Me.HomeData, Me.AwayData, Me.HGC1, Me.HGC2, Me.HGC3, Me.HGC4, Me.HGC5, Me.AGC1, Me.AGC2, Me.AGC3, Me.AGC4, Me.AGC5})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Gold
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.Desktop
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView1.Location = New System.Drawing.Point(16, 70)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(990, 266)
        Me.DataGridView1.TabIndex = 3
        '
        'Check
        '
        Me.Check.HeaderText = ""
        Me.Check.Name = "Check"
        Me.Check.Width = 20
        '
        'ID
        '
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.Visible = False
        '
        'LeagueFlag
        '
        Me.LeagueFlag.HeaderText = ""
        Me.LeagueFlag.Name = "LeagueFlag"
        Me.LeagueFlag.Width = 30
        '
        'Home
        '
        Me.Home.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Home.DefaultCellStyle = DataGridViewCellStyle3
        Me.Home.FillWeight = 150.0!
        Me.Home.HeaderText = "Home"
        Me.Home.Name = "Home"
        Me.Home.ReadOnly = True
        Me.Home.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'HRat
        '
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HRat.DefaultCellStyle = DataGridViewCellStyle4
        Me.HRat.HeaderText = "HRat"
        Me.HRat.Name = "HRat"
        Me.HRat.ReadOnly = True
        Me.HRat.ToolTipText = "Home Team Rating Dominance"
        Me.HRat.Width = 35
        '
        'HLG1
        '
        Me.HLG1.HeaderText = "HLG1"
        Me.HLG1.Name = "HLG1"
        Me.HLG1.ReadOnly = True
        Me.HLG1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.HLG1.ToolTipText = "Latest Match Performance"
        Me.HLG1.Width = 50
        '
        'HLG2
        '
        Me.HLG2.HeaderText = "HLG2"
        Me.HLG2.Name = "HLG2"
        Me.HLG2.ReadOnly = True
        Me.HLG2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.HLG2.ToolTipText = "Second-to-latest Match Performance"
        Me.HLG2.Width = 50
        '
        'HLG3
        '
        Me.HLG3.HeaderText = "HLG3"
        Me.HLG3.Name = "HLG3"
        Me.HLG3.ReadOnly = True
        Me.HLG3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.HLG3.ToolTipText = "Third-to-latest Match Performance"
        Me.HLG3.Width = 50
        '
        'HLG4
        '
        Me.HLG4.HeaderText = "HLG4"
        Me.HLG4.Name = "HLG4"
        Me.HLG4.ReadOnly = True
        Me.HLG4.ToolTipText = "Fourth-to-latest Match Performance"
        Me.HLG4.Width = 50
        '
        'HLG5
        '
        Me.HLG5.DividerWidth = 2
        Me.HLG5.HeaderText = "HLG5"
        Me.HLG5.Name = "HLG5"
        Me.HLG5.ReadOnly = True
        Me.HLG5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.HLG5.ToolTipText = "Fifth-to-latest Match Performance"
        Me.HLG5.Width = 50
        '
        'Away
        '
        Me.Away.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Away.DefaultCellStyle = DataGridViewCellStyle5
        Me.Away.FillWeight = 150.0!
        Me.Away.HeaderText = "Away"
        Me.Away.Name = "Away"
        Me.Away.ReadOnly = True
        Me.Away.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'ARat
        '
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ARat.DefaultCellStyle = DataGridViewCellStyle6
        Me.ARat.HeaderText = "ARat"
        Me.ARat.Name = "ARat"
        Me.ARat.ReadOnly = True
        Me.ARat.ToolTipText = "Away Team Rating Dominance"
        Me.ARat.Width = 35
        '
        'ALG1
        '
        Me.ALG1.HeaderText = "ALG1"
        Me.ALG1.Name = "ALG1"
        Me.ALG1.ReadOnly = True
        Me.ALG1.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ALG1.ToolTipText = "Latest Match Performance"
        Me.ALG1.Width = 50
        '
        'ALG2
        '
        Me.ALG2.HeaderText = "ALG2"
        Me.ALG2.Name = "ALG2"
        Me.ALG2.ReadOnly = True
        Me.ALG2.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ALG2.ToolTipText = "Second-to-latest Match Performance"
        Me.ALG2.Width = 50
        '
        'ALG3
        '
        Me.ALG3.HeaderText = "ALG3"
        Me.ALG3.Name = "ALG3"
        Me.ALG3.ReadOnly = True
        Me.ALG3.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ALG3.ToolTipText = "Third-to-latest Match Performance"
        Me.ALG3.Width = 50
        '
        'ALG4
        '
        Me.ALG4.HeaderText = "ALG4"
        Me.ALG4.Name = "ALG4"
        Me.ALG4.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ALG4.ToolTipText = "Fourth-to-latest Match Performance"
        Me.ALG4.Width = 50
        '
        'ALG5
        '
        Me.ALG5.DividerWidth = 2
        Me.ALG5.HeaderText = "ALG5"
        Me.ALG5.Name = "ALG5"
        Me.ALG5.ReadOnly = True
        Me.ALG5.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ALG5.ToolTipText = "Fifth-to-latest Match Performance"
        Me.ALG5.Width = 50
        '
        'CAvF
        '
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CAvF.DefaultCellStyle = DataGridViewCellStyle7
        Me.CAvF.HeaderText = "CAF"
        Me.CAvF.Name = "CAvF"
        Me.CAvF.ReadOnly = True
        Me.CAvF.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CAvF.ToolTipText = "Average goals scored by these two teams in the last five matches"
        Me.CAvF.Width = 35
        '
        'CAvA
        '
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CAvA.DefaultCellStyle = DataGridViewCellStyle8
        Me.CAvA.HeaderText = "CAA"
        Me.CAvA.Name = "CAvA"
        Me.CAvA.ReadOnly = True
        Me.CAvA.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CAvA.ToolTipText = "Average goals conceded by these two teams in the last five matches"
        Me.CAvA.Width = 35
        '
        'Scorepred
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Scorepred.DefaultCellStyle = DataGridViewCellStyle9
        Me.Scorepred.HeaderText = "2.5+"
        Me.Scorepred.Name = "Scorepred"
        Me.Scorepred.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Scorepred.ToolTipText = "Matches that have resulted in more than 2.5 goals."
        Me.Scorepred.Width = 45
        '
        'HomeData
        '
        Me.HomeData.HeaderText = "HomeData"
        Me.HomeData.Name = "HomeData"
        Me.HomeData.Visible = False
        '
        'AwayData
        '
        Me.AwayData.HeaderText = "AwayData"
        Me.AwayData.Name = "AwayData"
        Me.AwayData.Visible = False
        '
        'HGC1
        '
        Me.HGC1.HeaderText = "HGC1"
        Me.HGC1.Name = "HGC1"
        Me.HGC1.Visible = False
        '
        'HGC2
        '
        Me.HGC2.HeaderText = "HGC2"
        Me.HGC2.Name = "HGC2"
        Me.HGC2.Visible = False
        '
        'HGC3
        '
        Me.HGC3.HeaderText = "HGC3"
        Me.HGC3.Name = "HGC3"
        Me.HGC3.Visible = False
        '
        'HGC4
        '
        Me.HGC4.HeaderText = "HGC4"
        Me.HGC4.Name = "HGC4"
        Me.HGC4.Visible = False
        '
        'HGC5
        '
        Me.HGC5.HeaderText = "HGC5"
        Me.HGC5.Name = "HGC5"
        Me.HGC5.Visible = False
        '
        'AGC1
        '
        Me.AGC1.HeaderText = "AGC1"
        Me.AGC1.Name = "AGC1"
        Me.AGC1.Visible = False
        '
        'AGC2
        '
        Me.AGC2.HeaderText = "AGC2"
        Me.AGC2.Name = "AGC2"
        Me.AGC2.Visible = False
        '
        'AGC3
        '
        Me.AGC3.HeaderText = "AGC3"
        Me.AGC3.Name = "AGC3"
        Me.AGC3.Visible = False
        '
        'AGC4
        '
        Me.AGC4.HeaderText = "AGC4"
        Me.AGC4.Name = "AGC4"
        Me.AGC4.Visible = False
        '
        'AGC5
        '
        Me.AGC5.HeaderText = "AGC5"
        Me.AGC5.Name = "AGC5"
        Me.AGC5.Visible = False
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(16, 126)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(131, 27)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Save Watchlist"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'txt_strongattacks
        '
        Me.txt_strongattacks.BackColor = System.Drawing.Color.White
        Me.txt_strongattacks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_strongattacks.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txt_strongattacks.Location = New System.Drawing.Point(16, 22)
        Me.txt_strongattacks.Multiline = True
        Me.txt_strongattacks.Name = "txt_strongattacks"
        Me.txt_strongattacks.ReadOnly = True
        Me.txt_strongattacks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_strongattacks.Size = New System.Drawing.Size(240, 98)
        Me.txt_strongattacks.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.txt_strongattacks, "Teams in capitals are deemed to have strong attacks, and are playing against sides" & _
                " with weak defences.")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 5)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(219, 15)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "STRONG ATTACKS vs Weak Defences"
        '
        'txt_fixturecount
        '
        Me.txt_fixturecount.AutoSize = True
        Me.txt_fixturecount.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_fixturecount.ForeColor = System.Drawing.Color.White
        Me.txt_fixturecount.Location = New System.Drawing.Point(290, 132)
        Me.txt_fixturecount.Name = "txt_fixturecount"
        Me.txt_fixturecount.Size = New System.Drawing.Size(78, 14)
        Me.txt_fixturecount.TabIndex = 10
        Me.txt_fixturecount.Text = "FixtureCount"
        Me.txt_fixturecount.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'pnl_delay
        '
        Me.pnl_delay.BackColor = System.Drawing.Color.DarkSlateGray
        Me.pnl_delay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnl_delay.Controls.Add(Me.txt_delay)
        Me.pnl_delay.Location = New System.Drawing.Point(236, 151)
        Me.pnl_delay.Name = "pnl_delay"
        Me.pnl_delay.Size = New System.Drawing.Size(561, 97)
        Me.pnl_delay.TabIndex = 11
        Me.pnl_delay.Visible = False
        '
        'txt_delay
        '
        Me.txt_delay.BackColor = System.Drawing.Color.DarkSlateGray
        Me.txt_delay.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txt_delay.Font = New System.Drawing.Font("Arial Narrow", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_delay.ForeColor = System.Drawing.Color.White
        Me.txt_delay.Location = New System.Drawing.Point(3, 36)
        Me.txt_delay.Name = "txt_delay"
        Me.txt_delay.ReadOnly = True
        Me.txt_delay.Size = New System.Drawing.Size(553, 25)
        Me.txt_delay.TabIndex = 1
        Me.txt_delay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pnl_controls
        '
        Me.pnl_controls.BackColor = System.Drawing.Color.Transparent
        Me.pnl_controls.Controls.Add(Me.curteam)
        Me.pnl_controls.Controls.Add(Me.DataGridView3)
        Me.pnl_controls.Controls.Add(Me.Label3)
        Me.pnl_controls.Controls.Add(Me.Button4)
        Me.pnl_controls.Controls.Add(Me.txt_fixturecount)
        Me.pnl_controls.Controls.Add(Me.Label4)
        Me.pnl_controls.Controls.Add(Me.txt_weakattacks)
        Me.pnl_controls.Controls.Add(Me.Label2)
        Me.pnl_controls.Controls.Add(Me.txt_strongattacks)
        Me.pnl_controls.Controls.Add(Me.Button2)
        Me.pnl_controls.Controls.Add(Me.Button1)
        Me.pnl_controls.Location = New System.Drawing.Point(-2, 368)
        Me.pnl_controls.Name = "pnl_controls"
        Me.pnl_controls.Size = New System.Drawing.Size(1027, 153)
        Me.pnl_controls.TabIndex = 12
        '
        'curteam
        '
        Me.curteam.AutoSize = True
        Me.curteam.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.curteam.ForeColor = System.Drawing.Color.White
        Me.curteam.Location = New System.Drawing.Point(517, 132)
        Me.curteam.Name = "curteam"
        Me.curteam.Size = New System.Drawing.Size(78, 14)
        Me.curteam.TabIndex = 21
        Me.curteam.Text = "FixtureCount"
        Me.curteam.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.curteam.Visible = False
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToDeleteRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridView3.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView3.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DataGridView3.ColumnHeadersHeight = 22
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.P, Me.W, Me.D, Me.L, Me.F, Me.A, Me.GPG, Me.GCPG, Me.Overs})
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3.DefaultCellStyle = DataGridViewCellStyle12
        Me.DataGridView3.GridColor = System.Drawing.Color.Gainsboro
        Me.DataGridView3.Location = New System.Drawing.Point(520, 23)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.ReadOnly = True
        Me.DataGridView3.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(489, 97)
        Me.DataGridView3.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(517, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(131, 15)
        Me.Label3.TabIndex = 18
        Me.Label3.Text = "Home/Away Statistics"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(149, 126)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(131, 27)
        Me.Button4.TabIndex = 16
        Me.Button4.Text = "Show Watchlist Only"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(263, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(216, 15)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "Weak Attacks vs STRONG DEFENCES"
        '
        'txt_weakattacks
        '
        Me.txt_weakattacks.BackColor = System.Drawing.Color.White
        Me.txt_weakattacks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_weakattacks.Font = New System.Drawing.Font("Arial", 8.0!)
        Me.txt_weakattacks.Location = New System.Drawing.Point(266, 22)
        Me.txt_weakattacks.Multiline = True
        Me.txt_weakattacks.Name = "txt_weakattacks"
        Me.txt_weakattacks.ReadOnly = True
        Me.txt_weakattacks.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_weakattacks.Size = New System.Drawing.Size(240, 98)
        Me.txt_weakattacks.TabIndex = 10
        Me.ToolTip2.SetToolTip(Me.txt_weakattacks, "Teams in capitals are deemed to have strong defences, and are playing against side" & _
                "s with weak attacks.")
        '
        'ToolTip1
        '
        Me.ToolTip1.ForeColor = System.Drawing.Color.Black
        Me.ToolTip1.ToolTipTitle = "STRONG ATTACKS vs Weak Defences"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Lavender
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(16, 335)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(990, 28)
        Me.Panel1.TabIndex = 13
        Me.Panel1.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(43, 15)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "Label7"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(965, 39)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(42, 27)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "Filter"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(417, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(285, 14)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "Only show matches where one team has scored at least "
        '
        'cmb_fltstars
        '
        Me.cmb_fltstars.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_fltstars.FormattingEnabled = True
        Me.cmb_fltstars.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.cmb_fltstars.Location = New System.Drawing.Point(702, 43)
        Me.cmb_fltstars.Name = "cmb_fltstars"
        Me.cmb_fltstars.Size = New System.Drawing.Size(29, 22)
        Me.cmb_fltstars.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(735, 46)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(32, 14)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "stars"
        '
        'cmb_flttimes
        '
        Me.cmb_flttimes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmb_flttimes.FormattingEnabled = True
        Me.cmb_flttimes.Items.AddRange(New Object() {"1", "2", "3", "4", "5"})
        Me.cmb_flttimes.Location = New System.Drawing.Point(768, 43)
        Me.cmb_flttimes.Name = "cmb_flttimes"
        Me.cmb_flttimes.Size = New System.Drawing.Size(29, 22)
        Me.cmb_flttimes.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(801, 46)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(157, 14)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "time(s) in the last five matches."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.CalraVan.My.Resources.Resources.sstest1
        Me.PictureBox1.Location = New System.Drawing.Point(16, 2)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(350, 67)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 5
        Me.PictureBox1.TabStop = False
        '
        'ToolTip2
        '
        Me.ToolTip2.ForeColor = System.Drawing.Color.Black
        Me.ToolTip2.ToolTipTitle = "Weak Attacks vs STRONG DEFENCES"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGridViewTextBoxColumn2.DefaultCellStyle = DataGridViewCellStyle13
        Me.DataGridViewTextBoxColumn2.FillWeight = 150.0!
        Me.DataGridViewTextBoxColumn2.HeaderText = "Team"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'P
        '
        Me.P.HeaderText = "P"
        Me.P.Name = "P"
        Me.P.ReadOnly = True
        Me.P.ToolTipText = "Matches Played"
        Me.P.Width = 30
        '
        'W
        '
        Me.W.HeaderText = "W"
        Me.W.Name = "W"
        Me.W.ReadOnly = True
        Me.W.ToolTipText = "Matches Won"
        Me.W.Width = 30
        '
        'D
        '
        Me.D.HeaderText = "D"
        Me.D.Name = "D"
        Me.D.ReadOnly = True
        Me.D.ToolTipText = "Matches Drawn"
        Me.D.Width = 30
        '
        'L
        '
        Me.L.HeaderText = "L"
        Me.L.Name = "L"
        Me.L.ReadOnly = True
        Me.L.ToolTipText = "Matches Lost"
        Me.L.Width = 30
        '
        'F
        '
        Me.F.HeaderText = "F"
        Me.F.Name = "F"
        Me.F.ReadOnly = True
        Me.F.ToolTipText = "Goals Scored"
        Me.F.Width = 30
        '
        'A
        '
        Me.A.HeaderText = "A"
        Me.A.Name = "A"
        Me.A.ReadOnly = True
        Me.A.ToolTipText = "Goals Conceded"
        Me.A.Width = 30
        '
        'GPG
        '
        Me.GPG.HeaderText = "GPG"
        Me.GPG.Name = "GPG"
        Me.GPG.ReadOnly = True
        Me.GPG.ToolTipText = "Goals Scored Per Game"
        Me.GPG.Width = 40
        '
        'GCPG
        '
        Me.GCPG.HeaderText = "GCPG"
        Me.GCPG.Name = "GCPG"
        Me.GCPG.ReadOnly = True
        Me.GCPG.ToolTipText = "Goals Conceded Per Game"
        Me.GCPG.Width = 40
        '
        'Overs
        '
        Me.Overs.HeaderText = "2.5+"
        Me.Overs.Name = "Overs"
        Me.Overs.ReadOnly = True
        Me.Overs.ToolTipText = "Number of matches that have ended over 2.5 goals"
        Me.Overs.Width = 40
        '
        'FixtureView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1018, 529)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.cmb_flttimes)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cmb_fltstars)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.pnl_controls)
        Me.Controls.Add(Me.pnl_delay)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FixtureView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CalraVan - Form Viewer"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_delay.ResumeLayout(False)
        Me.pnl_delay.PerformLayout()
        Me.pnl_controls.ResumeLayout(False)
        Me.pnl_controls.PerformLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents txt_strongattacks As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_fixturecount As System.Windows.Forms.Label
    Friend WithEvents pnl_delay As System.Windows.Forms.Panel
    Friend WithEvents pnl_controls As System.Windows.Forms.Panel
    Friend WithEvents txt_delay As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_weakattacks As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmb_fltstars As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmb_flttimes As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents curteam As System.Windows.Forms.Label
    Friend WithEvents Check As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LeagueFlag As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Home As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HRat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HLG1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents HLG2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents HLG3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents HLG4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents HLG5 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Away As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ARat As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ALG1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ALG2 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ALG3 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ALG4 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents ALG5 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents CAvF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CAvA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Scorepred As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HomeData As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AwayData As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HGC1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HGC2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HGC3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HGC4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HGC5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGC1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGC2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGC3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGC4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AGC5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents W As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents D As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents L As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents F As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents A As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GPG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GCPG As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Overs As System.Windows.Forms.DataGridViewTextBoxColumn

End Class

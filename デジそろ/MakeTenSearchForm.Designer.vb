Partial Class MakeTenSearchForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MakeTenSearchForm))
        Me.GcLabelLv = New GrapeCity.Win.Buttons.GcLabel()
        Me.MessageLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShapeHome = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonDecide = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcL99 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL98 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL97 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL96 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL95 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL94 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL93 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL92 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL91 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLL9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL89 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL88 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL87 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL86 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL85 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL84 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL83 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL82 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL81 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLL8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL79 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL78 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL77 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL76 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL75 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL74 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL73 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL72 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL71 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLL7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL69 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL68 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL67 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL66 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL65 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL64 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL63 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL62 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL61 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLL6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL59 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel58 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel57 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel56 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel55 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel54 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel53 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel52 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel51 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PlainLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel49 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel48 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel47 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel46 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel45 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel44 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel43 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel42 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel41 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PlainLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel39 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel38 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel37 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel36 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel35 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel34 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel33 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel32 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel31 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PlainLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel29 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel28 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel27 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel26 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel25 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel24 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel23 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel22 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel21 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PlainLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel19 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel18 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel17 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel16 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerLabel15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PlainLabelT9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.CorrectLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CorrectLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CorrectLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.MarkLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ResultPicture3 = New System.Windows.Forms.PictureBox()
        Me.ResultPicture2 = New System.Windows.Forms.PictureBox()
        Me.ResultPicture1 = New System.Windows.Forms.PictureBox()
        Me.GcLBTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MarkLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MarkLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.WinLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerCell14 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerCell13 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerCell12 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerCell11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LeftLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TopLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Lname = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        CType(Me.ResultPicture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultPicture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultPicture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GcLabelLv
        '
        Me.GcLabelLv.Font = New System.Drawing.Font("メイリオ", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelLv.Location = New System.Drawing.Point(82, 22)
        Me.GcLabelLv.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelLv.Name = "GcLabelLv"
        Me.GcLabelLv.Size = New System.Drawing.Size(190, 22)
        Me.GcLabelLv.TabIndex = 292
        Me.GcLabelLv.Text = "そろばんのきほん　れべる１1"
        Me.GcLabelLv.TextHAlign = GrapeCity.Win.Common.TextHAlign.Left
        Me.GcLabelLv.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'MessageLabel
        '
        Me.MessageLabel.BackColor = System.Drawing.Color.White
        Me.MessageLabel.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MessageLabel.Location = New System.Drawing.Point(779, 311)
        Me.MessageLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(84, 15)
        Me.MessageLabel.TabIndex = 1059
        Me.MessageLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.MessageLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcShapeHome
        '
        Me.GcShapeHome.ActiveImage = CType(resources.GetObject("GcShapeHome.ActiveImage"), System.Drawing.Image)
        Me.GcShapeHome.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeHome.DisableImage = CType(resources.GetObject("GcShapeHome.DisableImage"), System.Drawing.Image)
        Me.GcShapeHome.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeHome.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeHome.ForeColor = System.Drawing.Color.White
        Me.GcShapeHome.HoverImage = CType(resources.GetObject("GcShapeHome.HoverImage"), System.Drawing.Image)
        Me.GcShapeHome.Location = New System.Drawing.Point(915, 15)
        Me.GcShapeHome.Name = "GcShapeHome"
        Me.GcShapeHome.NormalImage = CType(resources.GetObject("GcShapeHome.NormalImage"), System.Drawing.Image)
        Me.GcShapeHome.PressedImage = CType(resources.GetObject("GcShapeHome.PressedImage"), System.Drawing.Image)
        Me.GcShapeHome.Size = New System.Drawing.Size(30, 30)
        Me.GcShapeHome.TabIndex = 1058
        Me.GcShapeHome.TabStop = False
        Me.GcShapeHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeHome.UseVisualStyleBackColor = True
        '
        'GcButtonDecide
        '
        Me.GcButtonDecide.ActiveImage = CType(resources.GetObject("GcButtonDecide.ActiveImage"), System.Drawing.Image)
        Me.GcButtonDecide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonDecide.DisableImage = CType(resources.GetObject("GcButtonDecide.DisableImage"), System.Drawing.Image)
        Me.GcButtonDecide.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonDecide.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonDecide.ForeColor = System.Drawing.Color.White
        Me.GcButtonDecide.HoverImage = CType(resources.GetObject("GcButtonDecide.HoverImage"), System.Drawing.Image)
        Me.GcButtonDecide.Location = New System.Drawing.Point(712, 388)
        Me.GcButtonDecide.Name = "GcButtonDecide"
        Me.GcButtonDecide.NormalImage = CType(resources.GetObject("GcButtonDecide.NormalImage"), System.Drawing.Image)
        Me.GcButtonDecide.PressedImage = CType(resources.GetObject("GcButtonDecide.PressedImage"), System.Drawing.Image)
        Me.GcButtonDecide.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonDecide.TabIndex = 1057
        Me.GcButtonDecide.TabStop = False
        Me.GcButtonDecide.Text = "けってい"
        Me.GcButtonDecide.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonDecide.UseVisualStyleBackColor = True
        Me.GcButtonDecide.Visible = False
        '
        'GcL99
        '
        Me.GcL99.BackColor = System.Drawing.Color.White
        Me.GcL99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL99.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL99.Location = New System.Drawing.Point(610, 430)
        Me.GcL99.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL99.Name = "GcL99"
        Me.GcL99.Size = New System.Drawing.Size(35, 35)
        Me.GcL99.TabIndex = 1056
        Me.GcL99.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL99.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL98
        '
        Me.GcL98.BackColor = System.Drawing.Color.White
        Me.GcL98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL98.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL98.Location = New System.Drawing.Point(576, 430)
        Me.GcL98.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL98.Name = "GcL98"
        Me.GcL98.Size = New System.Drawing.Size(35, 35)
        Me.GcL98.TabIndex = 1055
        Me.GcL98.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL98.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL97
        '
        Me.GcL97.BackColor = System.Drawing.Color.White
        Me.GcL97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL97.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL97.Location = New System.Drawing.Point(542, 430)
        Me.GcL97.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL97.Name = "GcL97"
        Me.GcL97.Size = New System.Drawing.Size(35, 35)
        Me.GcL97.TabIndex = 1054
        Me.GcL97.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL97.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL96
        '
        Me.GcL96.BackColor = System.Drawing.Color.White
        Me.GcL96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL96.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL96.Location = New System.Drawing.Point(508, 430)
        Me.GcL96.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL96.Name = "GcL96"
        Me.GcL96.Size = New System.Drawing.Size(35, 35)
        Me.GcL96.TabIndex = 1053
        Me.GcL96.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL96.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL95
        '
        Me.GcL95.BackColor = System.Drawing.Color.White
        Me.GcL95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL95.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL95.Location = New System.Drawing.Point(474, 430)
        Me.GcL95.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL95.Name = "GcL95"
        Me.GcL95.Size = New System.Drawing.Size(35, 35)
        Me.GcL95.TabIndex = 1052
        Me.GcL95.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL95.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL94
        '
        Me.GcL94.BackColor = System.Drawing.Color.White
        Me.GcL94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL94.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL94.Location = New System.Drawing.Point(440, 430)
        Me.GcL94.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL94.Name = "GcL94"
        Me.GcL94.Size = New System.Drawing.Size(35, 35)
        Me.GcL94.TabIndex = 1051
        Me.GcL94.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL94.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL93
        '
        Me.GcL93.BackColor = System.Drawing.Color.White
        Me.GcL93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL93.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL93.Location = New System.Drawing.Point(406, 430)
        Me.GcL93.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL93.Name = "GcL93"
        Me.GcL93.Size = New System.Drawing.Size(35, 35)
        Me.GcL93.TabIndex = 1050
        Me.GcL93.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL93.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL92
        '
        Me.GcL92.BackColor = System.Drawing.Color.White
        Me.GcL92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL92.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL92.Location = New System.Drawing.Point(372, 430)
        Me.GcL92.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL92.Name = "GcL92"
        Me.GcL92.Size = New System.Drawing.Size(35, 35)
        Me.GcL92.TabIndex = 1049
        Me.GcL92.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL92.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL91
        '
        Me.GcL91.BackColor = System.Drawing.Color.White
        Me.GcL91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL91.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL91.Location = New System.Drawing.Point(338, 430)
        Me.GcL91.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL91.Name = "GcL91"
        Me.GcL91.Size = New System.Drawing.Size(35, 35)
        Me.GcL91.TabIndex = 1048
        Me.GcL91.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL91.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLL9
        '
        Me.GcLL9.BackColor = System.Drawing.Color.White
        Me.GcLL9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLL9.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLL9.Location = New System.Drawing.Point(304, 430)
        Me.GcLL9.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLL9.Name = "GcLL9"
        Me.GcLL9.Size = New System.Drawing.Size(35, 35)
        Me.GcLL9.TabIndex = 1047
        Me.GcLL9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLL9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL89
        '
        Me.GcL89.BackColor = System.Drawing.Color.White
        Me.GcL89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL89.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL89.Location = New System.Drawing.Point(610, 396)
        Me.GcL89.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL89.Name = "GcL89"
        Me.GcL89.Size = New System.Drawing.Size(35, 35)
        Me.GcL89.TabIndex = 1046
        Me.GcL89.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL89.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL88
        '
        Me.GcL88.BackColor = System.Drawing.Color.White
        Me.GcL88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL88.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL88.Location = New System.Drawing.Point(576, 396)
        Me.GcL88.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL88.Name = "GcL88"
        Me.GcL88.Size = New System.Drawing.Size(35, 35)
        Me.GcL88.TabIndex = 1045
        Me.GcL88.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL88.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL87
        '
        Me.GcL87.BackColor = System.Drawing.Color.White
        Me.GcL87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL87.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL87.Location = New System.Drawing.Point(542, 396)
        Me.GcL87.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL87.Name = "GcL87"
        Me.GcL87.Size = New System.Drawing.Size(35, 35)
        Me.GcL87.TabIndex = 1044
        Me.GcL87.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL87.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL86
        '
        Me.GcL86.BackColor = System.Drawing.Color.White
        Me.GcL86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL86.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL86.Location = New System.Drawing.Point(508, 396)
        Me.GcL86.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL86.Name = "GcL86"
        Me.GcL86.Size = New System.Drawing.Size(35, 35)
        Me.GcL86.TabIndex = 1043
        Me.GcL86.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL86.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL85
        '
        Me.GcL85.BackColor = System.Drawing.Color.White
        Me.GcL85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL85.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL85.Location = New System.Drawing.Point(474, 396)
        Me.GcL85.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL85.Name = "GcL85"
        Me.GcL85.Size = New System.Drawing.Size(35, 35)
        Me.GcL85.TabIndex = 1042
        Me.GcL85.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL85.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL84
        '
        Me.GcL84.BackColor = System.Drawing.Color.White
        Me.GcL84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL84.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL84.Location = New System.Drawing.Point(440, 396)
        Me.GcL84.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL84.Name = "GcL84"
        Me.GcL84.Size = New System.Drawing.Size(35, 35)
        Me.GcL84.TabIndex = 1041
        Me.GcL84.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL84.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL83
        '
        Me.GcL83.BackColor = System.Drawing.Color.White
        Me.GcL83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL83.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL83.Location = New System.Drawing.Point(406, 396)
        Me.GcL83.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL83.Name = "GcL83"
        Me.GcL83.Size = New System.Drawing.Size(35, 35)
        Me.GcL83.TabIndex = 1040
        Me.GcL83.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL83.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL82
        '
        Me.GcL82.BackColor = System.Drawing.Color.White
        Me.GcL82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL82.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL82.Location = New System.Drawing.Point(372, 396)
        Me.GcL82.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL82.Name = "GcL82"
        Me.GcL82.Size = New System.Drawing.Size(35, 35)
        Me.GcL82.TabIndex = 1039
        Me.GcL82.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL82.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL81
        '
        Me.GcL81.BackColor = System.Drawing.Color.White
        Me.GcL81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL81.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL81.Location = New System.Drawing.Point(338, 396)
        Me.GcL81.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL81.Name = "GcL81"
        Me.GcL81.Size = New System.Drawing.Size(35, 35)
        Me.GcL81.TabIndex = 1038
        Me.GcL81.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL81.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLL8
        '
        Me.GcLL8.BackColor = System.Drawing.Color.White
        Me.GcLL8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLL8.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLL8.Location = New System.Drawing.Point(304, 396)
        Me.GcLL8.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLL8.Name = "GcLL8"
        Me.GcLL8.Size = New System.Drawing.Size(35, 35)
        Me.GcLL8.TabIndex = 1037
        Me.GcLL8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLL8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL79
        '
        Me.GcL79.BackColor = System.Drawing.Color.White
        Me.GcL79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL79.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL79.Location = New System.Drawing.Point(610, 362)
        Me.GcL79.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL79.Name = "GcL79"
        Me.GcL79.Size = New System.Drawing.Size(35, 35)
        Me.GcL79.TabIndex = 1036
        Me.GcL79.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL79.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL78
        '
        Me.GcL78.BackColor = System.Drawing.Color.White
        Me.GcL78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL78.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL78.Location = New System.Drawing.Point(576, 362)
        Me.GcL78.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL78.Name = "GcL78"
        Me.GcL78.Size = New System.Drawing.Size(35, 35)
        Me.GcL78.TabIndex = 1035
        Me.GcL78.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL78.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL77
        '
        Me.GcL77.BackColor = System.Drawing.Color.White
        Me.GcL77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL77.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL77.Location = New System.Drawing.Point(542, 362)
        Me.GcL77.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL77.Name = "GcL77"
        Me.GcL77.Size = New System.Drawing.Size(35, 35)
        Me.GcL77.TabIndex = 1034
        Me.GcL77.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL77.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL76
        '
        Me.GcL76.BackColor = System.Drawing.Color.White
        Me.GcL76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL76.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL76.Location = New System.Drawing.Point(508, 362)
        Me.GcL76.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL76.Name = "GcL76"
        Me.GcL76.Size = New System.Drawing.Size(35, 35)
        Me.GcL76.TabIndex = 1033
        Me.GcL76.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL76.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL75
        '
        Me.GcL75.BackColor = System.Drawing.Color.White
        Me.GcL75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL75.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL75.Location = New System.Drawing.Point(474, 362)
        Me.GcL75.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL75.Name = "GcL75"
        Me.GcL75.Size = New System.Drawing.Size(35, 35)
        Me.GcL75.TabIndex = 1032
        Me.GcL75.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL75.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL74
        '
        Me.GcL74.BackColor = System.Drawing.Color.White
        Me.GcL74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL74.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL74.Location = New System.Drawing.Point(440, 362)
        Me.GcL74.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL74.Name = "GcL74"
        Me.GcL74.Size = New System.Drawing.Size(35, 35)
        Me.GcL74.TabIndex = 1031
        Me.GcL74.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL74.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL73
        '
        Me.GcL73.BackColor = System.Drawing.Color.White
        Me.GcL73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL73.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL73.Location = New System.Drawing.Point(406, 362)
        Me.GcL73.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL73.Name = "GcL73"
        Me.GcL73.Size = New System.Drawing.Size(35, 35)
        Me.GcL73.TabIndex = 1030
        Me.GcL73.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL73.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL72
        '
        Me.GcL72.BackColor = System.Drawing.Color.White
        Me.GcL72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL72.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL72.Location = New System.Drawing.Point(372, 362)
        Me.GcL72.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL72.Name = "GcL72"
        Me.GcL72.Size = New System.Drawing.Size(35, 35)
        Me.GcL72.TabIndex = 1029
        Me.GcL72.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL72.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL71
        '
        Me.GcL71.BackColor = System.Drawing.Color.White
        Me.GcL71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL71.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL71.Location = New System.Drawing.Point(338, 362)
        Me.GcL71.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL71.Name = "GcL71"
        Me.GcL71.Size = New System.Drawing.Size(35, 35)
        Me.GcL71.TabIndex = 1028
        Me.GcL71.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL71.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLL7
        '
        Me.GcLL7.BackColor = System.Drawing.Color.White
        Me.GcLL7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLL7.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLL7.Location = New System.Drawing.Point(304, 362)
        Me.GcLL7.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLL7.Name = "GcLL7"
        Me.GcLL7.Size = New System.Drawing.Size(35, 35)
        Me.GcLL7.TabIndex = 1027
        Me.GcLL7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLL7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL69
        '
        Me.GcL69.BackColor = System.Drawing.Color.White
        Me.GcL69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL69.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL69.Location = New System.Drawing.Point(610, 328)
        Me.GcL69.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL69.Name = "GcL69"
        Me.GcL69.Size = New System.Drawing.Size(35, 35)
        Me.GcL69.TabIndex = 1026
        Me.GcL69.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL69.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL68
        '
        Me.GcL68.BackColor = System.Drawing.Color.White
        Me.GcL68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL68.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL68.Location = New System.Drawing.Point(576, 328)
        Me.GcL68.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL68.Name = "GcL68"
        Me.GcL68.Size = New System.Drawing.Size(35, 35)
        Me.GcL68.TabIndex = 1025
        Me.GcL68.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL68.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL67
        '
        Me.GcL67.BackColor = System.Drawing.Color.White
        Me.GcL67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL67.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL67.Location = New System.Drawing.Point(542, 328)
        Me.GcL67.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL67.Name = "GcL67"
        Me.GcL67.Size = New System.Drawing.Size(35, 35)
        Me.GcL67.TabIndex = 1024
        Me.GcL67.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL67.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL66
        '
        Me.GcL66.BackColor = System.Drawing.Color.White
        Me.GcL66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL66.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL66.Location = New System.Drawing.Point(508, 328)
        Me.GcL66.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL66.Name = "GcL66"
        Me.GcL66.Size = New System.Drawing.Size(35, 35)
        Me.GcL66.TabIndex = 1023
        Me.GcL66.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL66.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL65
        '
        Me.GcL65.BackColor = System.Drawing.Color.White
        Me.GcL65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL65.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL65.Location = New System.Drawing.Point(474, 328)
        Me.GcL65.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL65.Name = "GcL65"
        Me.GcL65.Size = New System.Drawing.Size(35, 35)
        Me.GcL65.TabIndex = 1022
        Me.GcL65.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL65.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL64
        '
        Me.GcL64.BackColor = System.Drawing.Color.White
        Me.GcL64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL64.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL64.Location = New System.Drawing.Point(440, 328)
        Me.GcL64.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL64.Name = "GcL64"
        Me.GcL64.Size = New System.Drawing.Size(35, 35)
        Me.GcL64.TabIndex = 1021
        Me.GcL64.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL64.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL63
        '
        Me.GcL63.BackColor = System.Drawing.Color.White
        Me.GcL63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL63.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL63.Location = New System.Drawing.Point(406, 328)
        Me.GcL63.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL63.Name = "GcL63"
        Me.GcL63.Size = New System.Drawing.Size(35, 35)
        Me.GcL63.TabIndex = 1020
        Me.GcL63.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL63.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL62
        '
        Me.GcL62.BackColor = System.Drawing.Color.White
        Me.GcL62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL62.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL62.Location = New System.Drawing.Point(372, 328)
        Me.GcL62.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL62.Name = "GcL62"
        Me.GcL62.Size = New System.Drawing.Size(35, 35)
        Me.GcL62.TabIndex = 1019
        Me.GcL62.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL62.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL61
        '
        Me.GcL61.BackColor = System.Drawing.Color.White
        Me.GcL61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL61.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL61.Location = New System.Drawing.Point(338, 328)
        Me.GcL61.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL61.Name = "GcL61"
        Me.GcL61.Size = New System.Drawing.Size(35, 35)
        Me.GcL61.TabIndex = 1018
        Me.GcL61.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL61.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLL6
        '
        Me.GcLL6.BackColor = System.Drawing.Color.White
        Me.GcLL6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLL6.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLL6.Location = New System.Drawing.Point(304, 328)
        Me.GcLL6.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLL6.Name = "GcLL6"
        Me.GcLL6.Size = New System.Drawing.Size(35, 35)
        Me.GcLL6.TabIndex = 1017
        Me.GcLL6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLL6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL59
        '
        Me.GcL59.BackColor = System.Drawing.Color.White
        Me.GcL59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL59.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL59.Location = New System.Drawing.Point(610, 294)
        Me.GcL59.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL59.Name = "GcL59"
        Me.GcL59.Size = New System.Drawing.Size(35, 35)
        Me.GcL59.TabIndex = 1016
        Me.GcL59.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL59.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel58
        '
        Me.AnswerLabel58.BackColor = System.Drawing.Color.White
        Me.AnswerLabel58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel58.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel58.Location = New System.Drawing.Point(576, 294)
        Me.AnswerLabel58.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel58.Name = "AnswerLabel58"
        Me.AnswerLabel58.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel58.TabIndex = 1015
        Me.AnswerLabel58.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel58.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel57
        '
        Me.AnswerLabel57.BackColor = System.Drawing.Color.White
        Me.AnswerLabel57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel57.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel57.Location = New System.Drawing.Point(542, 294)
        Me.AnswerLabel57.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel57.Name = "AnswerLabel57"
        Me.AnswerLabel57.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel57.TabIndex = 1014
        Me.AnswerLabel57.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel57.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel56
        '
        Me.AnswerLabel56.BackColor = System.Drawing.Color.White
        Me.AnswerLabel56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel56.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel56.Location = New System.Drawing.Point(508, 294)
        Me.AnswerLabel56.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel56.Name = "AnswerLabel56"
        Me.AnswerLabel56.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel56.TabIndex = 1013
        Me.AnswerLabel56.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel56.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel55
        '
        Me.AnswerLabel55.BackColor = System.Drawing.Color.White
        Me.AnswerLabel55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel55.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel55.Location = New System.Drawing.Point(474, 294)
        Me.AnswerLabel55.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel55.Name = "AnswerLabel55"
        Me.AnswerLabel55.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel55.TabIndex = 1012
        Me.AnswerLabel55.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel55.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel54
        '
        Me.AnswerLabel54.BackColor = System.Drawing.Color.White
        Me.AnswerLabel54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel54.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel54.Location = New System.Drawing.Point(440, 294)
        Me.AnswerLabel54.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel54.Name = "AnswerLabel54"
        Me.AnswerLabel54.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel54.TabIndex = 1011
        Me.AnswerLabel54.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel54.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel53
        '
        Me.AnswerLabel53.BackColor = System.Drawing.Color.White
        Me.AnswerLabel53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel53.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel53.Location = New System.Drawing.Point(406, 294)
        Me.AnswerLabel53.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel53.Name = "AnswerLabel53"
        Me.AnswerLabel53.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel53.TabIndex = 1010
        Me.AnswerLabel53.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel53.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel52
        '
        Me.AnswerLabel52.BackColor = System.Drawing.Color.White
        Me.AnswerLabel52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel52.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel52.Location = New System.Drawing.Point(372, 294)
        Me.AnswerLabel52.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel52.Name = "AnswerLabel52"
        Me.AnswerLabel52.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel52.TabIndex = 1009
        Me.AnswerLabel52.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel52.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel51
        '
        Me.AnswerLabel51.BackColor = System.Drawing.Color.White
        Me.AnswerLabel51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel51.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel51.Location = New System.Drawing.Point(338, 294)
        Me.AnswerLabel51.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel51.Name = "AnswerLabel51"
        Me.AnswerLabel51.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel51.TabIndex = 1008
        Me.AnswerLabel51.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel51.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'PlainLabel5
        '
        Me.PlainLabel5.BackColor = System.Drawing.Color.White
        Me.PlainLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlainLabel5.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PlainLabel5.Location = New System.Drawing.Point(304, 294)
        Me.PlainLabel5.Margin = New System.Windows.Forms.Padding(0)
        Me.PlainLabel5.Name = "PlainLabel5"
        Me.PlainLabel5.Size = New System.Drawing.Size(35, 35)
        Me.PlainLabel5.TabIndex = 1007
        Me.PlainLabel5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.PlainLabel5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel49
        '
        Me.AnswerLabel49.BackColor = System.Drawing.Color.White
        Me.AnswerLabel49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel49.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel49.Location = New System.Drawing.Point(610, 260)
        Me.AnswerLabel49.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel49.Name = "AnswerLabel49"
        Me.AnswerLabel49.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel49.TabIndex = 1006
        Me.AnswerLabel49.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel49.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel48
        '
        Me.AnswerLabel48.BackColor = System.Drawing.Color.White
        Me.AnswerLabel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel48.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel48.Location = New System.Drawing.Point(576, 260)
        Me.AnswerLabel48.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel48.Name = "AnswerLabel48"
        Me.AnswerLabel48.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel48.TabIndex = 1005
        Me.AnswerLabel48.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel48.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel47
        '
        Me.AnswerLabel47.BackColor = System.Drawing.Color.White
        Me.AnswerLabel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel47.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel47.Location = New System.Drawing.Point(542, 260)
        Me.AnswerLabel47.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel47.Name = "AnswerLabel47"
        Me.AnswerLabel47.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel47.TabIndex = 1004
        Me.AnswerLabel47.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel47.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel46
        '
        Me.AnswerLabel46.BackColor = System.Drawing.Color.White
        Me.AnswerLabel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel46.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel46.Location = New System.Drawing.Point(508, 260)
        Me.AnswerLabel46.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel46.Name = "AnswerLabel46"
        Me.AnswerLabel46.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel46.TabIndex = 1003
        Me.AnswerLabel46.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel46.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel45
        '
        Me.AnswerLabel45.BackColor = System.Drawing.Color.White
        Me.AnswerLabel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel45.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel45.Location = New System.Drawing.Point(474, 260)
        Me.AnswerLabel45.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel45.Name = "AnswerLabel45"
        Me.AnswerLabel45.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel45.TabIndex = 1002
        Me.AnswerLabel45.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel45.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel44
        '
        Me.AnswerLabel44.BackColor = System.Drawing.Color.White
        Me.AnswerLabel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel44.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel44.Location = New System.Drawing.Point(440, 260)
        Me.AnswerLabel44.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel44.Name = "AnswerLabel44"
        Me.AnswerLabel44.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel44.TabIndex = 1001
        Me.AnswerLabel44.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel44.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel43
        '
        Me.AnswerLabel43.BackColor = System.Drawing.Color.White
        Me.AnswerLabel43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel43.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel43.Location = New System.Drawing.Point(406, 260)
        Me.AnswerLabel43.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel43.Name = "AnswerLabel43"
        Me.AnswerLabel43.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel43.TabIndex = 1000
        Me.AnswerLabel43.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel43.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel42
        '
        Me.AnswerLabel42.BackColor = System.Drawing.Color.White
        Me.AnswerLabel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel42.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel42.Location = New System.Drawing.Point(372, 260)
        Me.AnswerLabel42.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel42.Name = "AnswerLabel42"
        Me.AnswerLabel42.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel42.TabIndex = 999
        Me.AnswerLabel42.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel42.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel41
        '
        Me.AnswerLabel41.BackColor = System.Drawing.Color.White
        Me.AnswerLabel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel41.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel41.Location = New System.Drawing.Point(338, 260)
        Me.AnswerLabel41.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel41.Name = "AnswerLabel41"
        Me.AnswerLabel41.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel41.TabIndex = 998
        Me.AnswerLabel41.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel41.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'PlainLabel4
        '
        Me.PlainLabel4.BackColor = System.Drawing.Color.White
        Me.PlainLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlainLabel4.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PlainLabel4.Location = New System.Drawing.Point(304, 260)
        Me.PlainLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.PlainLabel4.Name = "PlainLabel4"
        Me.PlainLabel4.Size = New System.Drawing.Size(35, 35)
        Me.PlainLabel4.TabIndex = 997
        Me.PlainLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.PlainLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel39
        '
        Me.AnswerLabel39.BackColor = System.Drawing.Color.White
        Me.AnswerLabel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel39.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel39.Location = New System.Drawing.Point(610, 226)
        Me.AnswerLabel39.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel39.Name = "AnswerLabel39"
        Me.AnswerLabel39.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel39.TabIndex = 996
        Me.AnswerLabel39.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel39.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel38
        '
        Me.AnswerLabel38.BackColor = System.Drawing.Color.White
        Me.AnswerLabel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel38.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel38.Location = New System.Drawing.Point(576, 226)
        Me.AnswerLabel38.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel38.Name = "AnswerLabel38"
        Me.AnswerLabel38.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel38.TabIndex = 995
        Me.AnswerLabel38.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel38.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel37
        '
        Me.AnswerLabel37.BackColor = System.Drawing.Color.White
        Me.AnswerLabel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel37.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel37.Location = New System.Drawing.Point(542, 226)
        Me.AnswerLabel37.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel37.Name = "AnswerLabel37"
        Me.AnswerLabel37.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel37.TabIndex = 994
        Me.AnswerLabel37.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel37.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel36
        '
        Me.AnswerLabel36.BackColor = System.Drawing.Color.White
        Me.AnswerLabel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel36.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel36.Location = New System.Drawing.Point(508, 226)
        Me.AnswerLabel36.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel36.Name = "AnswerLabel36"
        Me.AnswerLabel36.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel36.TabIndex = 993
        Me.AnswerLabel36.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel36.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel35
        '
        Me.AnswerLabel35.BackColor = System.Drawing.Color.White
        Me.AnswerLabel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel35.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel35.Location = New System.Drawing.Point(474, 226)
        Me.AnswerLabel35.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel35.Name = "AnswerLabel35"
        Me.AnswerLabel35.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel35.TabIndex = 992
        Me.AnswerLabel35.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel35.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel34
        '
        Me.AnswerLabel34.BackColor = System.Drawing.Color.White
        Me.AnswerLabel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel34.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel34.Location = New System.Drawing.Point(440, 226)
        Me.AnswerLabel34.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel34.Name = "AnswerLabel34"
        Me.AnswerLabel34.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel34.TabIndex = 991
        Me.AnswerLabel34.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel34.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel33
        '
        Me.AnswerLabel33.BackColor = System.Drawing.Color.White
        Me.AnswerLabel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel33.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel33.Location = New System.Drawing.Point(406, 226)
        Me.AnswerLabel33.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel33.Name = "AnswerLabel33"
        Me.AnswerLabel33.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel33.TabIndex = 990
        Me.AnswerLabel33.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel33.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel32
        '
        Me.AnswerLabel32.BackColor = System.Drawing.Color.White
        Me.AnswerLabel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel32.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel32.Location = New System.Drawing.Point(372, 226)
        Me.AnswerLabel32.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel32.Name = "AnswerLabel32"
        Me.AnswerLabel32.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel32.TabIndex = 989
        Me.AnswerLabel32.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel32.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel31
        '
        Me.AnswerLabel31.BackColor = System.Drawing.Color.White
        Me.AnswerLabel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel31.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel31.Location = New System.Drawing.Point(338, 226)
        Me.AnswerLabel31.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel31.Name = "AnswerLabel31"
        Me.AnswerLabel31.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel31.TabIndex = 988
        Me.AnswerLabel31.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel31.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'PlainLabel3
        '
        Me.PlainLabel3.BackColor = System.Drawing.Color.White
        Me.PlainLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlainLabel3.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PlainLabel3.Location = New System.Drawing.Point(304, 226)
        Me.PlainLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.PlainLabel3.Name = "PlainLabel3"
        Me.PlainLabel3.Size = New System.Drawing.Size(35, 35)
        Me.PlainLabel3.TabIndex = 987
        Me.PlainLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.PlainLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel29
        '
        Me.AnswerLabel29.BackColor = System.Drawing.Color.White
        Me.AnswerLabel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel29.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel29.Location = New System.Drawing.Point(610, 193)
        Me.AnswerLabel29.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel29.Name = "AnswerLabel29"
        Me.AnswerLabel29.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel29.TabIndex = 986
        Me.AnswerLabel29.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel29.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel28
        '
        Me.AnswerLabel28.BackColor = System.Drawing.Color.White
        Me.AnswerLabel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel28.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel28.Location = New System.Drawing.Point(576, 193)
        Me.AnswerLabel28.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel28.Name = "AnswerLabel28"
        Me.AnswerLabel28.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel28.TabIndex = 985
        Me.AnswerLabel28.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel28.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel27
        '
        Me.AnswerLabel27.BackColor = System.Drawing.Color.White
        Me.AnswerLabel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel27.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel27.Location = New System.Drawing.Point(542, 193)
        Me.AnswerLabel27.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel27.Name = "AnswerLabel27"
        Me.AnswerLabel27.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel27.TabIndex = 984
        Me.AnswerLabel27.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel27.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel26
        '
        Me.AnswerLabel26.BackColor = System.Drawing.Color.White
        Me.AnswerLabel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel26.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel26.Location = New System.Drawing.Point(508, 193)
        Me.AnswerLabel26.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel26.Name = "AnswerLabel26"
        Me.AnswerLabel26.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel26.TabIndex = 983
        Me.AnswerLabel26.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel26.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel25
        '
        Me.AnswerLabel25.BackColor = System.Drawing.Color.White
        Me.AnswerLabel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel25.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel25.Location = New System.Drawing.Point(474, 193)
        Me.AnswerLabel25.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel25.Name = "AnswerLabel25"
        Me.AnswerLabel25.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel25.TabIndex = 982
        Me.AnswerLabel25.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel25.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel24
        '
        Me.AnswerLabel24.BackColor = System.Drawing.Color.White
        Me.AnswerLabel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel24.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel24.Location = New System.Drawing.Point(440, 193)
        Me.AnswerLabel24.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel24.Name = "AnswerLabel24"
        Me.AnswerLabel24.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel24.TabIndex = 981
        Me.AnswerLabel24.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel24.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel23
        '
        Me.AnswerLabel23.BackColor = System.Drawing.Color.White
        Me.AnswerLabel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel23.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel23.Location = New System.Drawing.Point(406, 193)
        Me.AnswerLabel23.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel23.Name = "AnswerLabel23"
        Me.AnswerLabel23.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel23.TabIndex = 980
        Me.AnswerLabel23.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel23.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel22
        '
        Me.AnswerLabel22.BackColor = System.Drawing.Color.White
        Me.AnswerLabel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel22.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel22.Location = New System.Drawing.Point(372, 193)
        Me.AnswerLabel22.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel22.Name = "AnswerLabel22"
        Me.AnswerLabel22.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel22.TabIndex = 979
        Me.AnswerLabel22.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel22.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel21
        '
        Me.AnswerLabel21.BackColor = System.Drawing.Color.White
        Me.AnswerLabel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel21.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel21.Location = New System.Drawing.Point(338, 193)
        Me.AnswerLabel21.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel21.Name = "AnswerLabel21"
        Me.AnswerLabel21.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel21.TabIndex = 978
        Me.AnswerLabel21.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel21.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'PlainLabel2
        '
        Me.PlainLabel2.BackColor = System.Drawing.Color.White
        Me.PlainLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlainLabel2.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PlainLabel2.Location = New System.Drawing.Point(304, 193)
        Me.PlainLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.PlainLabel2.Name = "PlainLabel2"
        Me.PlainLabel2.Size = New System.Drawing.Size(35, 35)
        Me.PlainLabel2.TabIndex = 977
        Me.PlainLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.PlainLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel19
        '
        Me.AnswerLabel19.BackColor = System.Drawing.Color.White
        Me.AnswerLabel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel19.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel19.Location = New System.Drawing.Point(610, 159)
        Me.AnswerLabel19.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel19.Name = "AnswerLabel19"
        Me.AnswerLabel19.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel19.TabIndex = 976
        Me.AnswerLabel19.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel19.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel18
        '
        Me.AnswerLabel18.BackColor = System.Drawing.Color.White
        Me.AnswerLabel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel18.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel18.Location = New System.Drawing.Point(576, 159)
        Me.AnswerLabel18.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel18.Name = "AnswerLabel18"
        Me.AnswerLabel18.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel18.TabIndex = 975
        Me.AnswerLabel18.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel18.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel17
        '
        Me.AnswerLabel17.BackColor = System.Drawing.Color.White
        Me.AnswerLabel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel17.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel17.Location = New System.Drawing.Point(542, 159)
        Me.AnswerLabel17.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel17.Name = "AnswerLabel17"
        Me.AnswerLabel17.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel17.TabIndex = 974
        Me.AnswerLabel17.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel17.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel16
        '
        Me.AnswerLabel16.BackColor = System.Drawing.Color.White
        Me.AnswerLabel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel16.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel16.Location = New System.Drawing.Point(508, 159)
        Me.AnswerLabel16.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel16.Name = "AnswerLabel16"
        Me.AnswerLabel16.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel16.TabIndex = 973
        Me.AnswerLabel16.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel16.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerLabel15
        '
        Me.AnswerLabel15.BackColor = System.Drawing.Color.White
        Me.AnswerLabel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerLabel15.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerLabel15.Location = New System.Drawing.Point(474, 159)
        Me.AnswerLabel15.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerLabel15.Name = "AnswerLabel15"
        Me.AnswerLabel15.Size = New System.Drawing.Size(35, 35)
        Me.AnswerLabel15.TabIndex = 972
        Me.AnswerLabel15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerLabel15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'PlainLabelT9
        '
        Me.PlainLabelT9.BackColor = System.Drawing.Color.White
        Me.PlainLabelT9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PlainLabelT9.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PlainLabelT9.Location = New System.Drawing.Point(610, 125)
        Me.PlainLabelT9.Margin = New System.Windows.Forms.Padding(0)
        Me.PlainLabelT9.Name = "PlainLabelT9"
        Me.PlainLabelT9.Size = New System.Drawing.Size(35, 35)
        Me.PlainLabelT9.TabIndex = 971
        Me.PlainLabelT9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.PlainLabelT9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel8
        '
        Me.TopLabel8.BackColor = System.Drawing.Color.White
        Me.TopLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel8.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TopLabel8.Location = New System.Drawing.Point(576, 125)
        Me.TopLabel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel8.Name = "TopLabel8"
        Me.TopLabel8.Size = New System.Drawing.Size(35, 35)
        Me.TopLabel8.TabIndex = 970
        Me.TopLabel8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.TopLabel8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel7
        '
        Me.TopLabel7.BackColor = System.Drawing.Color.White
        Me.TopLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel7.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TopLabel7.Location = New System.Drawing.Point(542, 125)
        Me.TopLabel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel7.Name = "TopLabel7"
        Me.TopLabel7.Size = New System.Drawing.Size(35, 35)
        Me.TopLabel7.TabIndex = 969
        Me.TopLabel7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.TopLabel7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel6
        '
        Me.TopLabel6.BackColor = System.Drawing.Color.White
        Me.TopLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel6.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TopLabel6.Location = New System.Drawing.Point(508, 125)
        Me.TopLabel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel6.Name = "TopLabel6"
        Me.TopLabel6.Size = New System.Drawing.Size(35, 35)
        Me.TopLabel6.TabIndex = 968
        Me.TopLabel6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.TopLabel6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel5
        '
        Me.TopLabel5.BackColor = System.Drawing.Color.White
        Me.TopLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel5.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TopLabel5.Location = New System.Drawing.Point(474, 125)
        Me.TopLabel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel5.Name = "TopLabel5"
        Me.TopLabel5.Size = New System.Drawing.Size(35, 35)
        Me.TopLabel5.TabIndex = 967
        Me.TopLabel5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.TopLabel5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcButtonAgainB
        '
        Me.GcButtonAgainB.ActiveImage = CType(resources.GetObject("GcButtonAgainB.ActiveImage"), System.Drawing.Image)
        Me.GcButtonAgainB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonAgainB.DisableImage = CType(resources.GetObject("GcButtonAgainB.DisableImage"), System.Drawing.Image)
        Me.GcButtonAgainB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonAgainB.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonAgainB.ForeColor = System.Drawing.Color.White
        Me.GcButtonAgainB.HoverImage = CType(resources.GetObject("GcButtonAgainB.HoverImage"), System.Drawing.Image)
        Me.GcButtonAgainB.Location = New System.Drawing.Point(670, 383)
        Me.GcButtonAgainB.Name = "GcButtonAgainB"
        Me.GcButtonAgainB.NormalImage = CType(resources.GetObject("GcButtonAgainB.NormalImage"), System.Drawing.Image)
        Me.GcButtonAgainB.PressedImage = CType(resources.GetObject("GcButtonAgainB.PressedImage"), System.Drawing.Image)
        Me.GcButtonAgainB.Size = New System.Drawing.Size(200, 50)
        Me.GcButtonAgainB.TabIndex = 966
        Me.GcButtonAgainB.TabStop = False
        Me.GcButtonAgainB.Text = "もういちど"
        Me.GcButtonAgainB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainB.UseVisualStyleBackColor = True
        Me.GcButtonAgainB.Visible = False
        '
        'CorrectLabel3
        '
        Me.CorrectLabel3.BackColor = System.Drawing.Color.Red
        Me.CorrectLabel3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CorrectLabel3.ForeColor = System.Drawing.Color.White
        Me.CorrectLabel3.Location = New System.Drawing.Point(712, 275)
        Me.CorrectLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.CorrectLabel3.Name = "CorrectLabel3"
        Me.CorrectLabel3.Size = New System.Drawing.Size(45, 18)
        Me.CorrectLabel3.TabIndex = 965
        Me.CorrectLabel3.Text = "クリア"
        Me.CorrectLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.CorrectLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        Me.CorrectLabel3.Visible = False
        '
        'CorrectLabel2
        '
        Me.CorrectLabel2.BackColor = System.Drawing.Color.Red
        Me.CorrectLabel2.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CorrectLabel2.ForeColor = System.Drawing.Color.White
        Me.CorrectLabel2.Location = New System.Drawing.Point(712, 230)
        Me.CorrectLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.CorrectLabel2.Name = "CorrectLabel2"
        Me.CorrectLabel2.Size = New System.Drawing.Size(45, 18)
        Me.CorrectLabel2.TabIndex = 964
        Me.CorrectLabel2.Text = "クリア"
        Me.CorrectLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.CorrectLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        Me.CorrectLabel2.Visible = False
        '
        'CorrectLabel1
        '
        Me.CorrectLabel1.BackColor = System.Drawing.Color.Red
        Me.CorrectLabel1.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CorrectLabel1.ForeColor = System.Drawing.Color.White
        Me.CorrectLabel1.Location = New System.Drawing.Point(712, 185)
        Me.CorrectLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.CorrectLabel1.Name = "CorrectLabel1"
        Me.CorrectLabel1.Size = New System.Drawing.Size(45, 18)
        Me.CorrectLabel1.TabIndex = 963
        Me.CorrectLabel1.Text = "クリア"
        Me.CorrectLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.CorrectLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        Me.CorrectLabel1.Visible = False
        '
        'GcLabel
        '
        Me.GcLabel.BackColor = System.Drawing.Color.White
        Me.GcLabel.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel.Location = New System.Drawing.Point(0, 101)
        Me.GcLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel.Name = "GcLabel"
        Me.GcLabel.Size = New System.Drawing.Size(960, 20)
        Me.GcLabel.TabIndex = 962
        Me.GcLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'MarkLabel3
        '
        Me.MarkLabel3.BackColor = System.Drawing.Color.White
        Me.MarkLabel3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel3.Location = New System.Drawing.Point(688, 311)
        Me.MarkLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.MarkLabel3.Name = "MarkLabel3"
        Me.MarkLabel3.Size = New System.Drawing.Size(84, 15)
        Me.MarkLabel3.TabIndex = 961
        Me.MarkLabel3.Text = "さいこうタイム"
        Me.MarkLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.MarkLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLline4
        '
        Me.GcLline4.BackColor = System.Drawing.Color.White
        Me.GcLline4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLline4.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLline4.Location = New System.Drawing.Point(674, 356)
        Me.GcLline4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLline4.Name = "GcLline4"
        Me.GcLline4.Size = New System.Drawing.Size(189, 1)
        Me.GcLline4.TabIndex = 960
        Me.GcLline4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLline4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLline3
        '
        Me.GcLline3.BackColor = System.Drawing.Color.White
        Me.GcLline3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLline3.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLline3.Location = New System.Drawing.Point(674, 299)
        Me.GcLline3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLline3.Name = "GcLline3"
        Me.GcLline3.Size = New System.Drawing.Size(189, 1)
        Me.GcLline3.TabIndex = 959
        Me.GcLline3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLline3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLline2
        '
        Me.GcLline2.BackColor = System.Drawing.Color.White
        Me.GcLline2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLline2.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLline2.Location = New System.Drawing.Point(674, 254)
        Me.GcLline2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLline2.Name = "GcLline2"
        Me.GcLline2.Size = New System.Drawing.Size(189, 1)
        Me.GcLline2.TabIndex = 958
        Me.GcLline2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLline2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLline1
        '
        Me.GcLline1.BackColor = System.Drawing.Color.White
        Me.GcLline1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLline1.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLline1.Location = New System.Drawing.Point(674, 209)
        Me.GcLline1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLline1.Name = "GcLline1"
        Me.GcLline1.Size = New System.Drawing.Size(189, 1)
        Me.GcLline1.TabIndex = 957
        Me.GcLline1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLline1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ResultPicture3
        '
        Me.ResultPicture3.Image = My.Resources.Resources.王冠小_銅
        Me.ResultPicture3.Location = New System.Drawing.Point(680, 268)
        Me.ResultPicture3.Name = "ResultPicture3"
        Me.ResultPicture3.Size = New System.Drawing.Size(30, 30)
        Me.ResultPicture3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResultPicture3.TabIndex = 956
        Me.ResultPicture3.TabStop = False
        '
        'ResultPicture2
        '
        Me.ResultPicture2.Image = My.Resources.Resources.王冠小_銀
        Me.ResultPicture2.Location = New System.Drawing.Point(680, 223)
        Me.ResultPicture2.Name = "ResultPicture2"
        Me.ResultPicture2.Size = New System.Drawing.Size(30, 30)
        Me.ResultPicture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResultPicture2.TabIndex = 955
        Me.ResultPicture2.TabStop = False
        '
        'ResultPicture1
        '
        Me.ResultPicture1.Image = My.Resources.Resources.王冠小_金
        Me.ResultPicture1.Location = New System.Drawing.Point(680, 178)
        Me.ResultPicture1.Name = "ResultPicture1"
        Me.ResultPicture1.Size = New System.Drawing.Size(30, 30)
        Me.ResultPicture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResultPicture1.TabIndex = 954
        Me.ResultPicture1.TabStop = False
        '
        'GcLBTime
        '
        Me.GcLBTime.BackColor = System.Drawing.Color.White
        Me.GcLBTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLBTime.Location = New System.Drawing.Point(695, 323)
        Me.GcLBTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLBTime.Name = "GcLBTime"
        Me.GcLBTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLBTime.TabIndex = 953
        Me.GcLBTime.Text = "0.00秒"
        Me.GcLBTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLBTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLTime3
        '
        Me.GcLTime3.BackColor = System.Drawing.Color.White
        Me.GcLTime3.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime3.Location = New System.Drawing.Point(695, 268)
        Me.GcLTime3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime3.Name = "GcLTime3"
        Me.GcLTime3.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime3.TabIndex = 952
        Me.GcLTime3.Text = "0.00秒"
        Me.GcLTime3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLTime2
        '
        Me.GcLTime2.BackColor = System.Drawing.Color.White
        Me.GcLTime2.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime2.Location = New System.Drawing.Point(695, 223)
        Me.GcLTime2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime2.Name = "GcLTime2"
        Me.GcLTime2.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime2.TabIndex = 951
        Me.GcLTime2.Text = "0.00秒"
        Me.GcLTime2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLTime1
        '
        Me.GcLTime1.BackColor = System.Drawing.Color.White
        Me.GcLTime1.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime1.Location = New System.Drawing.Point(695, 178)
        Me.GcLTime1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime1.Name = "GcLTime1"
        Me.GcLTime1.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime1.TabIndex = 950
        Me.GcLTime1.Text = "0.00秒"
        Me.GcLTime1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'MarkLabel2
        '
        Me.MarkLabel2.BackColor = System.Drawing.Color.White
        Me.MarkLabel2.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel2.Location = New System.Drawing.Point(674, 151)
        Me.MarkLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.MarkLabel2.Name = "MarkLabel2"
        Me.MarkLabel2.Size = New System.Drawing.Size(189, 20)
        Me.MarkLabel2.TabIndex = 949
        Me.MarkLabel2.Text = "かくとくをめざそう"
        Me.MarkLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.MarkLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'MarkLabel1
        '
        Me.MarkLabel1.BackColor = System.Drawing.Color.White
        Me.MarkLabel1.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel1.Location = New System.Drawing.Point(674, 132)
        Me.MarkLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.MarkLabel1.Name = "MarkLabel1"
        Me.MarkLabel1.Size = New System.Drawing.Size(189, 20)
        Me.MarkLabel1.TabIndex = 948
        Me.MarkLabel1.Text = "きんのおうかん"
        Me.MarkLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.MarkLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'WinLabel
        '
        Me.WinLabel.BackColor = System.Drawing.Color.White
        Me.WinLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinLabel.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WinLabel.Location = New System.Drawing.Point(670, 125)
        Me.WinLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.WinLabel.Name = "WinLabel"
        Me.WinLabel.Size = New System.Drawing.Size(200, 240)
        Me.WinLabel.TabIndex = 947
        Me.WinLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.WinLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLTime
        '
        Me.GcLTime.BackColor = System.Drawing.Color.White
        Me.GcLTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime.Location = New System.Drawing.Point(475, 484)
        Me.GcLTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime.Name = "GcLTime"
        Me.GcLTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime.TabIndex = 946
        Me.GcLTime.Text = "0.00秒"
        Me.GcLTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLabel2
        '
        Me.GcLabel2.BackColor = System.Drawing.Color.White
        Me.GcLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLabel2.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(472, 478)
        Me.GcLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(174, 43)
        Me.GcLabel2.TabIndex = 945
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerCell14
        '
        Me.AnswerCell14.BackColor = System.Drawing.Color.White
        Me.AnswerCell14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerCell14.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerCell14.Location = New System.Drawing.Point(440, 159)
        Me.AnswerCell14.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerCell14.Name = "AnswerCell14"
        Me.AnswerCell14.Size = New System.Drawing.Size(35, 35)
        Me.AnswerCell14.TabIndex = 944
        Me.AnswerCell14.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerCell14.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerCell13
        '
        Me.AnswerCell13.BackColor = System.Drawing.Color.White
        Me.AnswerCell13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerCell13.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerCell13.Location = New System.Drawing.Point(406, 159)
        Me.AnswerCell13.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerCell13.Name = "AnswerCell13"
        Me.AnswerCell13.Size = New System.Drawing.Size(35, 35)
        Me.AnswerCell13.TabIndex = 943
        Me.AnswerCell13.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerCell13.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerCell12
        '
        Me.AnswerCell12.BackColor = System.Drawing.Color.White
        Me.AnswerCell12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerCell12.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerCell12.Location = New System.Drawing.Point(372, 159)
        Me.AnswerCell12.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerCell12.Name = "AnswerCell12"
        Me.AnswerCell12.Size = New System.Drawing.Size(35, 35)
        Me.AnswerCell12.TabIndex = 942
        Me.AnswerCell12.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerCell12.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerCell11
        '
        Me.AnswerCell11.BackColor = System.Drawing.Color.White
        Me.AnswerCell11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerCell11.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.AnswerCell11.Location = New System.Drawing.Point(338, 159)
        Me.AnswerCell11.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerCell11.Name = "AnswerCell11"
        Me.AnswerCell11.Size = New System.Drawing.Size(35, 35)
        Me.AnswerCell11.TabIndex = 941
        Me.AnswerCell11.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.AnswerCell11.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'LeftLabel1
        '
        Me.LeftLabel1.BackColor = System.Drawing.Color.White
        Me.LeftLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftLabel1.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LeftLabel1.Location = New System.Drawing.Point(304, 159)
        Me.LeftLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.LeftLabel1.Name = "LeftLabel1"
        Me.LeftLabel1.Size = New System.Drawing.Size(35, 35)
        Me.LeftLabel1.TabIndex = 940
        Me.LeftLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.LeftLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel4
        '
        Me.TopLabel4.BackColor = System.Drawing.Color.White
        Me.TopLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel4.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TopLabel4.Location = New System.Drawing.Point(440, 125)
        Me.TopLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel4.Name = "TopLabel4"
        Me.TopLabel4.Size = New System.Drawing.Size(35, 35)
        Me.TopLabel4.TabIndex = 939
        Me.TopLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.TopLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel3
        '
        Me.TopLabel3.BackColor = System.Drawing.Color.White
        Me.TopLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel3.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TopLabel3.Location = New System.Drawing.Point(406, 125)
        Me.TopLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel3.Name = "TopLabel3"
        Me.TopLabel3.Size = New System.Drawing.Size(35, 35)
        Me.TopLabel3.TabIndex = 938
        Me.TopLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.TopLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel2
        '
        Me.TopLabel2.BackColor = System.Drawing.Color.White
        Me.TopLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel2.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TopLabel2.Location = New System.Drawing.Point(372, 125)
        Me.TopLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel2.Name = "TopLabel2"
        Me.TopLabel2.Size = New System.Drawing.Size(35, 35)
        Me.TopLabel2.TabIndex = 937
        Me.TopLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.TopLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'TopLabel1
        '
        Me.TopLabel1.BackColor = System.Drawing.Color.White
        Me.TopLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TopLabel1.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TopLabel1.Location = New System.Drawing.Point(338, 125)
        Me.TopLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TopLabel1.Name = "TopLabel1"
        Me.TopLabel1.Size = New System.Drawing.Size(35, 35)
        Me.TopLabel1.TabIndex = 936
        Me.TopLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.TopLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLabel1
        '
        Me.GcLabel1.BackColor = System.Drawing.Color.White
        Me.GcLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLabel1.Font = New System.Drawing.Font("メイリオ", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(304, 125)
        Me.GcLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(35, 35)
        Me.GcLabel1.TabIndex = 935
        Me.GcLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcButtonStartB
        '
        Me.GcButtonStartB.ActiveImage = CType(resources.GetObject("GcButtonStartB.ActiveImage"), System.Drawing.Image)
        Me.GcButtonStartB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonStartB.DisableImage = CType(resources.GetObject("GcButtonStartB.DisableImage"), System.Drawing.Image)
        Me.GcButtonStartB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonStartB.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonStartB.ForeColor = System.Drawing.Color.White
        Me.GcButtonStartB.HoverImage = CType(resources.GetObject("GcButtonStartB.HoverImage"), System.Drawing.Image)
        Me.GcButtonStartB.Location = New System.Drawing.Point(670, 383)
        Me.GcButtonStartB.Name = "GcButtonStartB"
        Me.GcButtonStartB.NormalImage = CType(resources.GetObject("GcButtonStartB.NormalImage"), System.Drawing.Image)
        Me.GcButtonStartB.PressedImage = CType(resources.GetObject("GcButtonStartB.PressedImage"), System.Drawing.Image)
        Me.GcButtonStartB.Size = New System.Drawing.Size(200, 50)
        Me.GcButtonStartB.TabIndex = 934
        Me.GcButtonStartB.TabStop = False
        Me.GcButtonStartB.Text = "はじめる"
        Me.GcButtonStartB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonStartB.UseVisualStyleBackColor = True
        '
        'Lname
        '
        Me.Lname.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Lname.ForeColor = System.Drawing.Color.Black
        Me.Lname.Location = New System.Drawing.Point(0, 53)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(960, 35)
        Me.Lname.TabIndex = 932
        Me.Lname.Text = "１０さがし"
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'GcButtonEnd
        '
        Me.GcButtonEnd.ActiveImage = CType(resources.GetObject("GcButtonEnd.ActiveImage"), System.Drawing.Image)
        Me.GcButtonEnd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonEnd.DisableImage = CType(resources.GetObject("GcButtonEnd.DisableImage"), System.Drawing.Image)
        Me.GcButtonEnd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonEnd.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonEnd.ForeColor = System.Drawing.Color.White
        Me.GcButtonEnd.HoverImage = CType(resources.GetObject("GcButtonEnd.HoverImage"), System.Drawing.Image)
        Me.GcButtonEnd.Location = New System.Drawing.Point(720, 448)
        Me.GcButtonEnd.Name = "GcButtonEnd"
        Me.GcButtonEnd.NormalImage = CType(resources.GetObject("GcButtonEnd.NormalImage"), System.Drawing.Image)
        Me.GcButtonEnd.PressedImage = CType(resources.GetObject("GcButtonEnd.PressedImage"), System.Drawing.Image)
        Me.GcButtonEnd.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonEnd.TabIndex = 933
        Me.GcButtonEnd.TabStop = False
        Me.GcButtonEnd.Text = "おわる"
        Me.GcButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonEnd.UseVisualStyleBackColor = True
        '
        'MakeTenSearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.GcShapeHome)
        Me.Controls.Add(Me.GcButtonDecide)
        Me.Controls.Add(Me.GcL99)
        Me.Controls.Add(Me.GcL98)
        Me.Controls.Add(Me.GcL97)
        Me.Controls.Add(Me.GcL96)
        Me.Controls.Add(Me.GcL95)
        Me.Controls.Add(Me.GcL94)
        Me.Controls.Add(Me.GcL93)
        Me.Controls.Add(Me.GcL92)
        Me.Controls.Add(Me.GcL91)
        Me.Controls.Add(Me.GcLL9)
        Me.Controls.Add(Me.GcL89)
        Me.Controls.Add(Me.GcL88)
        Me.Controls.Add(Me.GcL87)
        Me.Controls.Add(Me.GcL86)
        Me.Controls.Add(Me.GcL85)
        Me.Controls.Add(Me.GcL84)
        Me.Controls.Add(Me.GcL83)
        Me.Controls.Add(Me.GcL82)
        Me.Controls.Add(Me.GcL81)
        Me.Controls.Add(Me.GcLL8)
        Me.Controls.Add(Me.GcL79)
        Me.Controls.Add(Me.GcL78)
        Me.Controls.Add(Me.GcL77)
        Me.Controls.Add(Me.GcL76)
        Me.Controls.Add(Me.GcL75)
        Me.Controls.Add(Me.GcL74)
        Me.Controls.Add(Me.GcL73)
        Me.Controls.Add(Me.GcL72)
        Me.Controls.Add(Me.GcL71)
        Me.Controls.Add(Me.GcLL7)
        Me.Controls.Add(Me.GcL69)
        Me.Controls.Add(Me.GcL68)
        Me.Controls.Add(Me.GcL67)
        Me.Controls.Add(Me.GcL66)
        Me.Controls.Add(Me.GcL65)
        Me.Controls.Add(Me.GcL64)
        Me.Controls.Add(Me.GcL63)
        Me.Controls.Add(Me.GcL62)
        Me.Controls.Add(Me.GcL61)
        Me.Controls.Add(Me.GcLL6)
        Me.Controls.Add(Me.GcL59)
        Me.Controls.Add(Me.AnswerLabel58)
        Me.Controls.Add(Me.AnswerLabel57)
        Me.Controls.Add(Me.AnswerLabel56)
        Me.Controls.Add(Me.AnswerLabel55)
        Me.Controls.Add(Me.AnswerLabel54)
        Me.Controls.Add(Me.AnswerLabel53)
        Me.Controls.Add(Me.AnswerLabel52)
        Me.Controls.Add(Me.AnswerLabel51)
        Me.Controls.Add(Me.PlainLabel5)
        Me.Controls.Add(Me.AnswerLabel49)
        Me.Controls.Add(Me.AnswerLabel48)
        Me.Controls.Add(Me.AnswerLabel47)
        Me.Controls.Add(Me.AnswerLabel46)
        Me.Controls.Add(Me.AnswerLabel45)
        Me.Controls.Add(Me.AnswerLabel44)
        Me.Controls.Add(Me.AnswerLabel43)
        Me.Controls.Add(Me.AnswerLabel42)
        Me.Controls.Add(Me.AnswerLabel41)
        Me.Controls.Add(Me.PlainLabel4)
        Me.Controls.Add(Me.AnswerLabel39)
        Me.Controls.Add(Me.AnswerLabel38)
        Me.Controls.Add(Me.AnswerLabel37)
        Me.Controls.Add(Me.AnswerLabel36)
        Me.Controls.Add(Me.AnswerLabel35)
        Me.Controls.Add(Me.AnswerLabel34)
        Me.Controls.Add(Me.AnswerLabel33)
        Me.Controls.Add(Me.AnswerLabel32)
        Me.Controls.Add(Me.AnswerLabel31)
        Me.Controls.Add(Me.PlainLabel3)
        Me.Controls.Add(Me.AnswerLabel29)
        Me.Controls.Add(Me.AnswerLabel28)
        Me.Controls.Add(Me.AnswerLabel27)
        Me.Controls.Add(Me.AnswerLabel26)
        Me.Controls.Add(Me.AnswerLabel25)
        Me.Controls.Add(Me.AnswerLabel24)
        Me.Controls.Add(Me.AnswerLabel23)
        Me.Controls.Add(Me.AnswerLabel22)
        Me.Controls.Add(Me.AnswerLabel21)
        Me.Controls.Add(Me.PlainLabel2)
        Me.Controls.Add(Me.AnswerLabel19)
        Me.Controls.Add(Me.AnswerLabel18)
        Me.Controls.Add(Me.AnswerLabel17)
        Me.Controls.Add(Me.AnswerLabel16)
        Me.Controls.Add(Me.AnswerLabel15)
        Me.Controls.Add(Me.PlainLabelT9)
        Me.Controls.Add(Me.TopLabel8)
        Me.Controls.Add(Me.TopLabel7)
        Me.Controls.Add(Me.TopLabel6)
        Me.Controls.Add(Me.TopLabel5)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.CorrectLabel3)
        Me.Controls.Add(Me.CorrectLabel2)
        Me.Controls.Add(Me.CorrectLabel1)
        Me.Controls.Add(Me.GcLabel)
        Me.Controls.Add(Me.MarkLabel3)
        Me.Controls.Add(Me.GcLline4)
        Me.Controls.Add(Me.GcLline3)
        Me.Controls.Add(Me.GcLline2)
        Me.Controls.Add(Me.GcLline1)
        Me.Controls.Add(Me.ResultPicture3)
        Me.Controls.Add(Me.ResultPicture2)
        Me.Controls.Add(Me.ResultPicture1)
        Me.Controls.Add(Me.GcLBTime)
        Me.Controls.Add(Me.GcLTime3)
        Me.Controls.Add(Me.GcLTime2)
        Me.Controls.Add(Me.GcLTime1)
        Me.Controls.Add(Me.MarkLabel2)
        Me.Controls.Add(Me.MarkLabel1)
        Me.Controls.Add(Me.WinLabel)
        Me.Controls.Add(Me.GcLTime)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.AnswerCell14)
        Me.Controls.Add(Me.AnswerCell13)
        Me.Controls.Add(Me.AnswerCell12)
        Me.Controls.Add(Me.AnswerCell11)
        Me.Controls.Add(Me.LeftLabel1)
        Me.Controls.Add(Me.TopLabel4)
        Me.Controls.Add(Me.TopLabel3)
        Me.Controls.Add(Me.TopLabel2)
        Me.Controls.Add(Me.TopLabel1)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.GcLabelLv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "MakeTenSearchForm"
        Me.Text = "f演習すうトレ１０さがし"
        CType(Me.ResultPicture3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultPicture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultPicture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

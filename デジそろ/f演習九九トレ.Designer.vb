Partial Class f演習九九トレ
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f演習九九トレ))
        Me.GcLline4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonDecide = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonneNextQ = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLC1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLC2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLC3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLM3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLM4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.DTtts1 = New CreateSystem.DTalker.DTtts()
        Me.GcL90 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL99 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL98 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL97 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL96 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL95 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL94 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL93 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL92 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL91 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL80 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL89 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL88 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL87 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL86 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL85 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL84 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL83 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL82 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL81 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL70 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL79 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL78 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL77 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL76 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL75 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL74 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL73 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL72 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL71 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL60 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL69 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL68 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL67 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL66 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL65 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL64 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL63 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL62 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL61 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL50 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL59 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL58 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL57 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL56 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL55 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL54 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL53 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL52 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL51 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL40 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL49 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL48 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL47 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL46 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL45 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL44 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL43 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL42 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GcL41 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL30 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL39 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel38 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel37 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel36 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel35 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel34 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel33 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel32 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel31 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel20 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel29 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel28 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel27 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel26 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel25 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel24 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel23 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel22 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.NumberInput = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.PracticeLabel21 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel19 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel18 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel17 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel16 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel14 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel13 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel12 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PracticeLabel11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.InfoLabel3 = New System.Windows.Forms.Label()
        Me.InfoLabel2 = New System.Windows.Forms.Label()
        Me.InfoLabel1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NumberLabel2 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumberLabel1 = New System.Windows.Forms.Label()
        Me.GcShape = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShapeHome = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabelBatu = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMaru = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonCalculatorDel = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator9 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator8 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator7 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator6 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator5 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator4 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator3 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator2 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator1 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculatorPoint = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculator0 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonCalculatorMminus = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Lname = New System.Windows.Forms.Label()
        Me.GcLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.ResultPicture3 = New System.Windows.Forms.PictureBox()
        Me.ResultPicture2 = New System.Windows.Forms.PictureBox()
        Me.ResultPicture1 = New System.Windows.Forms.PictureBox()
        Me.GcLTime1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Mark2Label = New GrapeCity.Win.Buttons.GcLabel()
        Me.Mark1Label = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLBTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.WinLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelLv = New GrapeCity.Win.Buttons.GcLabel()
        CType(Me.NumberInput, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultPicture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultPicture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultPicture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.GcLline4.TabIndex = 1283
        Me.GcLline4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        Me.GcButtonDecide.Location = New System.Drawing.Point(649, 197)
        Me.GcButtonDecide.Name = "GcButtonDecide"
        Me.GcButtonDecide.NormalImage = CType(resources.GetObject("GcButtonDecide.NormalImage"), System.Drawing.Image)
        Me.GcButtonDecide.PressedImage = CType(resources.GetObject("GcButtonDecide.PressedImage"), System.Drawing.Image)
        Me.GcButtonDecide.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonDecide.TabIndex = 1158
        Me.GcButtonDecide.TabStop = False
        Me.GcButtonDecide.Text = "けってい"
        Me.GcButtonDecide.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonDecide.UseVisualStyleBackColor = True
        Me.GcButtonDecide.Visible = False
        '
        'GcButtonneNextQ
        '
        Me.GcButtonneNextQ.ActiveImage = CType(resources.GetObject("GcButtonneNextQ.ActiveImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonneNextQ.DisableImage = CType(resources.GetObject("GcButtonneNextQ.DisableImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonneNextQ.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonneNextQ.ForeColor = System.Drawing.Color.White
        Me.GcButtonneNextQ.HoverImage = CType(resources.GetObject("GcButtonneNextQ.HoverImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.Location = New System.Drawing.Point(649, 197)
        Me.GcButtonneNextQ.Name = "GcButtonneNextQ"
        Me.GcButtonneNextQ.NormalImage = CType(resources.GetObject("GcButtonneNextQ.NormalImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.PressedImage = CType(resources.GetObject("GcButtonneNextQ.PressedImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonneNextQ.TabIndex = 1160
        Me.GcButtonneNextQ.TabStop = False
        Me.GcButtonneNextQ.Text = "つぎのもんだい"
        Me.GcButtonneNextQ.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonneNextQ.UseVisualStyleBackColor = True
        Me.GcButtonneNextQ.Visible = False
        '
        'GcLC1
        '
        Me.GcLC1.BackColor = System.Drawing.Color.Red
        Me.GcLC1.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLC1.ForeColor = System.Drawing.Color.White
        Me.GcLC1.Location = New System.Drawing.Point(712, 185)
        Me.GcLC1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLC1.Name = "GcLC1"
        Me.GcLC1.Size = New System.Drawing.Size(45, 18)
        Me.GcLC1.TabIndex = 1279
        Me.GcLC1.Text = "クリア"
        Me.GcLC1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLC1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        Me.GcLC1.Visible = False
        '
        'GcLC2
        '
        Me.GcLC2.BackColor = System.Drawing.Color.Red
        Me.GcLC2.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLC2.ForeColor = System.Drawing.Color.White
        Me.GcLC2.Location = New System.Drawing.Point(712, 230)
        Me.GcLC2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLC2.Name = "GcLC2"
        Me.GcLC2.Size = New System.Drawing.Size(45, 18)
        Me.GcLC2.TabIndex = 1280
        Me.GcLC2.Text = "クリア"
        Me.GcLC2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLC2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        Me.GcLC2.Visible = False
        '
        'GcLC3
        '
        Me.GcLC3.BackColor = System.Drawing.Color.Red
        Me.GcLC3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLC3.ForeColor = System.Drawing.Color.White
        Me.GcLC3.Location = New System.Drawing.Point(712, 275)
        Me.GcLC3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLC3.Name = "GcLC3"
        Me.GcLC3.Size = New System.Drawing.Size(45, 18)
        Me.GcLC3.TabIndex = 1281
        Me.GcLC3.Text = "クリア"
        Me.GcLC3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLC3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        Me.GcLC3.Visible = False
        '
        'GcLM3
        '
        Me.GcLM3.BackColor = System.Drawing.Color.White
        Me.GcLM3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM3.Location = New System.Drawing.Point(688, 311)
        Me.GcLM3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM3.Name = "GcLM3"
        Me.GcLM3.Size = New System.Drawing.Size(84, 15)
        Me.GcLM3.TabIndex = 1278
        Me.GcLM3.Text = "さいこうタイム"
        Me.GcLM3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLM3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcLM4
        '
        Me.GcLM4.BackColor = System.Drawing.Color.White
        Me.GcLM4.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM4.Location = New System.Drawing.Point(779, 311)
        Me.GcLM4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM4.Name = "GcLM4"
        Me.GcLM4.Size = New System.Drawing.Size(84, 15)
        Me.GcLM4.TabIndex = 1282
        Me.GcLM4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLM4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        Me.GcButtonAgainB.Location = New System.Drawing.Point(695, 376)
        Me.GcButtonAgainB.Name = "GcButtonAgainB"
        Me.GcButtonAgainB.NormalImage = CType(resources.GetObject("GcButtonAgainB.NormalImage"), System.Drawing.Image)
        Me.GcButtonAgainB.PressedImage = CType(resources.GetObject("GcButtonAgainB.PressedImage"), System.Drawing.Image)
        Me.GcButtonAgainB.Size = New System.Drawing.Size(200, 50)
        Me.GcButtonAgainB.TabIndex = 1142
        Me.GcButtonAgainB.TabStop = False
        Me.GcButtonAgainB.Text = "もういちど"
        Me.GcButtonAgainB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainB.UseVisualStyleBackColor = True
        Me.GcButtonAgainB.Visible = False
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
        Me.GcButtonStartB.Location = New System.Drawing.Point(695, 376)
        Me.GcButtonStartB.Name = "GcButtonStartB"
        Me.GcButtonStartB.NormalImage = CType(resources.GetObject("GcButtonStartB.NormalImage"), System.Drawing.Image)
        Me.GcButtonStartB.PressedImage = CType(resources.GetObject("GcButtonStartB.PressedImage"), System.Drawing.Image)
        Me.GcButtonStartB.Size = New System.Drawing.Size(200, 50)
        Me.GcButtonStartB.TabIndex = 1140
        Me.GcButtonStartB.TabStop = False
        Me.GcButtonStartB.Text = "はじめる"
        Me.GcButtonStartB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonStartB.UseVisualStyleBackColor = True
        '
        'DTtts1
        '
        Me.DTtts1.Event_EndInputStream = True
        Me.DTtts1.Location = New System.Drawing.Point(39, 23)
        Me.DTtts1.Name = "DTtts1"
        Me.DTtts1.Size = New System.Drawing.Size(258, 65)
        Me.DTtts1.Speed = 4
        Me.DTtts1.StreamFormat = CreateSystem.DTalker.DTtts.SpeechAudioFormatType.WAVE_FORMAT_48S16
        Me.DTtts1.TabIndex = 1262
        Me.DTtts1.Visible = False
        Me.DTtts1.VoiceName = "けいこ"
        Me.DTtts1.Volume = 10
        '
        'GcL90
        '
        Me.GcL90.BackColor = System.Drawing.Color.White
        Me.GcL90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL90.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL90.Location = New System.Drawing.Point(611, 430)
        Me.GcL90.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL90.Name = "GcL90"
        Me.GcL90.Size = New System.Drawing.Size(35, 35)
        Me.GcL90.TabIndex = 1261
        Me.GcL90.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL90.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL99
        '
        Me.GcL99.BackColor = System.Drawing.Color.White
        Me.GcL99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL99.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL99.Location = New System.Drawing.Point(577, 430)
        Me.GcL99.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL99.Name = "GcL99"
        Me.GcL99.Size = New System.Drawing.Size(35, 35)
        Me.GcL99.TabIndex = 1260
        Me.GcL99.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL99.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL98
        '
        Me.GcL98.BackColor = System.Drawing.Color.White
        Me.GcL98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL98.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL98.Location = New System.Drawing.Point(543, 430)
        Me.GcL98.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL98.Name = "GcL98"
        Me.GcL98.Size = New System.Drawing.Size(35, 35)
        Me.GcL98.TabIndex = 1259
        Me.GcL98.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL98.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL97
        '
        Me.GcL97.BackColor = System.Drawing.Color.White
        Me.GcL97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL97.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL97.Location = New System.Drawing.Point(509, 430)
        Me.GcL97.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL97.Name = "GcL97"
        Me.GcL97.Size = New System.Drawing.Size(35, 35)
        Me.GcL97.TabIndex = 1258
        Me.GcL97.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL97.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL96
        '
        Me.GcL96.BackColor = System.Drawing.Color.White
        Me.GcL96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL96.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL96.Location = New System.Drawing.Point(475, 430)
        Me.GcL96.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL96.Name = "GcL96"
        Me.GcL96.Size = New System.Drawing.Size(35, 35)
        Me.GcL96.TabIndex = 1257
        Me.GcL96.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL96.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL95
        '
        Me.GcL95.BackColor = System.Drawing.Color.White
        Me.GcL95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL95.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL95.Location = New System.Drawing.Point(611, 396)
        Me.GcL95.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL95.Name = "GcL95"
        Me.GcL95.Size = New System.Drawing.Size(35, 35)
        Me.GcL95.TabIndex = 1256
        Me.GcL95.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL95.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL94
        '
        Me.GcL94.BackColor = System.Drawing.Color.White
        Me.GcL94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL94.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL94.Location = New System.Drawing.Point(577, 396)
        Me.GcL94.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL94.Name = "GcL94"
        Me.GcL94.Size = New System.Drawing.Size(35, 35)
        Me.GcL94.TabIndex = 1255
        Me.GcL94.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL94.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL93
        '
        Me.GcL93.BackColor = System.Drawing.Color.White
        Me.GcL93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL93.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL93.Location = New System.Drawing.Point(543, 396)
        Me.GcL93.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL93.Name = "GcL93"
        Me.GcL93.Size = New System.Drawing.Size(35, 35)
        Me.GcL93.TabIndex = 1254
        Me.GcL93.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL93.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL92
        '
        Me.GcL92.BackColor = System.Drawing.Color.White
        Me.GcL92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL92.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL92.Location = New System.Drawing.Point(509, 396)
        Me.GcL92.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL92.Name = "GcL92"
        Me.GcL92.Size = New System.Drawing.Size(35, 35)
        Me.GcL92.TabIndex = 1253
        Me.GcL92.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL92.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL91
        '
        Me.GcL91.BackColor = System.Drawing.Color.White
        Me.GcL91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL91.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL91.Location = New System.Drawing.Point(475, 396)
        Me.GcL91.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL91.Name = "GcL91"
        Me.GcL91.Size = New System.Drawing.Size(35, 35)
        Me.GcL91.TabIndex = 1252
        Me.GcL91.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL91.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL80
        '
        Me.GcL80.BackColor = System.Drawing.Color.White
        Me.GcL80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL80.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL80.Location = New System.Drawing.Point(390, 430)
        Me.GcL80.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL80.Name = "GcL80"
        Me.GcL80.Size = New System.Drawing.Size(35, 35)
        Me.GcL80.TabIndex = 1251
        Me.GcL80.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL80.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL89
        '
        Me.GcL89.BackColor = System.Drawing.Color.White
        Me.GcL89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL89.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL89.Location = New System.Drawing.Point(356, 430)
        Me.GcL89.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL89.Name = "GcL89"
        Me.GcL89.Size = New System.Drawing.Size(35, 35)
        Me.GcL89.TabIndex = 1250
        Me.GcL89.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL89.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL88
        '
        Me.GcL88.BackColor = System.Drawing.Color.White
        Me.GcL88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL88.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL88.Location = New System.Drawing.Point(322, 430)
        Me.GcL88.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL88.Name = "GcL88"
        Me.GcL88.Size = New System.Drawing.Size(35, 35)
        Me.GcL88.TabIndex = 1249
        Me.GcL88.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL88.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL87
        '
        Me.GcL87.BackColor = System.Drawing.Color.White
        Me.GcL87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL87.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL87.Location = New System.Drawing.Point(288, 430)
        Me.GcL87.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL87.Name = "GcL87"
        Me.GcL87.Size = New System.Drawing.Size(35, 35)
        Me.GcL87.TabIndex = 1248
        Me.GcL87.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL87.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL86
        '
        Me.GcL86.BackColor = System.Drawing.Color.White
        Me.GcL86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL86.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL86.Location = New System.Drawing.Point(254, 430)
        Me.GcL86.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL86.Name = "GcL86"
        Me.GcL86.Size = New System.Drawing.Size(35, 35)
        Me.GcL86.TabIndex = 1247
        Me.GcL86.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL86.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL85
        '
        Me.GcL85.BackColor = System.Drawing.Color.White
        Me.GcL85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL85.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL85.Location = New System.Drawing.Point(390, 396)
        Me.GcL85.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL85.Name = "GcL85"
        Me.GcL85.Size = New System.Drawing.Size(35, 35)
        Me.GcL85.TabIndex = 1246
        Me.GcL85.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL85.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL84
        '
        Me.GcL84.BackColor = System.Drawing.Color.White
        Me.GcL84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL84.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL84.Location = New System.Drawing.Point(356, 396)
        Me.GcL84.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL84.Name = "GcL84"
        Me.GcL84.Size = New System.Drawing.Size(35, 35)
        Me.GcL84.TabIndex = 1245
        Me.GcL84.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL84.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL83
        '
        Me.GcL83.BackColor = System.Drawing.Color.White
        Me.GcL83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL83.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL83.Location = New System.Drawing.Point(322, 396)
        Me.GcL83.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL83.Name = "GcL83"
        Me.GcL83.Size = New System.Drawing.Size(35, 35)
        Me.GcL83.TabIndex = 1244
        Me.GcL83.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL83.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL82
        '
        Me.GcL82.BackColor = System.Drawing.Color.White
        Me.GcL82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL82.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL82.Location = New System.Drawing.Point(288, 396)
        Me.GcL82.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL82.Name = "GcL82"
        Me.GcL82.Size = New System.Drawing.Size(35, 35)
        Me.GcL82.TabIndex = 1243
        Me.GcL82.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL82.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL81
        '
        Me.GcL81.BackColor = System.Drawing.Color.White
        Me.GcL81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL81.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL81.Location = New System.Drawing.Point(254, 396)
        Me.GcL81.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL81.Name = "GcL81"
        Me.GcL81.Size = New System.Drawing.Size(35, 35)
        Me.GcL81.TabIndex = 1242
        Me.GcL81.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL81.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL70
        '
        Me.GcL70.BackColor = System.Drawing.Color.White
        Me.GcL70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL70.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL70.Location = New System.Drawing.Point(169, 430)
        Me.GcL70.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL70.Name = "GcL70"
        Me.GcL70.Size = New System.Drawing.Size(35, 35)
        Me.GcL70.TabIndex = 1241
        Me.GcL70.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL70.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL79
        '
        Me.GcL79.BackColor = System.Drawing.Color.White
        Me.GcL79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL79.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL79.Location = New System.Drawing.Point(135, 430)
        Me.GcL79.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL79.Name = "GcL79"
        Me.GcL79.Size = New System.Drawing.Size(35, 35)
        Me.GcL79.TabIndex = 1240
        Me.GcL79.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL79.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL78
        '
        Me.GcL78.BackColor = System.Drawing.Color.White
        Me.GcL78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL78.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL78.Location = New System.Drawing.Point(101, 430)
        Me.GcL78.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL78.Name = "GcL78"
        Me.GcL78.Size = New System.Drawing.Size(35, 35)
        Me.GcL78.TabIndex = 1239
        Me.GcL78.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL78.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL77
        '
        Me.GcL77.BackColor = System.Drawing.Color.White
        Me.GcL77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL77.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL77.Location = New System.Drawing.Point(67, 430)
        Me.GcL77.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL77.Name = "GcL77"
        Me.GcL77.Size = New System.Drawing.Size(35, 35)
        Me.GcL77.TabIndex = 1238
        Me.GcL77.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL77.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL76
        '
        Me.GcL76.BackColor = System.Drawing.Color.White
        Me.GcL76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL76.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL76.Location = New System.Drawing.Point(33, 430)
        Me.GcL76.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL76.Name = "GcL76"
        Me.GcL76.Size = New System.Drawing.Size(35, 35)
        Me.GcL76.TabIndex = 1237
        Me.GcL76.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL76.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL75
        '
        Me.GcL75.BackColor = System.Drawing.Color.White
        Me.GcL75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL75.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL75.Location = New System.Drawing.Point(169, 396)
        Me.GcL75.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL75.Name = "GcL75"
        Me.GcL75.Size = New System.Drawing.Size(35, 35)
        Me.GcL75.TabIndex = 1236
        Me.GcL75.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL75.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL74
        '
        Me.GcL74.BackColor = System.Drawing.Color.White
        Me.GcL74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL74.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL74.Location = New System.Drawing.Point(135, 396)
        Me.GcL74.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL74.Name = "GcL74"
        Me.GcL74.Size = New System.Drawing.Size(35, 35)
        Me.GcL74.TabIndex = 1235
        Me.GcL74.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL74.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL73
        '
        Me.GcL73.BackColor = System.Drawing.Color.White
        Me.GcL73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL73.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL73.Location = New System.Drawing.Point(101, 396)
        Me.GcL73.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL73.Name = "GcL73"
        Me.GcL73.Size = New System.Drawing.Size(35, 35)
        Me.GcL73.TabIndex = 1234
        Me.GcL73.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL73.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL72
        '
        Me.GcL72.BackColor = System.Drawing.Color.White
        Me.GcL72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL72.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL72.Location = New System.Drawing.Point(67, 396)
        Me.GcL72.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL72.Name = "GcL72"
        Me.GcL72.Size = New System.Drawing.Size(35, 35)
        Me.GcL72.TabIndex = 1233
        Me.GcL72.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL72.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL71
        '
        Me.GcL71.BackColor = System.Drawing.Color.White
        Me.GcL71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL71.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL71.Location = New System.Drawing.Point(33, 396)
        Me.GcL71.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL71.Name = "GcL71"
        Me.GcL71.Size = New System.Drawing.Size(35, 35)
        Me.GcL71.TabIndex = 1232
        Me.GcL71.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL71.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL60
        '
        Me.GcL60.BackColor = System.Drawing.Color.White
        Me.GcL60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL60.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL60.Location = New System.Drawing.Point(611, 352)
        Me.GcL60.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL60.Name = "GcL60"
        Me.GcL60.Size = New System.Drawing.Size(35, 35)
        Me.GcL60.TabIndex = 1231
        Me.GcL60.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL60.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL69
        '
        Me.GcL69.BackColor = System.Drawing.Color.White
        Me.GcL69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL69.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL69.Location = New System.Drawing.Point(577, 352)
        Me.GcL69.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL69.Name = "GcL69"
        Me.GcL69.Size = New System.Drawing.Size(35, 35)
        Me.GcL69.TabIndex = 1230
        Me.GcL69.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL69.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL68
        '
        Me.GcL68.BackColor = System.Drawing.Color.White
        Me.GcL68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL68.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL68.Location = New System.Drawing.Point(543, 352)
        Me.GcL68.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL68.Name = "GcL68"
        Me.GcL68.Size = New System.Drawing.Size(35, 35)
        Me.GcL68.TabIndex = 1229
        Me.GcL68.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL68.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL67
        '
        Me.GcL67.BackColor = System.Drawing.Color.White
        Me.GcL67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL67.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL67.Location = New System.Drawing.Point(509, 352)
        Me.GcL67.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL67.Name = "GcL67"
        Me.GcL67.Size = New System.Drawing.Size(35, 35)
        Me.GcL67.TabIndex = 1228
        Me.GcL67.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL67.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL66
        '
        Me.GcL66.BackColor = System.Drawing.Color.White
        Me.GcL66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL66.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL66.Location = New System.Drawing.Point(475, 352)
        Me.GcL66.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL66.Name = "GcL66"
        Me.GcL66.Size = New System.Drawing.Size(35, 35)
        Me.GcL66.TabIndex = 1227
        Me.GcL66.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL66.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL65
        '
        Me.GcL65.BackColor = System.Drawing.Color.White
        Me.GcL65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL65.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL65.Location = New System.Drawing.Point(611, 318)
        Me.GcL65.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL65.Name = "GcL65"
        Me.GcL65.Size = New System.Drawing.Size(35, 35)
        Me.GcL65.TabIndex = 1226
        Me.GcL65.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL65.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL64
        '
        Me.GcL64.BackColor = System.Drawing.Color.White
        Me.GcL64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL64.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL64.Location = New System.Drawing.Point(577, 318)
        Me.GcL64.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL64.Name = "GcL64"
        Me.GcL64.Size = New System.Drawing.Size(35, 35)
        Me.GcL64.TabIndex = 1225
        Me.GcL64.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL64.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL63
        '
        Me.GcL63.BackColor = System.Drawing.Color.White
        Me.GcL63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL63.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL63.Location = New System.Drawing.Point(543, 318)
        Me.GcL63.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL63.Name = "GcL63"
        Me.GcL63.Size = New System.Drawing.Size(35, 35)
        Me.GcL63.TabIndex = 1224
        Me.GcL63.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL63.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL62
        '
        Me.GcL62.BackColor = System.Drawing.Color.White
        Me.GcL62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL62.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL62.Location = New System.Drawing.Point(509, 318)
        Me.GcL62.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL62.Name = "GcL62"
        Me.GcL62.Size = New System.Drawing.Size(35, 35)
        Me.GcL62.TabIndex = 1223
        Me.GcL62.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL62.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL61
        '
        Me.GcL61.BackColor = System.Drawing.Color.White
        Me.GcL61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL61.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL61.Location = New System.Drawing.Point(475, 318)
        Me.GcL61.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL61.Name = "GcL61"
        Me.GcL61.Size = New System.Drawing.Size(35, 35)
        Me.GcL61.TabIndex = 1222
        Me.GcL61.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL61.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL50
        '
        Me.GcL50.BackColor = System.Drawing.Color.White
        Me.GcL50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL50.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL50.Location = New System.Drawing.Point(390, 352)
        Me.GcL50.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL50.Name = "GcL50"
        Me.GcL50.Size = New System.Drawing.Size(35, 35)
        Me.GcL50.TabIndex = 1221
        Me.GcL50.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL50.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL59
        '
        Me.GcL59.BackColor = System.Drawing.Color.White
        Me.GcL59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL59.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL59.Location = New System.Drawing.Point(356, 352)
        Me.GcL59.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL59.Name = "GcL59"
        Me.GcL59.Size = New System.Drawing.Size(35, 35)
        Me.GcL59.TabIndex = 1220
        Me.GcL59.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL59.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL58
        '
        Me.GcL58.BackColor = System.Drawing.Color.White
        Me.GcL58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL58.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL58.Location = New System.Drawing.Point(322, 352)
        Me.GcL58.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL58.Name = "GcL58"
        Me.GcL58.Size = New System.Drawing.Size(35, 35)
        Me.GcL58.TabIndex = 1219
        Me.GcL58.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL58.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL57
        '
        Me.GcL57.BackColor = System.Drawing.Color.White
        Me.GcL57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL57.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL57.Location = New System.Drawing.Point(288, 352)
        Me.GcL57.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL57.Name = "GcL57"
        Me.GcL57.Size = New System.Drawing.Size(35, 35)
        Me.GcL57.TabIndex = 1218
        Me.GcL57.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL57.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL56
        '
        Me.GcL56.BackColor = System.Drawing.Color.White
        Me.GcL56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL56.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL56.Location = New System.Drawing.Point(254, 352)
        Me.GcL56.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL56.Name = "GcL56"
        Me.GcL56.Size = New System.Drawing.Size(35, 35)
        Me.GcL56.TabIndex = 1217
        Me.GcL56.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL56.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL55
        '
        Me.GcL55.BackColor = System.Drawing.Color.White
        Me.GcL55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL55.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL55.Location = New System.Drawing.Point(390, 318)
        Me.GcL55.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL55.Name = "GcL55"
        Me.GcL55.Size = New System.Drawing.Size(35, 35)
        Me.GcL55.TabIndex = 1216
        Me.GcL55.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL55.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL54
        '
        Me.GcL54.BackColor = System.Drawing.Color.White
        Me.GcL54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL54.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL54.Location = New System.Drawing.Point(356, 318)
        Me.GcL54.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL54.Name = "GcL54"
        Me.GcL54.Size = New System.Drawing.Size(35, 35)
        Me.GcL54.TabIndex = 1215
        Me.GcL54.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL54.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL53
        '
        Me.GcL53.BackColor = System.Drawing.Color.White
        Me.GcL53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL53.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL53.Location = New System.Drawing.Point(322, 318)
        Me.GcL53.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL53.Name = "GcL53"
        Me.GcL53.Size = New System.Drawing.Size(35, 35)
        Me.GcL53.TabIndex = 1214
        Me.GcL53.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL53.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL52
        '
        Me.GcL52.BackColor = System.Drawing.Color.White
        Me.GcL52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL52.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL52.Location = New System.Drawing.Point(288, 318)
        Me.GcL52.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL52.Name = "GcL52"
        Me.GcL52.Size = New System.Drawing.Size(35, 35)
        Me.GcL52.TabIndex = 1213
        Me.GcL52.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL52.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL51
        '
        Me.GcL51.BackColor = System.Drawing.Color.White
        Me.GcL51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL51.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL51.Location = New System.Drawing.Point(254, 318)
        Me.GcL51.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL51.Name = "GcL51"
        Me.GcL51.Size = New System.Drawing.Size(35, 35)
        Me.GcL51.TabIndex = 1212
        Me.GcL51.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL51.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL40
        '
        Me.GcL40.BackColor = System.Drawing.Color.White
        Me.GcL40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL40.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL40.Location = New System.Drawing.Point(169, 352)
        Me.GcL40.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL40.Name = "GcL40"
        Me.GcL40.Size = New System.Drawing.Size(35, 35)
        Me.GcL40.TabIndex = 1211
        Me.GcL40.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL40.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL49
        '
        Me.GcL49.BackColor = System.Drawing.Color.White
        Me.GcL49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL49.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL49.Location = New System.Drawing.Point(135, 352)
        Me.GcL49.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL49.Name = "GcL49"
        Me.GcL49.Size = New System.Drawing.Size(35, 35)
        Me.GcL49.TabIndex = 1210
        Me.GcL49.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL49.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL48
        '
        Me.GcL48.BackColor = System.Drawing.Color.White
        Me.GcL48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL48.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL48.Location = New System.Drawing.Point(101, 352)
        Me.GcL48.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL48.Name = "GcL48"
        Me.GcL48.Size = New System.Drawing.Size(35, 35)
        Me.GcL48.TabIndex = 1209
        Me.GcL48.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL48.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL47
        '
        Me.GcL47.BackColor = System.Drawing.Color.White
        Me.GcL47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL47.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL47.Location = New System.Drawing.Point(67, 352)
        Me.GcL47.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL47.Name = "GcL47"
        Me.GcL47.Size = New System.Drawing.Size(35, 35)
        Me.GcL47.TabIndex = 1208
        Me.GcL47.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL47.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL46
        '
        Me.GcL46.BackColor = System.Drawing.Color.White
        Me.GcL46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL46.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL46.Location = New System.Drawing.Point(33, 352)
        Me.GcL46.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL46.Name = "GcL46"
        Me.GcL46.Size = New System.Drawing.Size(35, 35)
        Me.GcL46.TabIndex = 1207
        Me.GcL46.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL46.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL45
        '
        Me.GcL45.BackColor = System.Drawing.Color.White
        Me.GcL45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL45.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL45.Location = New System.Drawing.Point(169, 318)
        Me.GcL45.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL45.Name = "GcL45"
        Me.GcL45.Size = New System.Drawing.Size(35, 35)
        Me.GcL45.TabIndex = 1206
        Me.GcL45.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL45.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL44
        '
        Me.GcL44.BackColor = System.Drawing.Color.White
        Me.GcL44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL44.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL44.Location = New System.Drawing.Point(135, 318)
        Me.GcL44.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL44.Name = "GcL44"
        Me.GcL44.Size = New System.Drawing.Size(35, 35)
        Me.GcL44.TabIndex = 1205
        Me.GcL44.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL44.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL43
        '
        Me.GcL43.BackColor = System.Drawing.Color.White
        Me.GcL43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL43.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL43.Location = New System.Drawing.Point(101, 318)
        Me.GcL43.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL43.Name = "GcL43"
        Me.GcL43.Size = New System.Drawing.Size(35, 35)
        Me.GcL43.TabIndex = 1204
        Me.GcL43.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL43.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL42
        '
        Me.GcL42.BackColor = System.Drawing.Color.White
        Me.GcL42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL42.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL42.Location = New System.Drawing.Point(67, 318)
        Me.GcL42.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL42.Name = "GcL42"
        Me.GcL42.Size = New System.Drawing.Size(35, 35)
        Me.GcL42.TabIndex = 1203
        Me.GcL42.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL42.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'GcL41
        '
        Me.GcL41.BackColor = System.Drawing.Color.White
        Me.GcL41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL41.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL41.Location = New System.Drawing.Point(33, 318)
        Me.GcL41.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL41.Name = "GcL41"
        Me.GcL41.Size = New System.Drawing.Size(35, 35)
        Me.GcL41.TabIndex = 1202
        Me.GcL41.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL41.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL30
        '
        Me.GcL30.BackColor = System.Drawing.Color.White
        Me.GcL30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL30.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL30.Location = New System.Drawing.Point(611, 273)
        Me.GcL30.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL30.Name = "GcL30"
        Me.GcL30.Size = New System.Drawing.Size(35, 35)
        Me.GcL30.TabIndex = 1201
        Me.GcL30.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL30.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcL39
        '
        Me.GcL39.BackColor = System.Drawing.Color.White
        Me.GcL39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL39.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL39.Location = New System.Drawing.Point(577, 273)
        Me.GcL39.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL39.Name = "GcL39"
        Me.GcL39.Size = New System.Drawing.Size(35, 35)
        Me.GcL39.TabIndex = 1200
        Me.GcL39.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcL39.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel38
        '
        Me.PracticeLabel38.BackColor = System.Drawing.Color.White
        Me.PracticeLabel38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel38.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel38.Location = New System.Drawing.Point(543, 273)
        Me.PracticeLabel38.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel38.Name = "GcL38"
        Me.PracticeLabel38.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel38.TabIndex = 1199
        Me.PracticeLabel38.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel38.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel37
        '
        Me.PracticeLabel37.BackColor = System.Drawing.Color.White
        Me.PracticeLabel37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel37.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel37.Location = New System.Drawing.Point(509, 273)
        Me.PracticeLabel37.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel37.Name = "GcL37"
        Me.PracticeLabel37.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel37.TabIndex = 1198
        Me.PracticeLabel37.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel37.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel36
        '
        Me.PracticeLabel36.BackColor = System.Drawing.Color.White
        Me.PracticeLabel36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel36.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel36.Location = New System.Drawing.Point(475, 273)
        Me.PracticeLabel36.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel36.Name = "GcL36"
        Me.PracticeLabel36.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel36.TabIndex = 1197
        Me.PracticeLabel36.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel36.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel35
        '
        Me.PracticeLabel35.BackColor = System.Drawing.Color.White
        Me.PracticeLabel35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel35.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel35.Location = New System.Drawing.Point(611, 239)
        Me.PracticeLabel35.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel35.Name = "GcL35"
        Me.PracticeLabel35.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel35.TabIndex = 1196
        Me.PracticeLabel35.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel35.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel34
        '
        Me.PracticeLabel34.BackColor = System.Drawing.Color.White
        Me.PracticeLabel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel34.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel34.Location = New System.Drawing.Point(577, 239)
        Me.PracticeLabel34.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel34.Name = "GcL34"
        Me.PracticeLabel34.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel34.TabIndex = 1195
        Me.PracticeLabel34.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel34.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel33
        '
        Me.PracticeLabel33.BackColor = System.Drawing.Color.White
        Me.PracticeLabel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel33.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel33.Location = New System.Drawing.Point(543, 239)
        Me.PracticeLabel33.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel33.Name = "GcL33"
        Me.PracticeLabel33.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel33.TabIndex = 1194
        Me.PracticeLabel33.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel33.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel32
        '
        Me.PracticeLabel32.BackColor = System.Drawing.Color.White
        Me.PracticeLabel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel32.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel32.Location = New System.Drawing.Point(509, 239)
        Me.PracticeLabel32.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel32.Name = "GcL32"
        Me.PracticeLabel32.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel32.TabIndex = 1193
        Me.PracticeLabel32.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel32.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel31
        '
        Me.PracticeLabel31.BackColor = System.Drawing.Color.White
        Me.PracticeLabel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel31.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel31.Location = New System.Drawing.Point(475, 239)
        Me.PracticeLabel31.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel31.Name = "GcL31"
        Me.PracticeLabel31.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel31.TabIndex = 1192
        Me.PracticeLabel31.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel31.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel20
        '
        Me.PracticeLabel20.BackColor = System.Drawing.Color.White
        Me.PracticeLabel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel20.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel20.Location = New System.Drawing.Point(390, 273)
        Me.PracticeLabel20.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel20.Name = "GcL20"
        Me.PracticeLabel20.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel20.TabIndex = 1191
        Me.PracticeLabel20.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel20.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel29
        '
        Me.PracticeLabel29.BackColor = System.Drawing.Color.White
        Me.PracticeLabel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel29.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel29.Location = New System.Drawing.Point(356, 273)
        Me.PracticeLabel29.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel29.Name = "GcL29"
        Me.PracticeLabel29.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel29.TabIndex = 1190
        Me.PracticeLabel29.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel29.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel28
        '
        Me.PracticeLabel28.BackColor = System.Drawing.Color.White
        Me.PracticeLabel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel28.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel28.Location = New System.Drawing.Point(322, 273)
        Me.PracticeLabel28.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel28.Name = "GcL28"
        Me.PracticeLabel28.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel28.TabIndex = 1189
        Me.PracticeLabel28.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel28.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel27
        '
        Me.PracticeLabel27.BackColor = System.Drawing.Color.White
        Me.PracticeLabel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel27.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel27.Location = New System.Drawing.Point(288, 273)
        Me.PracticeLabel27.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel27.Name = "GcL27"
        Me.PracticeLabel27.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel27.TabIndex = 1188
        Me.PracticeLabel27.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel27.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel26
        '
        Me.PracticeLabel26.BackColor = System.Drawing.Color.White
        Me.PracticeLabel26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel26.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel26.Location = New System.Drawing.Point(254, 273)
        Me.PracticeLabel26.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel26.Name = "GcL26"
        Me.PracticeLabel26.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel26.TabIndex = 1187
        Me.PracticeLabel26.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel26.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel25
        '
        Me.PracticeLabel25.BackColor = System.Drawing.Color.White
        Me.PracticeLabel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel25.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel25.Location = New System.Drawing.Point(390, 239)
        Me.PracticeLabel25.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel25.Name = "GcL25"
        Me.PracticeLabel25.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel25.TabIndex = 1186
        Me.PracticeLabel25.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel25.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel24
        '
        Me.PracticeLabel24.BackColor = System.Drawing.Color.White
        Me.PracticeLabel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel24.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel24.Location = New System.Drawing.Point(356, 239)
        Me.PracticeLabel24.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel24.Name = "GcL24"
        Me.PracticeLabel24.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel24.TabIndex = 1185
        Me.PracticeLabel24.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel24.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel23
        '
        Me.PracticeLabel23.BackColor = System.Drawing.Color.White
        Me.PracticeLabel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel23.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel23.Location = New System.Drawing.Point(322, 239)
        Me.PracticeLabel23.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel23.Name = "GcL23"
        Me.PracticeLabel23.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel23.TabIndex = 1184
        Me.PracticeLabel23.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel23.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel22
        '
        Me.PracticeLabel22.BackColor = System.Drawing.Color.White
        Me.PracticeLabel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel22.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel22.Location = New System.Drawing.Point(288, 239)
        Me.PracticeLabel22.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel22.Name = "GcL22"
        Me.PracticeLabel22.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel22.TabIndex = 1183
        Me.PracticeLabel22.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel22.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'NumberInput
        '
        Me.NumberInput.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.NumberInput.Fields.IntegerPart.MinDigits = 1
        Me.NumberInput.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.NumberInput.HideSelection = False
        Me.NumberInput.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.NumberInput.Location = New System.Drawing.Point(649, 150)
        Me.NumberInput.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.NumberInput.MaxValue = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NumberInput.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.NumberInput.Name = "GcNum"
        Me.NumberInput.Padding = New System.Windows.Forms.Padding(1, 1, 10, 1)
        Me.GcShortcut1.SetShortcuts(Me.NumberInput, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys.OemMinus, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.NumberInput, Me.NumberInput, Me.NumberInput, Me.NumberInput}, New String() {"SetZero", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.NumberInput.ShowRecommendedValue = True
        Me.NumberInput.Size = New System.Drawing.Size(125, 40)
        Me.NumberInput.TabIndex = 1144
        Me.NumberInput.Visible = False
        '
        'PracticeLabel21
        '
        Me.PracticeLabel21.BackColor = System.Drawing.Color.White
        Me.PracticeLabel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel21.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel21.Location = New System.Drawing.Point(254, 239)
        Me.PracticeLabel21.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel21.Name = "GcL21"
        Me.PracticeLabel21.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel21.TabIndex = 1182
        Me.PracticeLabel21.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel21.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel10
        '
        Me.PracticeLabel10.BackColor = System.Drawing.Color.White
        Me.PracticeLabel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel10.Location = New System.Drawing.Point(169, 273)
        Me.PracticeLabel10.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel10.Name = "GcL10"
        Me.PracticeLabel10.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel10.TabIndex = 1181
        Me.PracticeLabel10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel19
        '
        Me.PracticeLabel19.BackColor = System.Drawing.Color.White
        Me.PracticeLabel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel19.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel19.Location = New System.Drawing.Point(135, 273)
        Me.PracticeLabel19.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel19.Name = "GcL19"
        Me.PracticeLabel19.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel19.TabIndex = 1180
        Me.PracticeLabel19.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel19.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel18
        '
        Me.PracticeLabel18.BackColor = System.Drawing.Color.White
        Me.PracticeLabel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel18.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel18.Location = New System.Drawing.Point(101, 273)
        Me.PracticeLabel18.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel18.Name = "GcL18"
        Me.PracticeLabel18.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel18.TabIndex = 1179
        Me.PracticeLabel18.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel18.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel17
        '
        Me.PracticeLabel17.BackColor = System.Drawing.Color.White
        Me.PracticeLabel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel17.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel17.Location = New System.Drawing.Point(67, 273)
        Me.PracticeLabel17.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel17.Name = "GcL17"
        Me.PracticeLabel17.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel17.TabIndex = 1178
        Me.PracticeLabel17.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel17.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel16
        '
        Me.PracticeLabel16.BackColor = System.Drawing.Color.White
        Me.PracticeLabel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel16.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel16.Location = New System.Drawing.Point(33, 273)
        Me.PracticeLabel16.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel16.Name = "GcL16"
        Me.PracticeLabel16.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel16.TabIndex = 1177
        Me.PracticeLabel16.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel16.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel15
        '
        Me.PracticeLabel15.BackColor = System.Drawing.Color.White
        Me.PracticeLabel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel15.Location = New System.Drawing.Point(169, 239)
        Me.PracticeLabel15.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel15.Name = "GcL15"
        Me.PracticeLabel15.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel15.TabIndex = 1176
        Me.PracticeLabel15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel14
        '
        Me.PracticeLabel14.BackColor = System.Drawing.Color.White
        Me.PracticeLabel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel14.Location = New System.Drawing.Point(135, 239)
        Me.PracticeLabel14.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel14.Name = "GcL14"
        Me.PracticeLabel14.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel14.TabIndex = 1175
        Me.PracticeLabel14.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel14.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel13
        '
        Me.PracticeLabel13.BackColor = System.Drawing.Color.White
        Me.PracticeLabel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel13.Location = New System.Drawing.Point(101, 239)
        Me.PracticeLabel13.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel13.Name = "GcL13"
        Me.PracticeLabel13.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel13.TabIndex = 1174
        Me.PracticeLabel13.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel13.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel12
        '
        Me.PracticeLabel12.BackColor = System.Drawing.Color.White
        Me.PracticeLabel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel12.Location = New System.Drawing.Point(67, 239)
        Me.PracticeLabel12.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel12.Name = "GcL12"
        Me.PracticeLabel12.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel12.TabIndex = 1173
        Me.PracticeLabel12.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel12.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'PracticeLabel11
        '
        Me.PracticeLabel11.BackColor = System.Drawing.Color.White
        Me.PracticeLabel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PracticeLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.PracticeLabel11.Location = New System.Drawing.Point(33, 239)
        Me.PracticeLabel11.Margin = New System.Windows.Forms.Padding(0)
        Me.PracticeLabel11.Name = "GcL11"
        Me.PracticeLabel11.Size = New System.Drawing.Size(35, 35)
        Me.PracticeLabel11.TabIndex = 1172
        Me.PracticeLabel11.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.PracticeLabel11.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'InfoLabel3
        '
        Me.InfoLabel3.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.InfoLabel3.ForeColor = System.Drawing.Color.Red
        Me.InfoLabel3.Location = New System.Drawing.Point(562, 193)
        Me.InfoLabel3.Name = "GcL3"
        Me.InfoLabel3.Size = New System.Drawing.Size(73, 35)
        Me.InfoLabel3.TabIndex = 1171
        Me.InfoLabel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'InfoLabel2
        '
        Me.InfoLabel2.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.InfoLabel2.ForeColor = System.Drawing.Color.Black
        Me.InfoLabel2.Location = New System.Drawing.Point(483, 193)
        Me.InfoLabel2.Name = "GcL2"
        Me.InfoLabel2.Size = New System.Drawing.Size(73, 35)
        Me.InfoLabel2.TabIndex = 1170
        Me.InfoLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'InfoLabel1
        '
        Me.InfoLabel1.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.InfoLabel1.ForeColor = System.Drawing.Color.Black
        Me.InfoLabel1.Location = New System.Drawing.Point(325, 193)
        Me.InfoLabel1.Name = "GcL1"
        Me.InfoLabel1.Size = New System.Drawing.Size(73, 35)
        Me.InfoLabel1.TabIndex = 1169
        Me.InfoLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(562, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 35)
        Me.Label4.TabIndex = 1168
        Me.Label4.Text = "＝"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'NumberLabel2
        '
        Me.NumberLabel2.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.NumberLabel2.ForeColor = System.Drawing.Color.Black
        Me.NumberLabel2.Location = New System.Drawing.Point(483, 150)
        Me.NumberLabel2.Name = "GcSu2"
        Me.NumberLabel2.Size = New System.Drawing.Size(73, 35)
        Me.NumberLabel2.TabIndex = 1167
        Me.NumberLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(404, 150)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 35)
        Me.Label2.TabIndex = 1166
        Me.Label2.Text = "×"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'NumberLabel1
        '
        Me.NumberLabel1.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.NumberLabel1.ForeColor = System.Drawing.Color.Black
        Me.NumberLabel1.Location = New System.Drawing.Point(325, 150)
        Me.NumberLabel1.Name = "GcSu1"
        Me.NumberLabel1.Size = New System.Drawing.Size(73, 35)
        Me.NumberLabel1.TabIndex = 1165
        Me.NumberLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GcShape
        '
        Me.GcShape.ActiveImage = CType(resources.GetObject("GcShape.ActiveImage"), System.Drawing.Image)
        Me.GcShape.Cursor = System.Windows.Forms.Cursors.Default
        Me.GcShape.DisableImage = CType(resources.GetObject("GcShape.DisableImage"), System.Drawing.Image)
        Me.GcShape.Enabled = False
        Me.GcShape.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShape.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShape.ForeColor = System.Drawing.Color.White
        Me.GcShape.HoverImage = CType(resources.GetObject("GcShape.HoverImage"), System.Drawing.Image)
        Me.GcShape.Location = New System.Drawing.Point(194, 136)
        Me.GcShape.Name = "GcShape"
        Me.GcShape.NormalImage = CType(resources.GetObject("GcShape.NormalImage"), System.Drawing.Image)
        Me.GcShape.PressedImage = CType(resources.GetObject("GcShape.PressedImage"), System.Drawing.Image)
        Me.GcShape.Size = New System.Drawing.Size(90, 96)
        Me.GcShape.TabIndex = 1164
        Me.GcShape.TabStop = False
        Me.GcShape.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShape.UseVisualStyleBackColor = True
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
        Me.GcShapeHome.TabIndex = 1163
        Me.GcShapeHome.TabStop = False
        Me.GcShapeHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeHome.UseVisualStyleBackColor = True
        '
        'GcLabelBatu
        '
        Me.GcLabelBatu.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelBatu.Image = My.Resources.Resources.バツ
        Me.GcLabelBatu.Location = New System.Drawing.Point(653, 154)
        Me.GcLabelBatu.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelBatu.Name = "GcLabelBatu"
        Me.GcLabelBatu.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelBatu.TabIndex = 1162
        Me.GcLabelBatu.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelBatu.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        Me.GcLabelBatu.Visible = False
        '
        'GcLabelMaru
        '
        Me.GcLabelMaru.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelMaru.Image = My.Resources.Resources.マル
        Me.GcLabelMaru.Location = New System.Drawing.Point(653, 156)
        Me.GcLabelMaru.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMaru.Name = "GcLabelMaru"
        Me.GcLabelMaru.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelMaru.TabIndex = 1161
        Me.GcLabelMaru.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMaru.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        Me.GcLabelMaru.Visible = False
        '
        'GcButtonCalculatorDel
        '
        Me.GcButtonCalculatorDel.ActiveImage = CType(resources.GetObject("GcButtonCalculatorDel.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculatorDel.DisableImage = CType(resources.GetObject("GcButtonCalculatorDel.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculatorDel.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculatorDel.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculatorDel.HoverImage = CType(resources.GetObject("GcButtonCalculatorDel.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.Location = New System.Drawing.Point(823, 153)
        Me.GcButtonCalculatorDel.Name = "GcButtonCalculatorDel"
        Me.GcButtonCalculatorDel.NormalImage = CType(resources.GetObject("GcButtonCalculatorDel.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.PressedImage = CType(resources.GetObject("GcButtonCalculatorDel.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorDel.TabIndex = 1159
        Me.GcButtonCalculatorDel.TabStop = False
        Me.GcButtonCalculatorDel.Text = "けす"
        Me.GcButtonCalculatorDel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorDel.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorDel.Visible = False
        '
        'GcButtonCalculator
        '
        Me.GcButtonCalculator.ActiveImage = CType(resources.GetObject("GcButtonCalculator.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator.DisableImage = CType(resources.GetObject("GcButtonCalculator.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator.HoverImage = CType(resources.GetObject("GcButtonCalculator.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator.Location = New System.Drawing.Point(777, 147)
        Me.GcButtonCalculator.Name = "GcButtonCalculator"
        Me.GcButtonCalculator.NormalImage = CType(resources.GetObject("GcButtonCalculator.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator.PressedImage = CType(resources.GetObject("GcButtonCalculator.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator.Size = New System.Drawing.Size(40, 43)
        Me.GcButtonCalculator.TabIndex = 1157
        Me.GcButtonCalculator.TabStop = False
        Me.GcButtonCalculator.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator.UseVisualStyleBackColor = True
        Me.GcButtonCalculator.Visible = False
        '
        'GcButtonCalculator9
        '
        Me.GcButtonCalculator9.ActiveImage = CType(resources.GetObject("GcButtonCalculator9.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator9.DisableImage = CType(resources.GetObject("GcButtonCalculator9.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator9.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator9.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator9.HoverImage = CType(resources.GetObject("GcButtonCalculator9.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.Location = New System.Drawing.Point(917, 60)
        Me.GcButtonCalculator9.Name = "GcButtonCalculator9"
        Me.GcButtonCalculator9.NormalImage = CType(resources.GetObject("GcButtonCalculator9.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.PressedImage = CType(resources.GetObject("GcButtonCalculator9.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator9.TabIndex = 1156
        Me.GcButtonCalculator9.TabStop = False
        Me.GcButtonCalculator9.Text = "9"
        Me.GcButtonCalculator9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator9.UseVisualStyleBackColor = True
        Me.GcButtonCalculator9.Visible = False
        '
        'GcButtonCalculator8
        '
        Me.GcButtonCalculator8.ActiveImage = CType(resources.GetObject("GcButtonCalculator8.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator8.DisableImage = CType(resources.GetObject("GcButtonCalculator8.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator8.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator8.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator8.HoverImage = CType(resources.GetObject("GcButtonCalculator8.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.Location = New System.Drawing.Point(886, 60)
        Me.GcButtonCalculator8.Name = "GcButtonCalculator8"
        Me.GcButtonCalculator8.NormalImage = CType(resources.GetObject("GcButtonCalculator8.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.PressedImage = CType(resources.GetObject("GcButtonCalculator8.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator8.TabIndex = 1155
        Me.GcButtonCalculator8.TabStop = False
        Me.GcButtonCalculator8.Text = "8"
        Me.GcButtonCalculator8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator8.UseVisualStyleBackColor = True
        Me.GcButtonCalculator8.Visible = False
        '
        'GcButtonCalculator7
        '
        Me.GcButtonCalculator7.ActiveImage = CType(resources.GetObject("GcButtonCalculator7.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator7.DisableImage = CType(resources.GetObject("GcButtonCalculator7.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator7.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator7.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator7.HoverImage = CType(resources.GetObject("GcButtonCalculator7.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.Location = New System.Drawing.Point(855, 60)
        Me.GcButtonCalculator7.Name = "GcButtonCalculator7"
        Me.GcButtonCalculator7.NormalImage = CType(resources.GetObject("GcButtonCalculator7.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.PressedImage = CType(resources.GetObject("GcButtonCalculator7.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator7.TabIndex = 1154
        Me.GcButtonCalculator7.TabStop = False
        Me.GcButtonCalculator7.Text = "7"
        Me.GcButtonCalculator7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator7.UseVisualStyleBackColor = True
        Me.GcButtonCalculator7.Visible = False
        '
        'GcButtonCalculator6
        '
        Me.GcButtonCalculator6.ActiveImage = CType(resources.GetObject("GcButtonCalculator6.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator6.DisableImage = CType(resources.GetObject("GcButtonCalculator6.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator6.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator6.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator6.HoverImage = CType(resources.GetObject("GcButtonCalculator6.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.Location = New System.Drawing.Point(917, 91)
        Me.GcButtonCalculator6.Name = "GcButtonCalculator6"
        Me.GcButtonCalculator6.NormalImage = CType(resources.GetObject("GcButtonCalculator6.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.PressedImage = CType(resources.GetObject("GcButtonCalculator6.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator6.TabIndex = 1153
        Me.GcButtonCalculator6.TabStop = False
        Me.GcButtonCalculator6.Text = "6"
        Me.GcButtonCalculator6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator6.UseVisualStyleBackColor = True
        Me.GcButtonCalculator6.Visible = False
        '
        'GcButtonCalculator5
        '
        Me.GcButtonCalculator5.ActiveImage = CType(resources.GetObject("GcButtonCalculator5.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator5.DisableImage = CType(resources.GetObject("GcButtonCalculator5.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator5.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator5.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator5.HoverImage = CType(resources.GetObject("GcButtonCalculator5.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.Location = New System.Drawing.Point(886, 91)
        Me.GcButtonCalculator5.Name = "GcButtonCalculator5"
        Me.GcButtonCalculator5.NormalImage = CType(resources.GetObject("GcButtonCalculator5.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.PressedImage = CType(resources.GetObject("GcButtonCalculator5.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator5.TabIndex = 1152
        Me.GcButtonCalculator5.TabStop = False
        Me.GcButtonCalculator5.Text = "5"
        Me.GcButtonCalculator5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator5.UseVisualStyleBackColor = True
        Me.GcButtonCalculator5.Visible = False
        '
        'GcButtonCalculator4
        '
        Me.GcButtonCalculator4.ActiveImage = CType(resources.GetObject("GcButtonCalculator4.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator4.DisableImage = CType(resources.GetObject("GcButtonCalculator4.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator4.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator4.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator4.HoverImage = CType(resources.GetObject("GcButtonCalculator4.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.Location = New System.Drawing.Point(855, 91)
        Me.GcButtonCalculator4.Name = "GcButtonCalculator4"
        Me.GcButtonCalculator4.NormalImage = CType(resources.GetObject("GcButtonCalculator4.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.PressedImage = CType(resources.GetObject("GcButtonCalculator4.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator4.TabIndex = 1151
        Me.GcButtonCalculator4.TabStop = False
        Me.GcButtonCalculator4.Text = "4"
        Me.GcButtonCalculator4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator4.UseVisualStyleBackColor = True
        Me.GcButtonCalculator4.Visible = False
        '
        'GcButtonCalculator3
        '
        Me.GcButtonCalculator3.ActiveImage = CType(resources.GetObject("GcButtonCalculator3.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator3.DisableImage = CType(resources.GetObject("GcButtonCalculator3.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator3.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator3.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator3.HoverImage = CType(resources.GetObject("GcButtonCalculator3.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.Location = New System.Drawing.Point(917, 122)
        Me.GcButtonCalculator3.Name = "GcButtonCalculator3"
        Me.GcButtonCalculator3.NormalImage = CType(resources.GetObject("GcButtonCalculator3.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.PressedImage = CType(resources.GetObject("GcButtonCalculator3.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator3.TabIndex = 1150
        Me.GcButtonCalculator3.TabStop = False
        Me.GcButtonCalculator3.Text = "3"
        Me.GcButtonCalculator3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator3.UseVisualStyleBackColor = True
        Me.GcButtonCalculator3.Visible = False
        '
        'GcButtonCalculator2
        '
        Me.GcButtonCalculator2.ActiveImage = CType(resources.GetObject("GcButtonCalculator2.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator2.DisableImage = CType(resources.GetObject("GcButtonCalculator2.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator2.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator2.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator2.HoverImage = CType(resources.GetObject("GcButtonCalculator2.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.Location = New System.Drawing.Point(886, 122)
        Me.GcButtonCalculator2.Name = "GcButtonCalculator2"
        Me.GcButtonCalculator2.NormalImage = CType(resources.GetObject("GcButtonCalculator2.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.PressedImage = CType(resources.GetObject("GcButtonCalculator2.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator2.TabIndex = 1149
        Me.GcButtonCalculator2.TabStop = False
        Me.GcButtonCalculator2.Text = "2"
        Me.GcButtonCalculator2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator2.UseVisualStyleBackColor = True
        Me.GcButtonCalculator2.Visible = False
        '
        'GcButtonCalculator1
        '
        Me.GcButtonCalculator1.ActiveImage = CType(resources.GetObject("GcButtonCalculator1.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator1.DisableImage = CType(resources.GetObject("GcButtonCalculator1.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator1.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator1.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator1.HoverImage = CType(resources.GetObject("GcButtonCalculator1.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.Location = New System.Drawing.Point(855, 122)
        Me.GcButtonCalculator1.Name = "GcButtonCalculator1"
        Me.GcButtonCalculator1.NormalImage = CType(resources.GetObject("GcButtonCalculator1.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.PressedImage = CType(resources.GetObject("GcButtonCalculator1.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator1.TabIndex = 1148
        Me.GcButtonCalculator1.TabStop = False
        Me.GcButtonCalculator1.Text = "1"
        Me.GcButtonCalculator1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator1.UseVisualStyleBackColor = True
        Me.GcButtonCalculator1.Visible = False
        '
        'GcButtonCalculatorPoint
        '
        Me.GcButtonCalculatorPoint.ActiveImage = CType(resources.GetObject("GcButtonCalculatorPoint.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculatorPoint.DisableImage = CType(resources.GetObject("GcButtonCalculatorPoint.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculatorPoint.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculatorPoint.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculatorPoint.HoverImage = CType(resources.GetObject("GcButtonCalculatorPoint.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.Location = New System.Drawing.Point(917, 153)
        Me.GcButtonCalculatorPoint.Name = "GcButtonCalculatorPoint"
        Me.GcButtonCalculatorPoint.NormalImage = CType(resources.GetObject("GcButtonCalculatorPoint.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.PressedImage = CType(resources.GetObject("GcButtonCalculatorPoint.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorPoint.TabIndex = 1147
        Me.GcButtonCalculatorPoint.TabStop = False
        Me.GcButtonCalculatorPoint.Text = "."
        Me.GcButtonCalculatorPoint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorPoint.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorPoint.Visible = False
        '
        'GcButtonCalculator0
        '
        Me.GcButtonCalculator0.ActiveImage = CType(resources.GetObject("GcButtonCalculator0.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculator0.DisableImage = CType(resources.GetObject("GcButtonCalculator0.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculator0.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculator0.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculator0.HoverImage = CType(resources.GetObject("GcButtonCalculator0.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.Location = New System.Drawing.Point(886, 153)
        Me.GcButtonCalculator0.Name = "GcButtonCalculator0"
        Me.GcButtonCalculator0.NormalImage = CType(resources.GetObject("GcButtonCalculator0.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.PressedImage = CType(resources.GetObject("GcButtonCalculator0.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator0.TabIndex = 1146
        Me.GcButtonCalculator0.TabStop = False
        Me.GcButtonCalculator0.Text = "0"
        Me.GcButtonCalculator0.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator0.UseVisualStyleBackColor = True
        Me.GcButtonCalculator0.Visible = False
        '
        'GcButtonCalculatorMminus
        '
        Me.GcButtonCalculatorMminus.ActiveImage = CType(resources.GetObject("GcButtonCalculatorMminus.ActiveImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonCalculatorMminus.DisableImage = CType(resources.GetObject("GcButtonCalculatorMminus.DisableImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonCalculatorMminus.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonCalculatorMminus.ForeColor = System.Drawing.Color.White
        Me.GcButtonCalculatorMminus.HoverImage = CType(resources.GetObject("GcButtonCalculatorMminus.HoverImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.Location = New System.Drawing.Point(855, 153)
        Me.GcButtonCalculatorMminus.Name = "GcButtonCalculatorMminus"
        Me.GcButtonCalculatorMminus.NormalImage = CType(resources.GetObject("GcButtonCalculatorMminus.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.PressedImage = CType(resources.GetObject("GcButtonCalculatorMminus.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorMminus.TabIndex = 1145
        Me.GcButtonCalculatorMminus.TabStop = False
        Me.GcButtonCalculatorMminus.Text = "-"
        Me.GcButtonCalculatorMminus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorMminus.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorMminus.Visible = False
        '
        'Lname
        '
        Me.Lname.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Lname.ForeColor = System.Drawing.Color.Black
        Me.Lname.Location = New System.Drawing.Point(0, 53)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(960, 35)
        Me.Lname.TabIndex = 1143
        Me.Lname.Text = "たりない●のかずは？"
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GcLabel
        '
        Me.GcLabel.BackColor = System.Drawing.Color.White
        Me.GcLabel.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel.Location = New System.Drawing.Point(111, 101)
        Me.GcLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel.Name = "GcLabel"
        Me.GcLabel.Size = New System.Drawing.Size(738, 20)
        Me.GcLabel.TabIndex = 1141
        Me.GcLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        Me.GcButtonEnd.TabIndex = 1139
        Me.GcButtonEnd.TabStop = False
        Me.GcButtonEnd.Text = "おわる"
        Me.GcButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonEnd.UseVisualStyleBackColor = True
        '
        'ResultPicture3
        '
        Me.ResultPicture3.Image = My.Resources.Resources.王冠小_銅
        Me.ResultPicture3.Location = New System.Drawing.Point(680, 268)
        Me.ResultPicture3.Name = "PicOu3"
        Me.ResultPicture3.Size = New System.Drawing.Size(30, 30)
        Me.ResultPicture3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResultPicture3.TabIndex = 1274
        Me.ResultPicture3.TabStop = False
        '
        'ResultPicture2
        '
        Me.ResultPicture2.Image = My.Resources.Resources.王冠小_銀
        Me.ResultPicture2.Location = New System.Drawing.Point(680, 223)
        Me.ResultPicture2.Name = "PicOu2"
        Me.ResultPicture2.Size = New System.Drawing.Size(30, 30)
        Me.ResultPicture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResultPicture2.TabIndex = 1273
        Me.ResultPicture2.TabStop = False
        '
        'ResultPicture1
        '
        Me.ResultPicture1.Image = My.Resources.Resources.王冠小_金
        Me.ResultPicture1.Location = New System.Drawing.Point(680, 178)
        Me.ResultPicture1.Name = "PicOu1"
        Me.ResultPicture1.Size = New System.Drawing.Size(30, 30)
        Me.ResultPicture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResultPicture1.TabIndex = 1272
        Me.ResultPicture1.TabStop = False
        '
        'GcLTime1
        '
        Me.GcLTime1.BackColor = System.Drawing.Color.White
        Me.GcLTime1.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime1.Location = New System.Drawing.Point(695, 178)
        Me.GcLTime1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime1.Name = "GcLTime1"
        Me.GcLTime1.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime1.TabIndex = 1268
        Me.GcLTime1.Text = "0.00秒"
        Me.GcLTime1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLTime1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'Mark2Label
        '
        Me.Mark2Label.BackColor = System.Drawing.Color.White
        Me.Mark2Label.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Mark2Label.Location = New System.Drawing.Point(674, 151)
        Me.Mark2Label.Margin = New System.Windows.Forms.Padding(0)
        Me.Mark2Label.Name = "GcLM2"
        Me.Mark2Label.Size = New System.Drawing.Size(189, 20)
        Me.Mark2Label.TabIndex = 1267
        Me.Mark2Label.Text = "かくとくをめざそう"
        Me.Mark2Label.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Mark2Label.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'Mark1Label
        '
        Me.Mark1Label.BackColor = System.Drawing.Color.White
        Me.Mark1Label.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Mark1Label.Location = New System.Drawing.Point(674, 132)
        Me.Mark1Label.Margin = New System.Windows.Forms.Padding(0)
        Me.Mark1Label.Name = "GcLM1"
        Me.Mark1Label.Size = New System.Drawing.Size(189, 20)
        Me.Mark1Label.TabIndex = 1266
        Me.Mark1Label.Text = "きんのおうかん"
        Me.Mark1Label.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Mark1Label.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        Me.GcLline3.TabIndex = 1277
        Me.GcLline3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        Me.GcLline2.TabIndex = 1276
        Me.GcLline2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        Me.GcLline1.TabIndex = 1275
        Me.GcLline1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcLTime
        '
        Me.GcLTime.BackColor = System.Drawing.Color.White
        Me.GcLTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime.Location = New System.Drawing.Point(475, 484)
        Me.GcLTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime.Name = "GcLTime"
        Me.GcLTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime.TabIndex = 1264
        Me.GcLTime.Text = "0.00秒"
        Me.GcLTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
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
        Me.GcLabel2.TabIndex = 1263
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcLTime2
        '
        Me.GcLTime2.BackColor = System.Drawing.Color.White
        Me.GcLTime2.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime2.Location = New System.Drawing.Point(695, 223)
        Me.GcLTime2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime2.Name = "GcLTime2"
        Me.GcLTime2.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime2.TabIndex = 1269
        Me.GcLTime2.Text = "0.00秒"
        Me.GcLTime2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLTime2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcLTime3
        '
        Me.GcLTime3.BackColor = System.Drawing.Color.White
        Me.GcLTime3.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime3.Location = New System.Drawing.Point(695, 268)
        Me.GcLTime3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime3.Name = "GcLTime3"
        Me.GcLTime3.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime3.TabIndex = 1270
        Me.GcLTime3.Text = "0.00秒"
        Me.GcLTime3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLTime3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcLBTime
        '
        Me.GcLBTime.BackColor = System.Drawing.Color.White
        Me.GcLBTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLBTime.Location = New System.Drawing.Point(695, 323)
        Me.GcLBTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLBTime.Name = "GcLBTime"
        Me.GcLBTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLBTime.TabIndex = 1271
        Me.GcLBTime.Text = "0.00秒"
        Me.GcLBTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLBTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'WinLabel
        '
        Me.WinLabel.BackColor = System.Drawing.Color.White
        Me.WinLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinLabel.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WinLabel.Location = New System.Drawing.Point(670, 125)
        Me.WinLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.WinLabel.Name = "GcLW"
        Me.WinLabel.Size = New System.Drawing.Size(200, 240)
        Me.WinLabel.TabIndex = 1265
        Me.WinLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.WinLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'GcLabelLv
        '
        Me.GcLabelLv.Font = New System.Drawing.Font("メイリオ", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelLv.Location = New System.Drawing.Point(82, 22)
        Me.GcLabelLv.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelLv.Name = "GcLabelLv"
        Me.GcLabelLv.Size = New System.Drawing.Size(190, 22)
        Me.GcLabelLv.TabIndex = 1284
        Me.GcLabelLv.Text = "そろばんのきほん　れべる１1"
        Me.GcLabelLv.TextHAlign = GrapeCity.Win.Common.TextHAlign.Near
        Me.GcLabelLv.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'f演習九九トレ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.GcLabelLv)
        Me.Controls.Add(Me.GcLline4)
        Me.Controls.Add(Me.GcButtonDecide)
        Me.Controls.Add(Me.GcButtonneNextQ)
        Me.Controls.Add(Me.GcLC1)
        Me.Controls.Add(Me.GcLC2)
        Me.Controls.Add(Me.GcLC3)
        Me.Controls.Add(Me.GcLM3)
        Me.Controls.Add(Me.GcLM4)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.Controls.Add(Me.DTtts1)
        Me.Controls.Add(Me.GcL90)
        Me.Controls.Add(Me.GcL99)
        Me.Controls.Add(Me.GcL98)
        Me.Controls.Add(Me.GcL97)
        Me.Controls.Add(Me.GcL96)
        Me.Controls.Add(Me.GcL95)
        Me.Controls.Add(Me.GcL94)
        Me.Controls.Add(Me.GcL93)
        Me.Controls.Add(Me.GcL92)
        Me.Controls.Add(Me.GcL91)
        Me.Controls.Add(Me.GcL80)
        Me.Controls.Add(Me.GcL89)
        Me.Controls.Add(Me.GcL88)
        Me.Controls.Add(Me.GcL87)
        Me.Controls.Add(Me.GcL86)
        Me.Controls.Add(Me.GcL85)
        Me.Controls.Add(Me.GcL84)
        Me.Controls.Add(Me.GcL83)
        Me.Controls.Add(Me.GcL82)
        Me.Controls.Add(Me.GcL81)
        Me.Controls.Add(Me.GcL70)
        Me.Controls.Add(Me.GcL79)
        Me.Controls.Add(Me.GcL78)
        Me.Controls.Add(Me.GcL77)
        Me.Controls.Add(Me.GcL76)
        Me.Controls.Add(Me.GcL75)
        Me.Controls.Add(Me.GcL74)
        Me.Controls.Add(Me.GcL73)
        Me.Controls.Add(Me.GcL72)
        Me.Controls.Add(Me.GcL71)
        Me.Controls.Add(Me.GcL60)
        Me.Controls.Add(Me.GcL69)
        Me.Controls.Add(Me.GcL68)
        Me.Controls.Add(Me.GcL67)
        Me.Controls.Add(Me.GcL66)
        Me.Controls.Add(Me.GcL65)
        Me.Controls.Add(Me.GcL64)
        Me.Controls.Add(Me.GcL63)
        Me.Controls.Add(Me.GcL62)
        Me.Controls.Add(Me.GcL61)
        Me.Controls.Add(Me.GcL50)
        Me.Controls.Add(Me.GcL59)
        Me.Controls.Add(Me.GcL58)
        Me.Controls.Add(Me.GcL57)
        Me.Controls.Add(Me.GcL56)
        Me.Controls.Add(Me.GcL55)
        Me.Controls.Add(Me.GcL54)
        Me.Controls.Add(Me.GcL53)
        Me.Controls.Add(Me.GcL52)
        Me.Controls.Add(Me.GcL51)
        Me.Controls.Add(Me.GcL40)
        Me.Controls.Add(Me.GcL49)
        Me.Controls.Add(Me.GcL48)
        Me.Controls.Add(Me.GcL47)
        Me.Controls.Add(Me.GcL46)
        Me.Controls.Add(Me.GcL45)
        Me.Controls.Add(Me.GcL44)
        Me.Controls.Add(Me.GcL43)
        Me.Controls.Add(Me.GcL42)
        Me.Controls.Add(Me.GcL41)
        Me.Controls.Add(Me.GcL30)
        Me.Controls.Add(Me.GcL39)
        Me.Controls.Add(Me.PracticeLabel38)
        Me.Controls.Add(Me.PracticeLabel37)
        Me.Controls.Add(Me.PracticeLabel36)
        Me.Controls.Add(Me.PracticeLabel35)
        Me.Controls.Add(Me.PracticeLabel34)
        Me.Controls.Add(Me.PracticeLabel33)
        Me.Controls.Add(Me.PracticeLabel32)
        Me.Controls.Add(Me.PracticeLabel31)
        Me.Controls.Add(Me.PracticeLabel20)
        Me.Controls.Add(Me.PracticeLabel29)
        Me.Controls.Add(Me.PracticeLabel28)
        Me.Controls.Add(Me.PracticeLabel27)
        Me.Controls.Add(Me.PracticeLabel26)
        Me.Controls.Add(Me.PracticeLabel25)
        Me.Controls.Add(Me.PracticeLabel24)
        Me.Controls.Add(Me.PracticeLabel23)
        Me.Controls.Add(Me.PracticeLabel22)
        Me.Controls.Add(Me.PracticeLabel21)
        Me.Controls.Add(Me.PracticeLabel10)
        Me.Controls.Add(Me.PracticeLabel19)
        Me.Controls.Add(Me.PracticeLabel18)
        Me.Controls.Add(Me.PracticeLabel17)
        Me.Controls.Add(Me.PracticeLabel16)
        Me.Controls.Add(Me.PracticeLabel15)
        Me.Controls.Add(Me.PracticeLabel14)
        Me.Controls.Add(Me.PracticeLabel13)
        Me.Controls.Add(Me.PracticeLabel12)
        Me.Controls.Add(Me.PracticeLabel11)
        Me.Controls.Add(Me.InfoLabel3)
        Me.Controls.Add(Me.InfoLabel2)
        Me.Controls.Add(Me.InfoLabel1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NumberLabel2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NumberLabel1)
        Me.Controls.Add(Me.GcShape)
        Me.Controls.Add(Me.GcShapeHome)
        Me.Controls.Add(Me.GcLabelBatu)
        Me.Controls.Add(Me.GcLabelMaru)
        Me.Controls.Add(Me.GcButtonCalculatorDel)
        Me.Controls.Add(Me.GcButtonCalculator)
        Me.Controls.Add(Me.GcButtonCalculator9)
        Me.Controls.Add(Me.GcButtonCalculator8)
        Me.Controls.Add(Me.GcButtonCalculator7)
        Me.Controls.Add(Me.GcButtonCalculator6)
        Me.Controls.Add(Me.GcButtonCalculator5)
        Me.Controls.Add(Me.GcButtonCalculator4)
        Me.Controls.Add(Me.GcButtonCalculator3)
        Me.Controls.Add(Me.GcButtonCalculator2)
        Me.Controls.Add(Me.GcButtonCalculator1)
        Me.Controls.Add(Me.GcButtonCalculatorPoint)
        Me.Controls.Add(Me.GcButtonCalculator0)
        Me.Controls.Add(Me.GcButtonCalculatorMminus)
        Me.Controls.Add(Me.NumberInput)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.GcLabel)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.ResultPicture3)
        Me.Controls.Add(Me.ResultPicture2)
        Me.Controls.Add(Me.ResultPicture1)
        Me.Controls.Add(Me.GcLTime1)
        Me.Controls.Add(Me.Mark2Label)
        Me.Controls.Add(Me.Mark1Label)
        Me.Controls.Add(Me.GcLline3)
        Me.Controls.Add(Me.GcLline2)
        Me.Controls.Add(Me.GcLline1)
        Me.Controls.Add(Me.GcLTime)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcLTime2)
        Me.Controls.Add(Me.GcLTime3)
        Me.Controls.Add(Me.GcLBTime)
        Me.Controls.Add(Me.WinLabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "f演習九九トレ"
        Me.Text = "f演習九九トレ"
        CType(Me.NumberInput, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultPicture3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultPicture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultPicture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

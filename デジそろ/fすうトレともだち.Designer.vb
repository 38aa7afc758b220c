Partial Class fすうトレともだち
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fすうトレともだち))
        Me.OperandLabel10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel93 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel91 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MonLabel10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel83 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel81 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MonLabel9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel73 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel71 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MonLabel8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel63 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel61 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MonLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel53 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel51 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MonLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel43 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel41 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MonLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel33 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel31 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MonLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel23 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel21 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MonLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabel15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel13 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MonLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLAnswer1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TotalLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MonLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TotalLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Lname = New System.Windows.Forms.Label()
        Me.CountLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CountLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CountLabel1 = New GrapeCity.Win.Buttons.GcLabel()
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
        Me.GcLW = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonCalculatorDel = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonDecide = New GrapeCity.Win.Buttons.GcShapeButton()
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
        Me.LeftButton = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.RightButton = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLG10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLG1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShapeHome = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.NumberInput = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.LabelM4 = New GrapeCity.Win.Buttons.GcLabel()
        CType(Me.ResultPicture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultPicture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ResultPicture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OperandLabel10
        '
        Me.OperandLabel10.BackColor = System.Drawing.Color.White
        Me.OperandLabel10.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel10.Location = New System.Drawing.Point(384, 430)
        Me.OperandLabel10.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel10.Name = "GcL10"
        Me.OperandLabel10.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel10.TabIndex = 670
        Me.OperandLabel10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel93
        '
        Me.OperandLabel93.BackColor = System.Drawing.Color.White
        Me.OperandLabel93.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel93.Location = New System.Drawing.Point(350, 430)
        Me.OperandLabel93.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel93.Name = "GcL93"
        Me.OperandLabel93.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel93.TabIndex = 669
        Me.OperandLabel93.Text = "＝"
        Me.OperandLabel93.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel93.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLAnswer10
        '
        Me.GcLAnswer10.BackColor = System.Drawing.Color.White
        Me.GcLAnswer10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer10.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer10.Location = New System.Drawing.Point(316, 430)
        Me.GcLAnswer10.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer10.Name = "GcLAnswer10"
        Me.GcLAnswer10.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer10.TabIndex = 668
        Me.GcLAnswer10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLAnswer10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel91
        '
        Me.OperandLabel91.BackColor = System.Drawing.Color.White
        Me.OperandLabel91.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel91.Location = New System.Drawing.Point(282, 430)
        Me.OperandLabel91.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel91.Name = "GcL91"
        Me.OperandLabel91.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel91.TabIndex = 667
        Me.OperandLabel91.Text = "＋"
        Me.OperandLabel91.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel91.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MonLabel10
        '
        Me.MonLabel10.BackColor = System.Drawing.Color.White
        Me.MonLabel10.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MonLabel10.Location = New System.Drawing.Point(248, 430)
        Me.MonLabel10.Margin = New System.Windows.Forms.Padding(0)
        Me.MonLabel10.Name = "GcLMon10"
        Me.MonLabel10.Size = New System.Drawing.Size(30, 30)
        Me.MonLabel10.TabIndex = 666
        Me.MonLabel10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MonLabel10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel9
        '
        Me.OperandLabel9.BackColor = System.Drawing.Color.White
        Me.OperandLabel9.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel9.Location = New System.Drawing.Point(384, 396)
        Me.OperandLabel9.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel9.Name = "GcL9"
        Me.OperandLabel9.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel9.TabIndex = 660
        Me.OperandLabel9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel83
        '
        Me.OperandLabel83.BackColor = System.Drawing.Color.White
        Me.OperandLabel83.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel83.Location = New System.Drawing.Point(350, 396)
        Me.OperandLabel83.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel83.Name = "GcL83"
        Me.OperandLabel83.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel83.TabIndex = 659
        Me.OperandLabel83.Text = "＝"
        Me.OperandLabel83.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel83.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLAnswer9
        '
        Me.GcLAnswer9.BackColor = System.Drawing.Color.White
        Me.GcLAnswer9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer9.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer9.Location = New System.Drawing.Point(316, 396)
        Me.GcLAnswer9.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer9.Name = "GcLAnswer9"
        Me.GcLAnswer9.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer9.TabIndex = 658
        Me.GcLAnswer9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLAnswer9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel81
        '
        Me.OperandLabel81.BackColor = System.Drawing.Color.White
        Me.OperandLabel81.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel81.Location = New System.Drawing.Point(282, 396)
        Me.OperandLabel81.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel81.Name = "GcL81"
        Me.OperandLabel81.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel81.TabIndex = 657
        Me.OperandLabel81.Text = "＋"
        Me.OperandLabel81.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel81.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MonLabel9
        '
        Me.MonLabel9.BackColor = System.Drawing.Color.White
        Me.MonLabel9.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MonLabel9.Location = New System.Drawing.Point(248, 396)
        Me.MonLabel9.Margin = New System.Windows.Forms.Padding(0)
        Me.MonLabel9.Name = "GcLMon9"
        Me.MonLabel9.Size = New System.Drawing.Size(30, 30)
        Me.MonLabel9.TabIndex = 656
        Me.MonLabel9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MonLabel9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel8
        '
        Me.OperandLabel8.BackColor = System.Drawing.Color.White
        Me.OperandLabel8.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel8.Location = New System.Drawing.Point(384, 362)
        Me.OperandLabel8.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel8.Name = "GcL8"
        Me.OperandLabel8.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel8.TabIndex = 650
        Me.OperandLabel8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel73
        '
        Me.OperandLabel73.BackColor = System.Drawing.Color.White
        Me.OperandLabel73.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel73.Location = New System.Drawing.Point(350, 362)
        Me.OperandLabel73.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel73.Name = "GcL73"
        Me.OperandLabel73.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel73.TabIndex = 649
        Me.OperandLabel73.Text = "＝"
        Me.OperandLabel73.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel73.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLAnswer8
        '
        Me.GcLAnswer8.BackColor = System.Drawing.Color.White
        Me.GcLAnswer8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer8.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer8.Location = New System.Drawing.Point(316, 362)
        Me.GcLAnswer8.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer8.Name = "GcLAnswer8"
        Me.GcLAnswer8.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer8.TabIndex = 648
        Me.GcLAnswer8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLAnswer8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel71
        '
        Me.OperandLabel71.BackColor = System.Drawing.Color.White
        Me.OperandLabel71.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel71.Location = New System.Drawing.Point(282, 362)
        Me.OperandLabel71.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel71.Name = "GcL71"
        Me.OperandLabel71.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel71.TabIndex = 647
        Me.OperandLabel71.Text = "＋"
        Me.OperandLabel71.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel71.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MonLabel8
        '
        Me.MonLabel8.BackColor = System.Drawing.Color.White
        Me.MonLabel8.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MonLabel8.Location = New System.Drawing.Point(248, 362)
        Me.MonLabel8.Margin = New System.Windows.Forms.Padding(0)
        Me.MonLabel8.Name = "GcLMon8"
        Me.MonLabel8.Size = New System.Drawing.Size(30, 30)
        Me.MonLabel8.TabIndex = 646
        Me.MonLabel8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MonLabel8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel7
        '
        Me.OperandLabel7.BackColor = System.Drawing.Color.White
        Me.OperandLabel7.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel7.Location = New System.Drawing.Point(384, 328)
        Me.OperandLabel7.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel7.Name = "GcL7"
        Me.OperandLabel7.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel7.TabIndex = 640
        Me.OperandLabel7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel63
        '
        Me.OperandLabel63.BackColor = System.Drawing.Color.White
        Me.OperandLabel63.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel63.Location = New System.Drawing.Point(350, 328)
        Me.OperandLabel63.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel63.Name = "GcL63"
        Me.OperandLabel63.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel63.TabIndex = 639
        Me.OperandLabel63.Text = "＝"
        Me.OperandLabel63.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel63.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLAnswer7
        '
        Me.GcLAnswer7.BackColor = System.Drawing.Color.White
        Me.GcLAnswer7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer7.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer7.Location = New System.Drawing.Point(316, 328)
        Me.GcLAnswer7.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer7.Name = "GcLAnswer7"
        Me.GcLAnswer7.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer7.TabIndex = 638
        Me.GcLAnswer7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLAnswer7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel61
        '
        Me.OperandLabel61.BackColor = System.Drawing.Color.White
        Me.OperandLabel61.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel61.Location = New System.Drawing.Point(282, 328)
        Me.OperandLabel61.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel61.Name = "GcL61"
        Me.OperandLabel61.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel61.TabIndex = 637
        Me.OperandLabel61.Text = "＋"
        Me.OperandLabel61.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel61.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MonLabel7
        '
        Me.MonLabel7.BackColor = System.Drawing.Color.White
        Me.MonLabel7.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MonLabel7.Location = New System.Drawing.Point(248, 328)
        Me.MonLabel7.Margin = New System.Windows.Forms.Padding(0)
        Me.MonLabel7.Name = "GcLMon7"
        Me.MonLabel7.Size = New System.Drawing.Size(30, 30)
        Me.MonLabel7.TabIndex = 636
        Me.MonLabel7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MonLabel7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel6
        '
        Me.OperandLabel6.BackColor = System.Drawing.Color.White
        Me.OperandLabel6.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel6.Location = New System.Drawing.Point(384, 294)
        Me.OperandLabel6.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel6.Name = "GcL6"
        Me.OperandLabel6.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel6.TabIndex = 630
        Me.OperandLabel6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel53
        '
        Me.OperandLabel53.BackColor = System.Drawing.Color.White
        Me.OperandLabel53.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel53.Location = New System.Drawing.Point(350, 294)
        Me.OperandLabel53.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel53.Name = "GcL53"
        Me.OperandLabel53.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel53.TabIndex = 629
        Me.OperandLabel53.Text = "＝"
        Me.OperandLabel53.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel53.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLAnswer6
        '
        Me.GcLAnswer6.BackColor = System.Drawing.Color.White
        Me.GcLAnswer6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer6.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer6.Location = New System.Drawing.Point(316, 294)
        Me.GcLAnswer6.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer6.Name = "GcLAnswer6"
        Me.GcLAnswer6.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer6.TabIndex = 628
        Me.GcLAnswer6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLAnswer6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel51
        '
        Me.OperandLabel51.BackColor = System.Drawing.Color.White
        Me.OperandLabel51.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel51.Location = New System.Drawing.Point(282, 294)
        Me.OperandLabel51.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel51.Name = "GcL51"
        Me.OperandLabel51.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel51.TabIndex = 627
        Me.OperandLabel51.Text = "＋"
        Me.OperandLabel51.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel51.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MonLabel6
        '
        Me.MonLabel6.BackColor = System.Drawing.Color.White
        Me.MonLabel6.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MonLabel6.Location = New System.Drawing.Point(248, 294)
        Me.MonLabel6.Margin = New System.Windows.Forms.Padding(0)
        Me.MonLabel6.Name = "GcLMon6"
        Me.MonLabel6.Size = New System.Drawing.Size(30, 30)
        Me.MonLabel6.TabIndex = 626
        Me.MonLabel6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MonLabel6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel5
        '
        Me.OperandLabel5.BackColor = System.Drawing.Color.White
        Me.OperandLabel5.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel5.Location = New System.Drawing.Point(384, 260)
        Me.OperandLabel5.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel5.Name = "GcL5"
        Me.OperandLabel5.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel5.TabIndex = 620
        Me.OperandLabel5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel43
        '
        Me.OperandLabel43.BackColor = System.Drawing.Color.White
        Me.OperandLabel43.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel43.Location = New System.Drawing.Point(350, 260)
        Me.OperandLabel43.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel43.Name = "GcL43"
        Me.OperandLabel43.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel43.TabIndex = 619
        Me.OperandLabel43.Text = "＝"
        Me.OperandLabel43.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel43.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLAnswer5
        '
        Me.GcLAnswer5.BackColor = System.Drawing.Color.White
        Me.GcLAnswer5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer5.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer5.Location = New System.Drawing.Point(316, 260)
        Me.GcLAnswer5.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer5.Name = "GcLAnswer5"
        Me.GcLAnswer5.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer5.TabIndex = 618
        Me.GcLAnswer5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLAnswer5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel41
        '
        Me.OperandLabel41.BackColor = System.Drawing.Color.White
        Me.OperandLabel41.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel41.Location = New System.Drawing.Point(282, 260)
        Me.OperandLabel41.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel41.Name = "GcL41"
        Me.OperandLabel41.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel41.TabIndex = 617
        Me.OperandLabel41.Text = "＋"
        Me.OperandLabel41.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel41.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MonLabel5
        '
        Me.MonLabel5.BackColor = System.Drawing.Color.White
        Me.MonLabel5.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MonLabel5.Location = New System.Drawing.Point(248, 260)
        Me.MonLabel5.Margin = New System.Windows.Forms.Padding(0)
        Me.MonLabel5.Name = "GcLMon5"
        Me.MonLabel5.Size = New System.Drawing.Size(30, 30)
        Me.MonLabel5.TabIndex = 616
        Me.MonLabel5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MonLabel5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel4
        '
        Me.OperandLabel4.BackColor = System.Drawing.Color.White
        Me.OperandLabel4.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel4.Location = New System.Drawing.Point(384, 226)
        Me.OperandLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel4.Name = "GcL4"
        Me.OperandLabel4.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel4.TabIndex = 610
        Me.OperandLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel33
        '
        Me.OperandLabel33.BackColor = System.Drawing.Color.White
        Me.OperandLabel33.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel33.Location = New System.Drawing.Point(350, 226)
        Me.OperandLabel33.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel33.Name = "GcL33"
        Me.OperandLabel33.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel33.TabIndex = 609
        Me.OperandLabel33.Text = "＝"
        Me.OperandLabel33.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel33.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLAnswer4
        '
        Me.GcLAnswer4.BackColor = System.Drawing.Color.White
        Me.GcLAnswer4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer4.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer4.Location = New System.Drawing.Point(316, 226)
        Me.GcLAnswer4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer4.Name = "GcLAnswer4"
        Me.GcLAnswer4.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer4.TabIndex = 608
        Me.GcLAnswer4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLAnswer4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel31
        '
        Me.OperandLabel31.BackColor = System.Drawing.Color.White
        Me.OperandLabel31.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel31.Location = New System.Drawing.Point(282, 226)
        Me.OperandLabel31.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel31.Name = "GcL31"
        Me.OperandLabel31.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel31.TabIndex = 607
        Me.OperandLabel31.Text = "＋"
        Me.OperandLabel31.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel31.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MonLabel4
        '
        Me.MonLabel4.BackColor = System.Drawing.Color.White
        Me.MonLabel4.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MonLabel4.Location = New System.Drawing.Point(248, 226)
        Me.MonLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.MonLabel4.Name = "GcLMon4"
        Me.MonLabel4.Size = New System.Drawing.Size(30, 30)
        Me.MonLabel4.TabIndex = 606
        Me.MonLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MonLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel3
        '
        Me.OperandLabel3.BackColor = System.Drawing.Color.White
        Me.OperandLabel3.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel3.Location = New System.Drawing.Point(384, 193)
        Me.OperandLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel3.Name = "GcL3"
        Me.OperandLabel3.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel3.TabIndex = 600
        Me.OperandLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel23
        '
        Me.OperandLabel23.BackColor = System.Drawing.Color.White
        Me.OperandLabel23.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel23.Location = New System.Drawing.Point(350, 193)
        Me.OperandLabel23.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel23.Name = "GcL23"
        Me.OperandLabel23.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel23.TabIndex = 599
        Me.OperandLabel23.Text = "＝"
        Me.OperandLabel23.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel23.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLAnswer3
        '
        Me.GcLAnswer3.BackColor = System.Drawing.Color.White
        Me.GcLAnswer3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer3.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer3.Location = New System.Drawing.Point(316, 193)
        Me.GcLAnswer3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer3.Name = "GcLAnswer3"
        Me.GcLAnswer3.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer3.TabIndex = 598
        Me.GcLAnswer3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLAnswer3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel21
        '
        Me.OperandLabel21.BackColor = System.Drawing.Color.White
        Me.OperandLabel21.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel21.Location = New System.Drawing.Point(282, 193)
        Me.OperandLabel21.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel21.Name = "GcL21"
        Me.OperandLabel21.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel21.TabIndex = 597
        Me.OperandLabel21.Text = "＋"
        Me.OperandLabel21.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel21.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MonLabel3
        '
        Me.MonLabel3.BackColor = System.Drawing.Color.White
        Me.MonLabel3.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MonLabel3.Location = New System.Drawing.Point(248, 193)
        Me.MonLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.MonLabel3.Name = "GcLMon3"
        Me.MonLabel3.Size = New System.Drawing.Size(30, 30)
        Me.MonLabel3.TabIndex = 596
        Me.MonLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MonLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcButtonAgainB.TabIndex = 585
        Me.GcButtonAgainB.TabStop = False
        Me.GcButtonAgainB.Text = "もういちど"
        Me.GcButtonAgainB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainB.UseVisualStyleBackColor = True
        Me.GcButtonAgainB.Visible = False
        '
        'GcLabel15
        '
        Me.GcLabel15.BackColor = System.Drawing.Color.White
        Me.GcLabel15.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel15.Location = New System.Drawing.Point(299, 101)
        Me.GcLabel15.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel15.Name = "GcLabel15"
        Me.GcLabel15.Size = New System.Drawing.Size(347, 20)
        Me.GcLabel15.TabIndex = 581
        Me.GcLabel15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLTime
        '
        Me.GcLTime.BackColor = System.Drawing.Color.White
        Me.GcLTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime.Location = New System.Drawing.Point(475, 484)
        Me.GcLTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime.Name = "GcLTime"
        Me.GcLTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime.TabIndex = 565
        Me.GcLTime.Text = "0.00秒"
        Me.GcLTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLabel2.TabIndex = 564
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel2
        '
        Me.OperandLabel2.BackColor = System.Drawing.Color.White
        Me.OperandLabel2.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel2.Location = New System.Drawing.Point(384, 159)
        Me.OperandLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel2.Name = "GcL2"
        Me.OperandLabel2.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel2.TabIndex = 563
        Me.OperandLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel13
        '
        Me.OperandLabel13.BackColor = System.Drawing.Color.White
        Me.OperandLabel13.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel13.Location = New System.Drawing.Point(350, 159)
        Me.OperandLabel13.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel13.Name = "GcL13"
        Me.OperandLabel13.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel13.TabIndex = 562
        Me.OperandLabel13.Text = "＝"
        Me.OperandLabel13.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel13.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLAnswer2
        '
        Me.GcLAnswer2.BackColor = System.Drawing.Color.White
        Me.GcLAnswer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer2.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer2.Location = New System.Drawing.Point(316, 159)
        Me.GcLAnswer2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer2.Name = "GcLAnswer2"
        Me.GcLAnswer2.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer2.TabIndex = 561
        Me.GcLAnswer2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLAnswer2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel11
        '
        Me.OperandLabel11.BackColor = System.Drawing.Color.White
        Me.OperandLabel11.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel11.Location = New System.Drawing.Point(282, 159)
        Me.OperandLabel11.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel11.Name = "GcL11"
        Me.OperandLabel11.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel11.TabIndex = 560
        Me.OperandLabel11.Text = "＋"
        Me.OperandLabel11.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel11.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MonLabel2
        '
        Me.MonLabel2.BackColor = System.Drawing.Color.White
        Me.MonLabel2.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MonLabel2.Location = New System.Drawing.Point(248, 159)
        Me.MonLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.MonLabel2.Name = "GcLMon2"
        Me.MonLabel2.Size = New System.Drawing.Size(30, 30)
        Me.MonLabel2.TabIndex = 559
        Me.MonLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MonLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'OperandLabel1
        '
        Me.OperandLabel1.BackColor = System.Drawing.Color.White
        Me.OperandLabel1.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OperandLabel1.Location = New System.Drawing.Point(384, 125)
        Me.OperandLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandLabel1.Name = "GcL1"
        Me.OperandLabel1.Size = New System.Drawing.Size(30, 30)
        Me.OperandLabel1.TabIndex = 558
        Me.OperandLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLAnswer1
        '
        Me.GcLAnswer1.BackColor = System.Drawing.Color.White
        Me.GcLAnswer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLAnswer1.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLAnswer1.Location = New System.Drawing.Point(316, 125)
        Me.GcLAnswer1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLAnswer1.Name = "GcLAnswer1"
        Me.GcLAnswer1.Size = New System.Drawing.Size(30, 30)
        Me.GcLAnswer1.TabIndex = 556
        Me.GcLAnswer1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLAnswer1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'TotalLabel1
        '
        Me.TotalLabel1.BackColor = System.Drawing.Color.White
        Me.TotalLabel1.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TotalLabel1.Location = New System.Drawing.Point(282, 125)
        Me.TotalLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TotalLabel1.Name = "GcLT1"
        Me.TotalLabel1.Size = New System.Drawing.Size(30, 30)
        Me.TotalLabel1.TabIndex = 555
        Me.TotalLabel1.Text = "＋"
        Me.TotalLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TotalLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MonLabel1
        '
        Me.MonLabel1.BackColor = System.Drawing.Color.White
        Me.MonLabel1.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MonLabel1.Location = New System.Drawing.Point(248, 125)
        Me.MonLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.MonLabel1.Name = "GcLMon1"
        Me.MonLabel1.Size = New System.Drawing.Size(30, 30)
        Me.MonLabel1.TabIndex = 554
        Me.MonLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MonLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcButtonStartB.TabIndex = 553
        Me.GcButtonStartB.TabStop = False
        Me.GcButtonStartB.Text = "はじめる"
        Me.GcButtonStartB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonStartB.UseVisualStyleBackColor = True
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
        Me.GcButtonEnd.TabIndex = 552
        Me.GcButtonEnd.TabStop = False
        Me.GcButtonEnd.Text = "おわる"
        Me.GcButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonEnd.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'TotalLabel3
        '
        Me.TotalLabel3.BackColor = System.Drawing.Color.White
        Me.TotalLabel3.Font = New System.Drawing.Font("メイリオ", 15.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TotalLabel3.Location = New System.Drawing.Point(350, 125)
        Me.TotalLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TotalLabel3.Name = "GcLT3"
        Me.TotalLabel3.Size = New System.Drawing.Size(30, 30)
        Me.TotalLabel3.TabIndex = 557
        Me.TotalLabel3.Text = "＝"
        Me.TotalLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TotalLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'Lname
        '
        Me.Lname.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Lname.ForeColor = System.Drawing.Color.Black
        Me.Lname.Location = New System.Drawing.Point(0, 53)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(960, 35)
        Me.Lname.TabIndex = 551
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'CountLabel3
        '
        Me.CountLabel3.BackColor = System.Drawing.Color.Red
        Me.CountLabel3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CountLabel3.ForeColor = System.Drawing.Color.White
        Me.CountLabel3.Location = New System.Drawing.Point(712, 275)
        Me.CountLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.CountLabel3.Name = "GcLC3"
        Me.CountLabel3.Size = New System.Drawing.Size(45, 18)
        Me.CountLabel3.TabIndex = 690
        Me.CountLabel3.Text = "クリア"
        Me.CountLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CountLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.CountLabel3.Visible = False
        '
        'CountLabel2
        '
        Me.CountLabel2.BackColor = System.Drawing.Color.Red
        Me.CountLabel2.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CountLabel2.ForeColor = System.Drawing.Color.White
        Me.CountLabel2.Location = New System.Drawing.Point(712, 230)
        Me.CountLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.CountLabel2.Name = "GcLC2"
        Me.CountLabel2.Size = New System.Drawing.Size(45, 18)
        Me.CountLabel2.TabIndex = 689
        Me.CountLabel2.Text = "クリア"
        Me.CountLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CountLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.CountLabel2.Visible = False
        '
        'CountLabel1
        '
        Me.CountLabel1.BackColor = System.Drawing.Color.Red
        Me.CountLabel1.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CountLabel1.ForeColor = System.Drawing.Color.White
        Me.CountLabel1.Location = New System.Drawing.Point(712, 185)
        Me.CountLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.CountLabel1.Name = "GcLC1"
        Me.CountLabel1.Size = New System.Drawing.Size(45, 18)
        Me.CountLabel1.TabIndex = 688
        Me.CountLabel1.Text = "クリア"
        Me.CountLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CountLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.CountLabel1.Visible = False
        '
        'MarkLabel3
        '
        Me.MarkLabel3.BackColor = System.Drawing.Color.White
        Me.MarkLabel3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel3.Location = New System.Drawing.Point(688, 311)
        Me.MarkLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.MarkLabel3.Name = "GcLM3"
        Me.MarkLabel3.Size = New System.Drawing.Size(84, 15)
        Me.MarkLabel3.TabIndex = 687
        Me.MarkLabel3.Text = "さいこうタイム"
        Me.MarkLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MarkLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLline4.TabIndex = 686
        Me.GcLline4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLline3.TabIndex = 685
        Me.GcLline3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLline2.TabIndex = 684
        Me.GcLline2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcLline1.TabIndex = 683
        Me.GcLline1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'ResultPicture3
        '
        Me.ResultPicture3.Image = My.Resources.Resources.王冠小_銅
        Me.ResultPicture3.Location = New System.Drawing.Point(680, 268)
        Me.ResultPicture3.Name = "PicOu3"
        Me.ResultPicture3.Size = New System.Drawing.Size(30, 30)
        Me.ResultPicture3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResultPicture3.TabIndex = 682
        Me.ResultPicture3.TabStop = False
        '
        'ResultPicture2
        '
        Me.ResultPicture2.Image = My.Resources.Resources.王冠小_銀
        Me.ResultPicture2.Location = New System.Drawing.Point(680, 223)
        Me.ResultPicture2.Name = "PicOu2"
        Me.ResultPicture2.Size = New System.Drawing.Size(30, 30)
        Me.ResultPicture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResultPicture2.TabIndex = 681
        Me.ResultPicture2.TabStop = False
        '
        'ResultPicture1
        '
        Me.ResultPicture1.Image = My.Resources.Resources.王冠小_金
        Me.ResultPicture1.Location = New System.Drawing.Point(680, 178)
        Me.ResultPicture1.Name = "PicOu1"
        Me.ResultPicture1.Size = New System.Drawing.Size(30, 30)
        Me.ResultPicture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ResultPicture1.TabIndex = 680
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
        Me.GcLBTime.TabIndex = 679
        Me.GcLBTime.Text = "0.00秒"
        Me.GcLBTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLBTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLTime3
        '
        Me.GcLTime3.BackColor = System.Drawing.Color.White
        Me.GcLTime3.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime3.Location = New System.Drawing.Point(695, 268)
        Me.GcLTime3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime3.Name = "GcLTime3"
        Me.GcLTime3.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime3.TabIndex = 678
        Me.GcLTime3.Text = "0.00秒"
        Me.GcLTime3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLTime3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLTime2
        '
        Me.GcLTime2.BackColor = System.Drawing.Color.White
        Me.GcLTime2.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime2.Location = New System.Drawing.Point(695, 223)
        Me.GcLTime2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime2.Name = "GcLTime2"
        Me.GcLTime2.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime2.TabIndex = 677
        Me.GcLTime2.Text = "0.00秒"
        Me.GcLTime2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLTime2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLTime1
        '
        Me.GcLTime1.BackColor = System.Drawing.Color.White
        Me.GcLTime1.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime1.Location = New System.Drawing.Point(695, 178)
        Me.GcLTime1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime1.Name = "GcLTime1"
        Me.GcLTime1.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime1.TabIndex = 676
        Me.GcLTime1.Text = "0.00秒"
        Me.GcLTime1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLTime1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MarkLabel2
        '
        Me.MarkLabel2.BackColor = System.Drawing.Color.White
        Me.MarkLabel2.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel2.Location = New System.Drawing.Point(674, 151)
        Me.MarkLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.MarkLabel2.Name = "GcLM2"
        Me.MarkLabel2.Size = New System.Drawing.Size(189, 20)
        Me.MarkLabel2.TabIndex = 675
        Me.MarkLabel2.Text = "かくとくをめざそう"
        Me.MarkLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MarkLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'MarkLabel1
        '
        Me.MarkLabel1.BackColor = System.Drawing.Color.White
        Me.MarkLabel1.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel1.Location = New System.Drawing.Point(674, 132)
        Me.MarkLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.MarkLabel1.Name = "GcLM1"
        Me.MarkLabel1.Size = New System.Drawing.Size(189, 20)
        Me.MarkLabel1.TabIndex = 674
        Me.MarkLabel1.Text = "きんのおうかん"
        Me.MarkLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MarkLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLW
        '
        Me.GcLW.BackColor = System.Drawing.Color.White
        Me.GcLW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLW.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLW.Location = New System.Drawing.Point(670, 125)
        Me.GcLW.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLW.Name = "GcLW"
        Me.GcLW.Size = New System.Drawing.Size(200, 240)
        Me.GcLW.TabIndex = 673
        Me.GcLW.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLW.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcButtonCalculatorDel.Location = New System.Drawing.Point(670, 301)
        Me.GcButtonCalculatorDel.Name = "GcButtonCalculatorDel"
        Me.GcButtonCalculatorDel.NormalImage = CType(resources.GetObject("GcButtonCalculatorDel.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.PressedImage = CType(resources.GetObject("GcButtonCalculatorDel.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorDel.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorDel.TabIndex = 905
        Me.GcButtonCalculatorDel.TabStop = False
        Me.GcButtonCalculatorDel.Text = "けす"
        Me.GcButtonCalculatorDel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorDel.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorDel.Visible = False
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
        Me.GcButtonDecide.Location = New System.Drawing.Point(672, 337)
        Me.GcButtonDecide.Name = "GcButtonDecide"
        Me.GcButtonDecide.NormalImage = CType(resources.GetObject("GcButtonDecide.NormalImage"), System.Drawing.Image)
        Me.GcButtonDecide.PressedImage = CType(resources.GetObject("GcButtonDecide.PressedImage"), System.Drawing.Image)
        Me.GcButtonDecide.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonDecide.TabIndex = 904
        Me.GcButtonDecide.TabStop = False
        Me.GcButtonDecide.Text = "けってい"
        Me.GcButtonDecide.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonDecide.UseVisualStyleBackColor = True
        Me.GcButtonDecide.Visible = False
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
        Me.GcButtonCalculator.Location = New System.Drawing.Point(827, 333)
        Me.GcButtonCalculator.Name = "GcButtonCalculator"
        Me.GcButtonCalculator.NormalImage = CType(resources.GetObject("GcButtonCalculator.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator.PressedImage = CType(resources.GetObject("GcButtonCalculator.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator.Size = New System.Drawing.Size(40, 43)
        Me.GcButtonCalculator.TabIndex = 903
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
        Me.GcButtonCalculator9.Location = New System.Drawing.Point(764, 208)
        Me.GcButtonCalculator9.Name = "GcButtonCalculator9"
        Me.GcButtonCalculator9.NormalImage = CType(resources.GetObject("GcButtonCalculator9.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.PressedImage = CType(resources.GetObject("GcButtonCalculator9.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator9.TabIndex = 902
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
        Me.GcButtonCalculator8.Location = New System.Drawing.Point(733, 208)
        Me.GcButtonCalculator8.Name = "GcButtonCalculator8"
        Me.GcButtonCalculator8.NormalImage = CType(resources.GetObject("GcButtonCalculator8.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.PressedImage = CType(resources.GetObject("GcButtonCalculator8.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator8.TabIndex = 901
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
        Me.GcButtonCalculator7.Location = New System.Drawing.Point(702, 208)
        Me.GcButtonCalculator7.Name = "GcButtonCalculator7"
        Me.GcButtonCalculator7.NormalImage = CType(resources.GetObject("GcButtonCalculator7.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.PressedImage = CType(resources.GetObject("GcButtonCalculator7.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator7.TabIndex = 900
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
        Me.GcButtonCalculator6.Location = New System.Drawing.Point(764, 239)
        Me.GcButtonCalculator6.Name = "GcButtonCalculator6"
        Me.GcButtonCalculator6.NormalImage = CType(resources.GetObject("GcButtonCalculator6.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.PressedImage = CType(resources.GetObject("GcButtonCalculator6.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator6.TabIndex = 899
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
        Me.GcButtonCalculator5.Location = New System.Drawing.Point(733, 239)
        Me.GcButtonCalculator5.Name = "GcButtonCalculator5"
        Me.GcButtonCalculator5.NormalImage = CType(resources.GetObject("GcButtonCalculator5.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.PressedImage = CType(resources.GetObject("GcButtonCalculator5.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator5.TabIndex = 898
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
        Me.GcButtonCalculator4.Location = New System.Drawing.Point(702, 239)
        Me.GcButtonCalculator4.Name = "GcButtonCalculator4"
        Me.GcButtonCalculator4.NormalImage = CType(resources.GetObject("GcButtonCalculator4.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.PressedImage = CType(resources.GetObject("GcButtonCalculator4.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator4.TabIndex = 897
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
        Me.GcButtonCalculator3.Location = New System.Drawing.Point(764, 270)
        Me.GcButtonCalculator3.Name = "GcButtonCalculator3"
        Me.GcButtonCalculator3.NormalImage = CType(resources.GetObject("GcButtonCalculator3.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.PressedImage = CType(resources.GetObject("GcButtonCalculator3.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator3.TabIndex = 896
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
        Me.GcButtonCalculator2.Location = New System.Drawing.Point(733, 270)
        Me.GcButtonCalculator2.Name = "GcButtonCalculator2"
        Me.GcButtonCalculator2.NormalImage = CType(resources.GetObject("GcButtonCalculator2.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.PressedImage = CType(resources.GetObject("GcButtonCalculator2.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator2.TabIndex = 895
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
        Me.GcButtonCalculator1.Location = New System.Drawing.Point(702, 270)
        Me.GcButtonCalculator1.Name = "GcButtonCalculator1"
        Me.GcButtonCalculator1.NormalImage = CType(resources.GetObject("GcButtonCalculator1.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.PressedImage = CType(resources.GetObject("GcButtonCalculator1.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator1.TabIndex = 894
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
        Me.GcButtonCalculatorPoint.Location = New System.Drawing.Point(764, 301)
        Me.GcButtonCalculatorPoint.Name = "GcButtonCalculatorPoint"
        Me.GcButtonCalculatorPoint.NormalImage = CType(resources.GetObject("GcButtonCalculatorPoint.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.PressedImage = CType(resources.GetObject("GcButtonCalculatorPoint.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorPoint.TabIndex = 893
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
        Me.GcButtonCalculator0.Location = New System.Drawing.Point(733, 301)
        Me.GcButtonCalculator0.Name = "GcButtonCalculator0"
        Me.GcButtonCalculator0.NormalImage = CType(resources.GetObject("GcButtonCalculator0.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.PressedImage = CType(resources.GetObject("GcButtonCalculator0.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator0.TabIndex = 892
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
        Me.GcButtonCalculatorMminus.Location = New System.Drawing.Point(702, 301)
        Me.GcButtonCalculatorMminus.Name = "GcButtonCalculatorMminus"
        Me.GcButtonCalculatorMminus.NormalImage = CType(resources.GetObject("GcButtonCalculatorMminus.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.PressedImage = CType(resources.GetObject("GcButtonCalculatorMminus.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorMminus.TabIndex = 891
        Me.GcButtonCalculatorMminus.TabStop = False
        Me.GcButtonCalculatorMminus.Text = "-"
        Me.GcButtonCalculatorMminus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorMminus.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorMminus.Visible = False
        '
        'LeftButton
        '
        Me.LeftButton.ActiveImage = CType(resources.GetObject("BL.ActiveImage"), System.Drawing.Image)
        Me.LeftButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LeftButton.DisableImage = CType(resources.GetObject("BL.DisableImage"), System.Drawing.Image)
        Me.LeftButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.LeftButton.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LeftButton.ForeColor = System.Drawing.Color.White
        Me.LeftButton.HoverImage = CType(resources.GetObject("BL.HoverImage"), System.Drawing.Image)
        Me.LeftButton.Location = New System.Drawing.Point(205, 480)
        Me.LeftButton.Name = "BL"
        Me.LeftButton.NormalImage = CType(resources.GetObject("BL.NormalImage"), System.Drawing.Image)
        Me.LeftButton.PressedImage = CType(resources.GetObject("BL.PressedImage"), System.Drawing.Image)
        Me.LeftButton.Size = New System.Drawing.Size(125, 40)
        Me.LeftButton.TabIndex = 916
        Me.LeftButton.TabStop = False
        Me.LeftButton.Text = "⇐"
        Me.LeftButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.LeftButton.UseVisualStyleBackColor = True
        Me.LeftButton.Visible = False
        '
        'RightButton
        '
        Me.RightButton.ActiveImage = CType(resources.GetObject("BR.ActiveImage"), System.Drawing.Image)
        Me.RightButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RightButton.DisableImage = CType(resources.GetObject("BR.DisableImage"), System.Drawing.Image)
        Me.RightButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RightButton.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.RightButton.ForeColor = System.Drawing.Color.White
        Me.RightButton.HoverImage = CType(resources.GetObject("BR.HoverImage"), System.Drawing.Image)
        Me.RightButton.Location = New System.Drawing.Point(330, 480)
        Me.RightButton.Name = "BR"
        Me.RightButton.NormalImage = CType(resources.GetObject("BR.NormalImage"), System.Drawing.Image)
        Me.RightButton.PressedImage = CType(resources.GetObject("BR.PressedImage"), System.Drawing.Image)
        Me.RightButton.Size = New System.Drawing.Size(125, 40)
        Me.RightButton.TabIndex = 915
        Me.RightButton.TabStop = False
        Me.RightButton.Text = "⇒"
        Me.RightButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.RightButton.UseVisualStyleBackColor = True
        Me.RightButton.Visible = False
        '
        'GcLG10
        '
        Me.GcLG10.BackColor = System.Drawing.Color.White
        Me.GcLG10.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG10.Location = New System.Drawing.Point(425, 430)
        Me.GcLG10.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG10.Name = "GcLG10"
        Me.GcLG10.Size = New System.Drawing.Size(30, 30)
        Me.GcLG10.TabIndex = 926
        Me.GcLG10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLG10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLG9
        '
        Me.GcLG9.BackColor = System.Drawing.Color.White
        Me.GcLG9.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG9.Location = New System.Drawing.Point(425, 396)
        Me.GcLG9.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG9.Name = "GcLG9"
        Me.GcLG9.Size = New System.Drawing.Size(30, 30)
        Me.GcLG9.TabIndex = 925
        Me.GcLG9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLG9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLG8
        '
        Me.GcLG8.BackColor = System.Drawing.Color.White
        Me.GcLG8.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG8.Location = New System.Drawing.Point(425, 362)
        Me.GcLG8.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG8.Name = "GcLG8"
        Me.GcLG8.Size = New System.Drawing.Size(30, 30)
        Me.GcLG8.TabIndex = 924
        Me.GcLG8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLG8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLG7
        '
        Me.GcLG7.BackColor = System.Drawing.Color.White
        Me.GcLG7.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG7.Location = New System.Drawing.Point(425, 328)
        Me.GcLG7.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG7.Name = "GcLG7"
        Me.GcLG7.Size = New System.Drawing.Size(30, 30)
        Me.GcLG7.TabIndex = 923
        Me.GcLG7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLG7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLG6
        '
        Me.GcLG6.BackColor = System.Drawing.Color.White
        Me.GcLG6.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG6.Location = New System.Drawing.Point(425, 294)
        Me.GcLG6.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG6.Name = "GcLG6"
        Me.GcLG6.Size = New System.Drawing.Size(30, 30)
        Me.GcLG6.TabIndex = 922
        Me.GcLG6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLG6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLG5
        '
        Me.GcLG5.BackColor = System.Drawing.Color.White
        Me.GcLG5.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG5.Location = New System.Drawing.Point(425, 260)
        Me.GcLG5.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG5.Name = "GcLG5"
        Me.GcLG5.Size = New System.Drawing.Size(30, 30)
        Me.GcLG5.TabIndex = 921
        Me.GcLG5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLG5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLG4
        '
        Me.GcLG4.BackColor = System.Drawing.Color.White
        Me.GcLG4.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG4.Location = New System.Drawing.Point(425, 226)
        Me.GcLG4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG4.Name = "GcLG4"
        Me.GcLG4.Size = New System.Drawing.Size(30, 30)
        Me.GcLG4.TabIndex = 920
        Me.GcLG4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLG4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLG3
        '
        Me.GcLG3.BackColor = System.Drawing.Color.White
        Me.GcLG3.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG3.Location = New System.Drawing.Point(425, 193)
        Me.GcLG3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG3.Name = "GcLG3"
        Me.GcLG3.Size = New System.Drawing.Size(30, 30)
        Me.GcLG3.TabIndex = 919
        Me.GcLG3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLG3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLG2
        '
        Me.GcLG2.BackColor = System.Drawing.Color.White
        Me.GcLG2.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG2.Location = New System.Drawing.Point(425, 159)
        Me.GcLG2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG2.Name = "GcLG2"
        Me.GcLG2.Size = New System.Drawing.Size(30, 30)
        Me.GcLG2.TabIndex = 918
        Me.GcLG2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLG2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'GcLG1
        '
        Me.GcLG1.BackColor = System.Drawing.Color.White
        Me.GcLG1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLG1.Location = New System.Drawing.Point(425, 125)
        Me.GcLG1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLG1.Name = "GcLG1"
        Me.GcLG1.Size = New System.Drawing.Size(30, 30)
        Me.GcLG1.TabIndex = 917
        Me.GcLG1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLG1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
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
        Me.GcShapeHome.TabIndex = 927
        Me.GcShapeHome.TabStop = False
        Me.GcShapeHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeHome.UseVisualStyleBackColor = True
        '
        'NumberInput
        '
        Me.NumberInput.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.NumberInput.Fields.IntegerPart.MinDigits = 1
        Me.NumberInput.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.NumberInput.HideSelection = False
        Me.NumberInput.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.NumberInput.Location = New System.Drawing.Point(733, 454)
        Me.NumberInput.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.NumberInput.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumberInput.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.NumberInput.Name = "GcNum"
        Me.GcShortcut1.SetShortcuts(Me.NumberInput, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys.OemMinus, System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter}, New Object() {Me.NumberInput, Me.NumberInput, Me.NumberInput, Me.NumberInput}, New String() {"SetZero", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.NumberInput.ShowRecommendedValue = True
        Me.NumberInput.Size = New System.Drawing.Size(73, 24)
        Me.NumberInput.TabIndex = 914
        Me.NumberInput.Visible = False
        '
        'LabelM4
        '
        Me.LabelM4.BackColor = System.Drawing.Color.White
        Me.LabelM4.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelM4.Location = New System.Drawing.Point(779, 311)
        Me.LabelM4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelM4.Name = "GcLM4"
        Me.LabelM4.Size = New System.Drawing.Size(84, 15)
        Me.LabelM4.TabIndex = 932
        Me.LabelM4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LabelM4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        '
        'fすうトレともだち
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.LabelM4)
        Me.Controls.Add(Me.GcShapeHome)
        Me.Controls.Add(Me.GcLG10)
        Me.Controls.Add(Me.GcLG9)
        Me.Controls.Add(Me.GcLG8)
        Me.Controls.Add(Me.GcLG7)
        Me.Controls.Add(Me.GcLG6)
        Me.Controls.Add(Me.GcLG5)
        Me.Controls.Add(Me.GcLG4)
        Me.Controls.Add(Me.GcLG3)
        Me.Controls.Add(Me.GcLG2)
        Me.Controls.Add(Me.GcLG1)
        Me.Controls.Add(Me.LeftButton)
        Me.Controls.Add(Me.RightButton)
        Me.Controls.Add(Me.GcButtonCalculatorDel)
        Me.Controls.Add(Me.GcButtonDecide)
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
        Me.Controls.Add(Me.CountLabel3)
        Me.Controls.Add(Me.CountLabel2)
        Me.Controls.Add(Me.CountLabel1)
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
        Me.Controls.Add(Me.GcLW)
        Me.Controls.Add(Me.OperandLabel10)
        Me.Controls.Add(Me.OperandLabel93)
        Me.Controls.Add(Me.GcLAnswer10)
        Me.Controls.Add(Me.OperandLabel91)
        Me.Controls.Add(Me.MonLabel10)
        Me.Controls.Add(Me.OperandLabel9)
        Me.Controls.Add(Me.OperandLabel83)
        Me.Controls.Add(Me.GcLAnswer9)
        Me.Controls.Add(Me.OperandLabel81)
        Me.Controls.Add(Me.MonLabel9)
        Me.Controls.Add(Me.OperandLabel8)
        Me.Controls.Add(Me.OperandLabel73)
        Me.Controls.Add(Me.GcLAnswer8)
        Me.Controls.Add(Me.OperandLabel71)
        Me.Controls.Add(Me.MonLabel8)
        Me.Controls.Add(Me.OperandLabel7)
        Me.Controls.Add(Me.OperandLabel63)
        Me.Controls.Add(Me.GcLAnswer7)
        Me.Controls.Add(Me.OperandLabel61)
        Me.Controls.Add(Me.MonLabel7)
        Me.Controls.Add(Me.OperandLabel6)
        Me.Controls.Add(Me.OperandLabel53)
        Me.Controls.Add(Me.GcLAnswer6)
        Me.Controls.Add(Me.OperandLabel51)
        Me.Controls.Add(Me.MonLabel6)
        Me.Controls.Add(Me.OperandLabel5)
        Me.Controls.Add(Me.OperandLabel43)
        Me.Controls.Add(Me.GcLAnswer5)
        Me.Controls.Add(Me.OperandLabel41)
        Me.Controls.Add(Me.MonLabel5)
        Me.Controls.Add(Me.OperandLabel4)
        Me.Controls.Add(Me.OperandLabel33)
        Me.Controls.Add(Me.GcLAnswer4)
        Me.Controls.Add(Me.OperandLabel31)
        Me.Controls.Add(Me.MonLabel4)
        Me.Controls.Add(Me.OperandLabel3)
        Me.Controls.Add(Me.OperandLabel23)
        Me.Controls.Add(Me.GcLAnswer3)
        Me.Controls.Add(Me.OperandLabel21)
        Me.Controls.Add(Me.MonLabel3)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.GcLabel15)
        Me.Controls.Add(Me.GcLTime)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.OperandLabel2)
        Me.Controls.Add(Me.OperandLabel13)
        Me.Controls.Add(Me.GcLAnswer2)
        Me.Controls.Add(Me.OperandLabel11)
        Me.Controls.Add(Me.MonLabel2)
        Me.Controls.Add(Me.OperandLabel1)
        Me.Controls.Add(Me.GcLAnswer1)
        Me.Controls.Add(Me.TotalLabel1)
        Me.Controls.Add(Me.MonLabel1)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.TotalLabel3)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.NumberInput)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fすうトレともだち"
        CType(Me.ResultPicture3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultPicture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ResultPicture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

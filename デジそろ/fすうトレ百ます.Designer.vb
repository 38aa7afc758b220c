Partial Class fすうトレ百ます
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fすうトレ百ます))
        Me.Label99 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label98 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label97 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label96 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label95 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label94 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label93 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label92 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label91 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LabelGroup9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label89 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label88 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label87 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label86 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label85 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label84 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label83 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label82 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label81 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LabelGroup8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label79 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label78 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label77 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label76 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label75 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label74 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label73 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label72 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label71 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LabelGroup7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label69 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label68 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label67 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label66 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label65 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label64 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label63 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label62 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label61 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LabelGroup6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label59 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label58 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label57 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label56 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label55 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label54 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label53 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label52 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label51 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LabelGroup5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label49 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label48 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label47 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label46 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label45 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label44 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label43 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label42 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label41 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LabelGroup4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label39 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label38 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label37 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label36 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label35 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label34 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label33 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label32 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label31 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LabelGroup3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label29 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label28 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label27 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label26 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label25 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label24 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label23 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label22 = New GrapeCity.Win.Buttons.GcLabel()
        Me.Label21 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LabelGroup2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel19 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel18 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel17 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel16 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TimeLabel9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TimeLabel8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TimeLabel7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TimeLabel6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TimeLabel5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabel15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel14 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel13 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel12 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LetterLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TimeLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TimeLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TimeLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TimeLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Lname = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.ValueLabel100 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel90 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel80 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel70 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel60 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel50 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel40 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel30 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel20 = New GrapeCity.Win.Buttons.GcLabel()
        Me.TimeLabel10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel110 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel109 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel108 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel107 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel106 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel105 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel104 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel103 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel102 = New GrapeCity.Win.Buttons.GcLabel()
        Me.ValueLabel101 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LetterLabel10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CounterLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CounterLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CounterLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MarkLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OutputPicture3 = New System.Windows.Forms.PictureBox()
        Me.OutputPicture2 = New System.Windows.Forms.PictureBox()
        Me.OutputPicture1 = New System.Windows.Forms.PictureBox()
        Me.GcLBTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MarkLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.MarkLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.WinLabel = New GrapeCity.Win.Buttons.GcLabel()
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
        Me.GcShapeHome = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcNum = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.GcLM4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonPlayback = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonRecord = New GrapeCity.Win.Buttons.GcShapeButton()
        CType(Me.OutputPicture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputPicture2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OutputPicture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'Label99
        Me.Label99.BackColor = System.Drawing.Color.White
        Me.Label99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label99.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(585, 386)
        Me.Label99.Margin = New System.Windows.Forms.Padding(0)
        Me.Label99.Name = "GcL99"
        Me.Label99.Size = New System.Drawing.Size(30, 30)
        Me.Label99.TabIndex = 675
        Me.Label99.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label99.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label98
        Me.Label98.BackColor = System.Drawing.Color.White
        Me.Label98.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label98.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(556, 386)
        Me.Label98.Margin = New System.Windows.Forms.Padding(0)
        Me.Label98.Name = "GcL98"
        Me.Label98.Size = New System.Drawing.Size(30, 30)
        Me.Label98.TabIndex = 674
        Me.Label98.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label98.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label97
        Me.Label97.BackColor = System.Drawing.Color.White
        Me.Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label97.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label97.Location = New System.Drawing.Point(527, 386)
        Me.Label97.Margin = New System.Windows.Forms.Padding(0)
        Me.Label97.Name = "GcL97"
        Me.Label97.Size = New System.Drawing.Size(30, 30)
        Me.Label97.TabIndex = 673
        Me.Label97.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label97.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label96
        Me.Label96.BackColor = System.Drawing.Color.White
        Me.Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label96.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label96.Location = New System.Drawing.Point(498, 386)
        Me.Label96.Margin = New System.Windows.Forms.Padding(0)
        Me.Label96.Name = "GcL96"
        Me.Label96.Size = New System.Drawing.Size(30, 30)
        Me.Label96.TabIndex = 672
        Me.Label96.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label96.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label95
        Me.Label95.BackColor = System.Drawing.Color.White
        Me.Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label95.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(469, 386)
        Me.Label95.Margin = New System.Windows.Forms.Padding(0)
        Me.Label95.Name = "GcL95"
        Me.Label95.Size = New System.Drawing.Size(30, 30)
        Me.Label95.TabIndex = 671
        Me.Label95.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label95.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label94
        Me.Label94.BackColor = System.Drawing.Color.White
        Me.Label94.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label94.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label94.Location = New System.Drawing.Point(440, 386)
        Me.Label94.Margin = New System.Windows.Forms.Padding(0)
        Me.Label94.Name = "GcL94"
        Me.Label94.Size = New System.Drawing.Size(30, 30)
        Me.Label94.TabIndex = 670
        Me.Label94.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label94.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label93
        Me.Label93.BackColor = System.Drawing.Color.White
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label93.Location = New System.Drawing.Point(411, 386)
        Me.Label93.Margin = New System.Windows.Forms.Padding(0)
        Me.Label93.Name = "GcL93"
        Me.Label93.Size = New System.Drawing.Size(30, 30)
        Me.Label93.TabIndex = 669
        Me.Label93.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label93.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label92
        Me.Label92.BackColor = System.Drawing.Color.White
        Me.Label92.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label92.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(382, 386)
        Me.Label92.Margin = New System.Windows.Forms.Padding(0)
        Me.Label92.Name = "GcL92"
        Me.Label92.Size = New System.Drawing.Size(30, 30)
        Me.Label92.TabIndex = 668
        Me.Label92.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label92.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label91
        Me.Label91.BackColor = System.Drawing.Color.White
        Me.Label91.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label91.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(353, 386)
        Me.Label91.Margin = New System.Windows.Forms.Padding(0)
        Me.Label91.Name = "GcL91"
        Me.Label91.Size = New System.Drawing.Size(30, 30)
        Me.Label91.TabIndex = 667
        Me.Label91.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label91.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'LabelGroup9
        Me.LabelGroup9.BackColor = System.Drawing.Color.White
        Me.LabelGroup9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGroup9.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LabelGroup9.Location = New System.Drawing.Point(324, 386)
        Me.LabelGroup9.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGroup9.Name = "GcLL9"
        Me.LabelGroup9.Size = New System.Drawing.Size(30, 30)
        Me.LabelGroup9.TabIndex = 666
        Me.LabelGroup9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LabelGroup9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label89
        Me.Label89.BackColor = System.Drawing.Color.White
        Me.Label89.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label89.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(585, 357)
        Me.Label89.Margin = New System.Windows.Forms.Padding(0)
        Me.Label89.Name = "GcL89"
        Me.Label89.Size = New System.Drawing.Size(30, 30)
        Me.Label89.TabIndex = 665
        Me.Label89.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label89.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label88
        Me.Label88.BackColor = System.Drawing.Color.White
        Me.Label88.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label88.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(556, 357)
        Me.Label88.Margin = New System.Windows.Forms.Padding(0)
        Me.Label88.Name = "GcL88"
        Me.Label88.Size = New System.Drawing.Size(30, 30)
        Me.Label88.TabIndex = 664
        Me.Label88.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label88.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label87
        Me.Label87.BackColor = System.Drawing.Color.White
        Me.Label87.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label87.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(527, 357)
        Me.Label87.Margin = New System.Windows.Forms.Padding(0)
        Me.Label87.Name = "GcL87"
        Me.Label87.Size = New System.Drawing.Size(30, 30)
        Me.Label87.TabIndex = 663
        Me.Label87.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label87.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label86
        Me.Label86.BackColor = System.Drawing.Color.White
        Me.Label86.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label86.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label86.Location = New System.Drawing.Point(498, 357)
        Me.Label86.Margin = New System.Windows.Forms.Padding(0)
        Me.Label86.Name = "GcL86"
        Me.Label86.Size = New System.Drawing.Size(30, 30)
        Me.Label86.TabIndex = 662
        Me.Label86.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label86.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label85
        Me.Label85.BackColor = System.Drawing.Color.White
        Me.Label85.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label85.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label85.Location = New System.Drawing.Point(469, 357)
        Me.Label85.Margin = New System.Windows.Forms.Padding(0)
        Me.Label85.Name = "GcL85"
        Me.Label85.Size = New System.Drawing.Size(30, 30)
        Me.Label85.TabIndex = 661
        Me.Label85.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label85.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label84
        Me.Label84.BackColor = System.Drawing.Color.White
        Me.Label84.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label84.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label84.Location = New System.Drawing.Point(440, 357)
        Me.Label84.Margin = New System.Windows.Forms.Padding(0)
        Me.Label84.Name = "GcL84"
        Me.Label84.Size = New System.Drawing.Size(30, 30)
        Me.Label84.TabIndex = 660
        Me.Label84.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label84.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label83
        Me.Label83.BackColor = System.Drawing.Color.White
        Me.Label83.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label83.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label83.Location = New System.Drawing.Point(411, 357)
        Me.Label83.Margin = New System.Windows.Forms.Padding(0)
        Me.Label83.Name = "GcL83"
        Me.Label83.Size = New System.Drawing.Size(30, 30)
        Me.Label83.TabIndex = 659
        Me.Label83.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label83.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label82
        Me.Label82.BackColor = System.Drawing.Color.White
        Me.Label82.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label82.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(382, 357)
        Me.Label82.Margin = New System.Windows.Forms.Padding(0)
        Me.Label82.Name = "GcL82"
        Me.Label82.Size = New System.Drawing.Size(30, 30)
        Me.Label82.TabIndex = 658
        Me.Label82.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label82.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label81
        Me.Label81.BackColor = System.Drawing.Color.White
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(353, 357)
        Me.Label81.Margin = New System.Windows.Forms.Padding(0)
        Me.Label81.Name = "GcL81"
        Me.Label81.Size = New System.Drawing.Size(30, 30)
        Me.Label81.TabIndex = 657
        Me.Label81.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label81.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'LabelGroup8
        Me.LabelGroup8.BackColor = System.Drawing.Color.White
        Me.LabelGroup8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGroup8.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LabelGroup8.Location = New System.Drawing.Point(324, 357)
        Me.LabelGroup8.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGroup8.Name = "GcLL8"
        Me.LabelGroup8.Size = New System.Drawing.Size(30, 30)
        Me.LabelGroup8.TabIndex = 656
        Me.LabelGroup8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LabelGroup8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label79
        Me.Label79.BackColor = System.Drawing.Color.White
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label79.Location = New System.Drawing.Point(585, 328)
        Me.Label79.Margin = New System.Windows.Forms.Padding(0)
        Me.Label79.Name = "GcL79"
        Me.Label79.Size = New System.Drawing.Size(30, 30)
        Me.Label79.TabIndex = 655
        Me.Label79.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label79.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label78
        Me.Label78.BackColor = System.Drawing.Color.White
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label78.Location = New System.Drawing.Point(556, 328)
        Me.Label78.Margin = New System.Windows.Forms.Padding(0)
        Me.Label78.Name = "GcL78"
        Me.Label78.Size = New System.Drawing.Size(30, 30)
        Me.Label78.TabIndex = 654
        Me.Label78.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label78.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label77
        Me.Label77.BackColor = System.Drawing.Color.White
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label77.Location = New System.Drawing.Point(527, 328)
        Me.Label77.Margin = New System.Windows.Forms.Padding(0)
        Me.Label77.Name = "GcL77"
        Me.Label77.Size = New System.Drawing.Size(30, 30)
        Me.Label77.TabIndex = 653
        Me.Label77.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label77.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label76
        Me.Label76.BackColor = System.Drawing.Color.White
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(498, 328)
        Me.Label76.Margin = New System.Windows.Forms.Padding(0)
        Me.Label76.Name = "GcL76"
        Me.Label76.Size = New System.Drawing.Size(30, 30)
        Me.Label76.TabIndex = 652
        Me.Label76.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label76.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label75
        Me.Label75.BackColor = System.Drawing.Color.White
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label75.Location = New System.Drawing.Point(469, 328)
        Me.Label75.Margin = New System.Windows.Forms.Padding(0)
        Me.Label75.Name = "GcL75"
        Me.Label75.Size = New System.Drawing.Size(30, 30)
        Me.Label75.TabIndex = 651
        Me.Label75.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label75.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label74
        Me.Label74.BackColor = System.Drawing.Color.White
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label74.Location = New System.Drawing.Point(440, 328)
        Me.Label74.Margin = New System.Windows.Forms.Padding(0)
        Me.Label74.Name = "GcL74"
        Me.Label74.Size = New System.Drawing.Size(30, 30)
        Me.Label74.TabIndex = 650
        Me.Label74.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label74.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label73
        Me.Label73.BackColor = System.Drawing.Color.White
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(411, 328)
        Me.Label73.Margin = New System.Windows.Forms.Padding(0)
        Me.Label73.Name = "GcL73"
        Me.Label73.Size = New System.Drawing.Size(30, 30)
        Me.Label73.TabIndex = 649
        Me.Label73.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label73.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label72
        Me.Label72.BackColor = System.Drawing.Color.White
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(382, 328)
        Me.Label72.Margin = New System.Windows.Forms.Padding(0)
        Me.Label72.Name = "GcL72"
        Me.Label72.Size = New System.Drawing.Size(30, 30)
        Me.Label72.TabIndex = 648
        Me.Label72.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label72.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label71
        Me.Label71.BackColor = System.Drawing.Color.White
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(353, 328)
        Me.Label71.Margin = New System.Windows.Forms.Padding(0)
        Me.Label71.Name = "GcL71"
        Me.Label71.Size = New System.Drawing.Size(30, 30)
        Me.Label71.TabIndex = 647
        Me.Label71.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label71.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'LabelGroup7
        Me.LabelGroup7.BackColor = System.Drawing.Color.White
        Me.LabelGroup7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGroup7.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LabelGroup7.Location = New System.Drawing.Point(324, 328)
        Me.LabelGroup7.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGroup7.Name = "GcLL7"
        Me.LabelGroup7.Size = New System.Drawing.Size(30, 30)
        Me.LabelGroup7.TabIndex = 646
        Me.LabelGroup7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LabelGroup7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label69
        Me.Label69.BackColor = System.Drawing.Color.White
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(585, 299)
        Me.Label69.Margin = New System.Windows.Forms.Padding(0)
        Me.Label69.Name = "GcL69"
        Me.Label69.Size = New System.Drawing.Size(30, 30)
        Me.Label69.TabIndex = 645
        Me.Label69.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label69.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label68
        Me.Label68.BackColor = System.Drawing.Color.White
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(556, 299)
        Me.Label68.Margin = New System.Windows.Forms.Padding(0)
        Me.Label68.Name = "GcL68"
        Me.Label68.Size = New System.Drawing.Size(30, 30)
        Me.Label68.TabIndex = 644
        Me.Label68.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label68.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label67
        Me.Label67.BackColor = System.Drawing.Color.White
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(527, 299)
        Me.Label67.Margin = New System.Windows.Forms.Padding(0)
        Me.Label67.Name = "GcL67"
        Me.Label67.Size = New System.Drawing.Size(30, 30)
        Me.Label67.TabIndex = 643
        Me.Label67.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label67.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label66
        Me.Label66.BackColor = System.Drawing.Color.White
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(498, 299)
        Me.Label66.Margin = New System.Windows.Forms.Padding(0)
        Me.Label66.Name = "GcL66"
        Me.Label66.Size = New System.Drawing.Size(30, 30)
        Me.Label66.TabIndex = 642
        Me.Label66.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label66.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label65
        Me.Label65.BackColor = System.Drawing.Color.White
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(469, 299)
        Me.Label65.Margin = New System.Windows.Forms.Padding(0)
        Me.Label65.Name = "GcL65"
        Me.Label65.Size = New System.Drawing.Size(30, 30)
        Me.Label65.TabIndex = 641
        Me.Label65.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label65.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label64
        Me.Label64.BackColor = System.Drawing.Color.White
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(440, 299)
        Me.Label64.Margin = New System.Windows.Forms.Padding(0)
        Me.Label64.Name = "GcL64"
        Me.Label64.Size = New System.Drawing.Size(30, 30)
        Me.Label64.TabIndex = 640
        Me.Label64.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label64.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label63
        Me.Label63.BackColor = System.Drawing.Color.White
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(411, 299)
        Me.Label63.Margin = New System.Windows.Forms.Padding(0)
        Me.Label63.Name = "GcL63"
        Me.Label63.Size = New System.Drawing.Size(30, 30)
        Me.Label63.TabIndex = 639
        Me.Label63.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label63.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label62
        Me.Label62.BackColor = System.Drawing.Color.White
        Me.Label62.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label62.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(382, 299)
        Me.Label62.Margin = New System.Windows.Forms.Padding(0)
        Me.Label62.Name = "GcL62"
        Me.Label62.Size = New System.Drawing.Size(30, 30)
        Me.Label62.TabIndex = 638
        Me.Label62.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label62.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label61
        Me.Label61.BackColor = System.Drawing.Color.White
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(353, 299)
        Me.Label61.Margin = New System.Windows.Forms.Padding(0)
        Me.Label61.Name = "GcL61"
        Me.Label61.Size = New System.Drawing.Size(30, 30)
        Me.Label61.TabIndex = 637
        Me.Label61.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label61.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'LabelGroup6
        Me.LabelGroup6.BackColor = System.Drawing.Color.White
        Me.LabelGroup6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGroup6.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LabelGroup6.Location = New System.Drawing.Point(324, 299)
        Me.LabelGroup6.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGroup6.Name = "GcLL6"
        Me.LabelGroup6.Size = New System.Drawing.Size(30, 30)
        Me.LabelGroup6.TabIndex = 636
        Me.LabelGroup6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LabelGroup6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label59
        Me.Label59.BackColor = System.Drawing.Color.White
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(585, 270)
        Me.Label59.Margin = New System.Windows.Forms.Padding(0)
        Me.Label59.Name = "GcL59"
        Me.Label59.Size = New System.Drawing.Size(30, 30)
        Me.Label59.TabIndex = 635
        Me.Label59.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label59.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label58
        Me.Label58.BackColor = System.Drawing.Color.White
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(556, 270)
        Me.Label58.Margin = New System.Windows.Forms.Padding(0)
        Me.Label58.Name = "GcL58"
        Me.Label58.Size = New System.Drawing.Size(30, 30)
        Me.Label58.TabIndex = 634
        Me.Label58.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label58.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label57
        Me.Label57.BackColor = System.Drawing.Color.White
        Me.Label57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label57.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(527, 270)
        Me.Label57.Margin = New System.Windows.Forms.Padding(0)
        Me.Label57.Name = "GcL57"
        Me.Label57.Size = New System.Drawing.Size(30, 30)
        Me.Label57.TabIndex = 633
        Me.Label57.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label57.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label56
        Me.Label56.BackColor = System.Drawing.Color.White
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(498, 270)
        Me.Label56.Margin = New System.Windows.Forms.Padding(0)
        Me.Label56.Name = "GcL56"
        Me.Label56.Size = New System.Drawing.Size(30, 30)
        Me.Label56.TabIndex = 632
        Me.Label56.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label56.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label55
        Me.Label55.BackColor = System.Drawing.Color.White
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(469, 270)
        Me.Label55.Margin = New System.Windows.Forms.Padding(0)
        Me.Label55.Name = "GcL55"
        Me.Label55.Size = New System.Drawing.Size(30, 30)
        Me.Label55.TabIndex = 631
        Me.Label55.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label55.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label54
        Me.Label54.BackColor = System.Drawing.Color.White
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(440, 270)
        Me.Label54.Margin = New System.Windows.Forms.Padding(0)
        Me.Label54.Name = "GcL54"
        Me.Label54.Size = New System.Drawing.Size(30, 30)
        Me.Label54.TabIndex = 630
        Me.Label54.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label54.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label53
        Me.Label53.BackColor = System.Drawing.Color.White
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(411, 270)
        Me.Label53.Margin = New System.Windows.Forms.Padding(0)
        Me.Label53.Name = "GcL53"
        Me.Label53.Size = New System.Drawing.Size(30, 30)
        Me.Label53.TabIndex = 629
        Me.Label53.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label53.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label52
        Me.Label52.BackColor = System.Drawing.Color.White
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(382, 270)
        Me.Label52.Margin = New System.Windows.Forms.Padding(0)
        Me.Label52.Name = "GcL52"
        Me.Label52.Size = New System.Drawing.Size(30, 30)
        Me.Label52.TabIndex = 628
        Me.Label52.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label52.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label51
        Me.Label51.BackColor = System.Drawing.Color.White
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(353, 270)
        Me.Label51.Margin = New System.Windows.Forms.Padding(0)
        Me.Label51.Name = "GcL51"
        Me.Label51.Size = New System.Drawing.Size(30, 30)
        Me.Label51.TabIndex = 627
        Me.Label51.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label51.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'LabelGroup5
        Me.LabelGroup5.BackColor = System.Drawing.Color.White
        Me.LabelGroup5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGroup5.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LabelGroup5.Location = New System.Drawing.Point(324, 270)
        Me.LabelGroup5.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGroup5.Name = "GcLL5"
        Me.LabelGroup5.Size = New System.Drawing.Size(30, 30)
        Me.LabelGroup5.TabIndex = 626
        Me.LabelGroup5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LabelGroup5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label49
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(585, 241)
        Me.Label49.Margin = New System.Windows.Forms.Padding(0)
        Me.Label49.Name = "GcL49"
        Me.Label49.Size = New System.Drawing.Size(30, 30)
        Me.Label49.TabIndex = 625
        Me.Label49.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label49.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label48
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(556, 241)
        Me.Label48.Margin = New System.Windows.Forms.Padding(0)
        Me.Label48.Name = "GcL48"
        Me.Label48.Size = New System.Drawing.Size(30, 30)
        Me.Label48.TabIndex = 624
        Me.Label48.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label48.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label47
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(527, 241)
        Me.Label47.Margin = New System.Windows.Forms.Padding(0)
        Me.Label47.Name = "GcL47"
        Me.Label47.Size = New System.Drawing.Size(30, 30)
        Me.Label47.TabIndex = 623
        Me.Label47.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label47.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label46
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(498, 241)
        Me.Label46.Margin = New System.Windows.Forms.Padding(0)
        Me.Label46.Name = "GcL46"
        Me.Label46.Size = New System.Drawing.Size(30, 30)
        Me.Label46.TabIndex = 622
        Me.Label46.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label46.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label45
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(469, 241)
        Me.Label45.Margin = New System.Windows.Forms.Padding(0)
        Me.Label45.Name = "GcL45"
        Me.Label45.Size = New System.Drawing.Size(30, 30)
        Me.Label45.TabIndex = 621
        Me.Label45.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label45.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label44
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(440, 241)
        Me.Label44.Margin = New System.Windows.Forms.Padding(0)
        Me.Label44.Name = "GcL44"
        Me.Label44.Size = New System.Drawing.Size(30, 30)
        Me.Label44.TabIndex = 620
        Me.Label44.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label44.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label43
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(411, 241)
        Me.Label43.Margin = New System.Windows.Forms.Padding(0)
        Me.Label43.Name = "GcL43"
        Me.Label43.Size = New System.Drawing.Size(30, 30)
        Me.Label43.TabIndex = 619
        Me.Label43.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label43.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label42
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(382, 241)
        Me.Label42.Margin = New System.Windows.Forms.Padding(0)
        Me.Label42.Name = "GcL42"
        Me.Label42.Size = New System.Drawing.Size(30, 30)
        Me.Label42.TabIndex = 618
        Me.Label42.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label42.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label41
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(353, 241)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "GcL41"
        Me.Label41.Size = New System.Drawing.Size(30, 30)
        Me.Label41.TabIndex = 617
        Me.Label41.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label41.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'LabelGroup4
        Me.LabelGroup4.BackColor = System.Drawing.Color.White
        Me.LabelGroup4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGroup4.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LabelGroup4.Location = New System.Drawing.Point(324, 241)
        Me.LabelGroup4.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGroup4.Name = "GcLL4"
        Me.LabelGroup4.Size = New System.Drawing.Size(30, 30)
        Me.LabelGroup4.TabIndex = 616
        Me.LabelGroup4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LabelGroup4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label39
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(585, 212)
        Me.Label39.Margin = New System.Windows.Forms.Padding(0)
        Me.Label39.Name = "GcL39"
        Me.Label39.Size = New System.Drawing.Size(30, 30)
        Me.Label39.TabIndex = 615
        Me.Label39.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label39.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label38
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(556, 212)
        Me.Label38.Margin = New System.Windows.Forms.Padding(0)
        Me.Label38.Name = "GcL38"
        Me.Label38.Size = New System.Drawing.Size(30, 30)
        Me.Label38.TabIndex = 614
        Me.Label38.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label38.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label37
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(527, 212)
        Me.Label37.Margin = New System.Windows.Forms.Padding(0)
        Me.Label37.Name = "GcL37"
        Me.Label37.Size = New System.Drawing.Size(30, 30)
        Me.Label37.TabIndex = 613
        Me.Label37.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label37.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label36
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(498, 212)
        Me.Label36.Margin = New System.Windows.Forms.Padding(0)
        Me.Label36.Name = "GcL36"
        Me.Label36.Size = New System.Drawing.Size(30, 30)
        Me.Label36.TabIndex = 612
        Me.Label36.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label36.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label35
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(469, 212)
        Me.Label35.Margin = New System.Windows.Forms.Padding(0)
        Me.Label35.Name = "GcL35"
        Me.Label35.Size = New System.Drawing.Size(30, 30)
        Me.Label35.TabIndex = 611
        Me.Label35.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label35.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label34
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(440, 212)
        Me.Label34.Margin = New System.Windows.Forms.Padding(0)
        Me.Label34.Name = "GcL34"
        Me.Label34.Size = New System.Drawing.Size(30, 30)
        Me.Label34.TabIndex = 610
        Me.Label34.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label34.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label33
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(411, 212)
        Me.Label33.Margin = New System.Windows.Forms.Padding(0)
        Me.Label33.Name = "GcL33"
        Me.Label33.Size = New System.Drawing.Size(30, 30)
        Me.Label33.TabIndex = 609
        Me.Label33.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label33.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label32
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(382, 212)
        Me.Label32.Margin = New System.Windows.Forms.Padding(0)
        Me.Label32.Name = "GcL32"
        Me.Label32.Size = New System.Drawing.Size(30, 30)
        Me.Label32.TabIndex = 608
        Me.Label32.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label32.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label31
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(353, 212)
        Me.Label31.Margin = New System.Windows.Forms.Padding(0)
        Me.Label31.Name = "GcL31"
        Me.Label31.Size = New System.Drawing.Size(30, 30)
        Me.Label31.TabIndex = 607
        Me.Label31.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label31.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'LabelGroup3
        Me.LabelGroup3.BackColor = System.Drawing.Color.White
        Me.LabelGroup3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGroup3.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LabelGroup3.Location = New System.Drawing.Point(324, 212)
        Me.LabelGroup3.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGroup3.Name = "GcLL3"
        Me.LabelGroup3.Size = New System.Drawing.Size(30, 30)
        Me.LabelGroup3.TabIndex = 606
        Me.LabelGroup3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LabelGroup3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label29
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(585, 183)
        Me.Label29.Margin = New System.Windows.Forms.Padding(0)
        Me.Label29.Name = "GcL29"
        Me.Label29.Size = New System.Drawing.Size(30, 30)
        Me.Label29.TabIndex = 605
        Me.Label29.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label29.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label28
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(556, 183)
        Me.Label28.Margin = New System.Windows.Forms.Padding(0)
        Me.Label28.Name = "GcL28"
        Me.Label28.Size = New System.Drawing.Size(30, 30)
        Me.Label28.TabIndex = 604
        Me.Label28.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label28.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label27
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(527, 183)
        Me.Label27.Margin = New System.Windows.Forms.Padding(0)
        Me.Label27.Name = "GcL27"
        Me.Label27.Size = New System.Drawing.Size(30, 30)
        Me.Label27.TabIndex = 603
        Me.Label27.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label27.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label26
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(498, 183)
        Me.Label26.Margin = New System.Windows.Forms.Padding(0)
        Me.Label26.Name = "GcL26"
        Me.Label26.Size = New System.Drawing.Size(30, 30)
        Me.Label26.TabIndex = 602
        Me.Label26.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label26.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label25
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(469, 183)
        Me.Label25.Margin = New System.Windows.Forms.Padding(0)
        Me.Label25.Name = "GcL25"
        Me.Label25.Size = New System.Drawing.Size(30, 30)
        Me.Label25.TabIndex = 601
        Me.Label25.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label25.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label24
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(440, 183)
        Me.Label24.Margin = New System.Windows.Forms.Padding(0)
        Me.Label24.Name = "GcL24"
        Me.Label24.Size = New System.Drawing.Size(30, 30)
        Me.Label24.TabIndex = 600
        Me.Label24.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label24.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label23
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(411, 183)
        Me.Label23.Margin = New System.Windows.Forms.Padding(0)
        Me.Label23.Name = "GcL23"
        Me.Label23.Size = New System.Drawing.Size(30, 30)
        Me.Label23.TabIndex = 599
        Me.Label23.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label23.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label22
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(382, 183)
        Me.Label22.Margin = New System.Windows.Forms.Padding(0)
        Me.Label22.Name = "GcL22"
        Me.Label22.Size = New System.Drawing.Size(30, 30)
        Me.Label22.TabIndex = 598
        Me.Label22.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label22.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'Label21
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(353, 183)
        Me.Label21.Margin = New System.Windows.Forms.Padding(0)
        Me.Label21.Name = "GcL21"
        Me.Label21.Size = New System.Drawing.Size(30, 30)
        Me.Label21.TabIndex = 597
        Me.Label21.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.Label21.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'LabelGroup2
        Me.LabelGroup2.BackColor = System.Drawing.Color.White
        Me.LabelGroup2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelGroup2.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LabelGroup2.Location = New System.Drawing.Point(324, 183)
        Me.LabelGroup2.Margin = New System.Windows.Forms.Padding(0)
        Me.LabelGroup2.Name = "GcLL2"
        Me.LabelGroup2.Size = New System.Drawing.Size(30, 30)
        Me.LabelGroup2.TabIndex = 596
        Me.LabelGroup2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LabelGroup2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel19
        Me.ValueLabel19.BackColor = System.Drawing.Color.White
        Me.ValueLabel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel19.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel19.Location = New System.Drawing.Point(585, 154)
        Me.ValueLabel19.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel19.Name = "GcL19"
        Me.ValueLabel19.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel19.TabIndex = 595
        Me.ValueLabel19.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel19.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel18
        Me.ValueLabel18.BackColor = System.Drawing.Color.White
        Me.ValueLabel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel18.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel18.Location = New System.Drawing.Point(556, 154)
        Me.ValueLabel18.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel18.Name = "GcL18"
        Me.ValueLabel18.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel18.TabIndex = 594
        Me.ValueLabel18.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel18.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel17
        Me.ValueLabel17.BackColor = System.Drawing.Color.White
        Me.ValueLabel17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel17.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel17.Location = New System.Drawing.Point(527, 154)
        Me.ValueLabel17.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel17.Name = "GcL17"
        Me.ValueLabel17.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel17.TabIndex = 593
        Me.ValueLabel17.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel17.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel16
        Me.ValueLabel16.BackColor = System.Drawing.Color.White
        Me.ValueLabel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel16.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel16.Location = New System.Drawing.Point(498, 154)
        Me.ValueLabel16.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel16.Name = "GcL16"
        Me.ValueLabel16.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel16.TabIndex = 592
        Me.ValueLabel16.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel16.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel15
        Me.ValueLabel15.BackColor = System.Drawing.Color.White
        Me.ValueLabel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel15.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel15.Location = New System.Drawing.Point(469, 154)
        Me.ValueLabel15.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel15.Name = "GcL15"
        Me.ValueLabel15.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel15.TabIndex = 591
        Me.ValueLabel15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'TimeLabel9
        Me.TimeLabel9.BackColor = System.Drawing.Color.White
        Me.TimeLabel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeLabel9.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TimeLabel9.Location = New System.Drawing.Point(585, 125)
        Me.TimeLabel9.Margin = New System.Windows.Forms.Padding(0)
        Me.TimeLabel9.Name = "GcLT9"
        Me.TimeLabel9.Size = New System.Drawing.Size(30, 30)
        Me.TimeLabel9.TabIndex = 590
        Me.TimeLabel9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TimeLabel9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'TimeLabel8
        Me.TimeLabel8.BackColor = System.Drawing.Color.White
        Me.TimeLabel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeLabel8.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TimeLabel8.Location = New System.Drawing.Point(556, 125)
        Me.TimeLabel8.Margin = New System.Windows.Forms.Padding(0)
        Me.TimeLabel8.Name = "GcLT8"
        Me.TimeLabel8.Size = New System.Drawing.Size(30, 30)
        Me.TimeLabel8.TabIndex = 589
        Me.TimeLabel8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TimeLabel8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'TimeLabel7
        Me.TimeLabel7.BackColor = System.Drawing.Color.White
        Me.TimeLabel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeLabel7.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TimeLabel7.Location = New System.Drawing.Point(527, 125)
        Me.TimeLabel7.Margin = New System.Windows.Forms.Padding(0)
        Me.TimeLabel7.Name = "GcLT7"
        Me.TimeLabel7.Size = New System.Drawing.Size(30, 30)
        Me.TimeLabel7.TabIndex = 588
        Me.TimeLabel7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TimeLabel7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'TimeLabel6
        Me.TimeLabel6.BackColor = System.Drawing.Color.White
        Me.TimeLabel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeLabel6.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TimeLabel6.Location = New System.Drawing.Point(498, 125)
        Me.TimeLabel6.Margin = New System.Windows.Forms.Padding(0)
        Me.TimeLabel6.Name = "GcLT6"
        Me.TimeLabel6.Size = New System.Drawing.Size(30, 30)
        Me.TimeLabel6.TabIndex = 587
        Me.TimeLabel6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TimeLabel6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'TimeLabel5
        Me.TimeLabel5.BackColor = System.Drawing.Color.White
        Me.TimeLabel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeLabel5.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TimeLabel5.Location = New System.Drawing.Point(469, 125)
        Me.TimeLabel5.Margin = New System.Windows.Forms.Padding(0)
        Me.TimeLabel5.Name = "GcLT5"
        Me.TimeLabel5.Size = New System.Drawing.Size(30, 30)
        Me.TimeLabel5.TabIndex = 586
        Me.TimeLabel5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TimeLabel5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'GcButtonAgainB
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
        Me.GcButtonAgainB.Text = "あたらしい　もんだい"
        Me.GcButtonAgainB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainB.UseVisualStyleBackColor = True
        Me.GcButtonAgainB.Visible = False
        'GcLabel15
        Me.GcLabel15.BackColor = System.Drawing.Color.White
        Me.GcLabel15.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel15.Location = New System.Drawing.Point(299, 101)
        Me.GcLabel15.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel15.Name = "GcLabel15"
        Me.GcLabel15.Size = New System.Drawing.Size(347, 20)
        Me.GcLabel15.TabIndex = 581
        Me.GcLabel15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'GcLTime
        Me.GcLTime.BackColor = System.Drawing.Color.White
        Me.GcLTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime.Location = New System.Drawing.Point(475, 484)
        Me.GcLTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime.Name = "GcLTime"
        Me.GcLTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime.TabIndex = 565
        Me.GcLTime.Text = "0.00秒"
        Me.GcLTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'GcLabel2
        Me.GcLabel2.BackColor = System.Drawing.Color.White
        Me.GcLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLabel2.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(472, 478)
        Me.GcLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(174, 43)
        Me.GcLabel2.TabIndex = 564
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel14
        Me.ValueLabel14.BackColor = System.Drawing.Color.White
        Me.ValueLabel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel14.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel14.Location = New System.Drawing.Point(440, 154)
        Me.ValueLabel14.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel14.Name = "GcL14"
        Me.ValueLabel14.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel14.TabIndex = 563
        Me.ValueLabel14.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel14.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel13
        Me.ValueLabel13.BackColor = System.Drawing.Color.White
        Me.ValueLabel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel13.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel13.Location = New System.Drawing.Point(411, 154)
        Me.ValueLabel13.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel13.Name = "GcL13"
        Me.ValueLabel13.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel13.TabIndex = 562
        Me.ValueLabel13.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel13.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel12
        Me.ValueLabel12.BackColor = System.Drawing.Color.White
        Me.ValueLabel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel12.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel12.Location = New System.Drawing.Point(382, 154)
        Me.ValueLabel12.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel12.Name = "GcL12"
        Me.ValueLabel12.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel12.TabIndex = 561
        Me.ValueLabel12.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel12.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel11
        Me.ValueLabel11.BackColor = System.Drawing.Color.White
        Me.ValueLabel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel11.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel11.Location = New System.Drawing.Point(353, 154)
        Me.ValueLabel11.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel11.Name = "GcL11"
        Me.ValueLabel11.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel11.TabIndex = 560
        Me.ValueLabel11.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel11.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'LetterLabel1
        Me.LetterLabel1.BackColor = System.Drawing.Color.White
        Me.LetterLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LetterLabel1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LetterLabel1.Location = New System.Drawing.Point(324, 154)
        Me.LetterLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.LetterLabel1.Name = "GcLL1"
        Me.LetterLabel1.Size = New System.Drawing.Size(30, 30)
        Me.LetterLabel1.TabIndex = 559
        Me.LetterLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LetterLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'TimeLabel4
        Me.TimeLabel4.BackColor = System.Drawing.Color.White
        Me.TimeLabel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeLabel4.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TimeLabel4.Location = New System.Drawing.Point(440, 125)
        Me.TimeLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.TimeLabel4.Name = "GcLT4"
        Me.TimeLabel4.Size = New System.Drawing.Size(30, 30)
        Me.TimeLabel4.TabIndex = 558
        Me.TimeLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TimeLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'TimeLabel3
        Me.TimeLabel3.BackColor = System.Drawing.Color.White
        Me.TimeLabel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeLabel3.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TimeLabel3.Location = New System.Drawing.Point(411, 125)
        Me.TimeLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.TimeLabel3.Name = "GcLT3"
        Me.TimeLabel3.Size = New System.Drawing.Size(30, 30)
        Me.TimeLabel3.TabIndex = 557
        Me.TimeLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TimeLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'TimeLabel2
        Me.TimeLabel2.BackColor = System.Drawing.Color.White
        Me.TimeLabel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeLabel2.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TimeLabel2.Location = New System.Drawing.Point(382, 125)
        Me.TimeLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TimeLabel2.Name = "GcLT2"
        Me.TimeLabel2.Size = New System.Drawing.Size(30, 30)
        Me.TimeLabel2.TabIndex = 556
        Me.TimeLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TimeLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'TimeLabel1
        Me.TimeLabel1.BackColor = System.Drawing.Color.White
        Me.TimeLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeLabel1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TimeLabel1.Location = New System.Drawing.Point(353, 125)
        Me.TimeLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.TimeLabel1.Name = "GcLT1"
        Me.TimeLabel1.Size = New System.Drawing.Size(30, 30)
        Me.TimeLabel1.TabIndex = 555
        Me.TimeLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TimeLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'GcLabel1
        Me.GcLabel1.BackColor = System.Drawing.Color.White
        Me.GcLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLabel1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(324, 125)
        Me.GcLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(30, 30)
        Me.GcLabel1.TabIndex = 554
        Me.GcLabel1.Text = "+"
        Me.GcLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'GcButtonStartB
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
        Me.GcButtonStartB.Text = "あたらしい　もんだい"
        Me.GcButtonStartB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonStartB.UseVisualStyleBackColor = True
        'Lname
        Me.Lname.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Lname.ForeColor = System.Drawing.Color.Black
        Me.Lname.Location = New System.Drawing.Point(0, 53)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(960, 35)
        Me.Lname.TabIndex = 551
        Me.Lname.Text = "百ます計算"
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'Timer1
        Me.Timer1.Interval = 10
        'GcButtonEnd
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
        'ValueLabel100
        Me.ValueLabel100.BackColor = System.Drawing.Color.White
        Me.ValueLabel100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel100.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel100.Location = New System.Drawing.Point(614, 386)
        Me.ValueLabel100.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel100.Name = "GcL100"
        Me.ValueLabel100.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel100.TabIndex = 685
        Me.ValueLabel100.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel100.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel90
        Me.ValueLabel90.BackColor = System.Drawing.Color.White
        Me.ValueLabel90.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel90.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel90.Location = New System.Drawing.Point(614, 357)
        Me.ValueLabel90.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel90.Name = "GcL90"
        Me.ValueLabel90.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel90.TabIndex = 684
        Me.ValueLabel90.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel90.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel80
        Me.ValueLabel80.BackColor = System.Drawing.Color.White
        Me.ValueLabel80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel80.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel80.Location = New System.Drawing.Point(614, 328)
        Me.ValueLabel80.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel80.Name = "GcL80"
        Me.ValueLabel80.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel80.TabIndex = 683
        Me.ValueLabel80.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel80.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel70
        Me.ValueLabel70.BackColor = System.Drawing.Color.White
        Me.ValueLabel70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel70.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel70.Location = New System.Drawing.Point(614, 299)
        Me.ValueLabel70.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel70.Name = "GcL70"
        Me.ValueLabel70.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel70.TabIndex = 682
        Me.ValueLabel70.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel70.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel60
        Me.ValueLabel60.BackColor = System.Drawing.Color.White
        Me.ValueLabel60.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel60.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel60.Location = New System.Drawing.Point(614, 270)
        Me.ValueLabel60.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel60.Name = "GcL60"
        Me.ValueLabel60.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel60.TabIndex = 681
        Me.ValueLabel60.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel60.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel50
        Me.ValueLabel50.BackColor = System.Drawing.Color.White
        Me.ValueLabel50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel50.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel50.Location = New System.Drawing.Point(614, 241)
        Me.ValueLabel50.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel50.Name = "GcL50"
        Me.ValueLabel50.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel50.TabIndex = 680
        Me.ValueLabel50.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel50.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel40
        Me.ValueLabel40.BackColor = System.Drawing.Color.White
        Me.ValueLabel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel40.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel40.Location = New System.Drawing.Point(614, 212)
        Me.ValueLabel40.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel40.Name = "GcL40"
        Me.ValueLabel40.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel40.TabIndex = 679
        Me.ValueLabel40.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel40.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel30
        Me.ValueLabel30.BackColor = System.Drawing.Color.White
        Me.ValueLabel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel30.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel30.Location = New System.Drawing.Point(614, 183)
        Me.ValueLabel30.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel30.Name = "GcL30"
        Me.ValueLabel30.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel30.TabIndex = 678
        Me.ValueLabel30.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel30.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel20
        Me.ValueLabel20.BackColor = System.Drawing.Color.White
        Me.ValueLabel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel20.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel20.Location = New System.Drawing.Point(614, 154)
        Me.ValueLabel20.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel20.Name = "GcL20"
        Me.ValueLabel20.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel20.TabIndex = 677
        Me.ValueLabel20.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel20.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'TimeLabel10
        Me.TimeLabel10.BackColor = System.Drawing.Color.White
        Me.TimeLabel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeLabel10.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.TimeLabel10.Location = New System.Drawing.Point(614, 125)
        Me.TimeLabel10.Margin = New System.Windows.Forms.Padding(0)
        Me.TimeLabel10.Name = "GcLT10"
        Me.TimeLabel10.Size = New System.Drawing.Size(30, 30)
        Me.TimeLabel10.TabIndex = 676
        Me.TimeLabel10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.TimeLabel10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel110
        Me.ValueLabel110.BackColor = System.Drawing.Color.White
        Me.ValueLabel110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel110.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel110.Location = New System.Drawing.Point(614, 415)
        Me.ValueLabel110.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel110.Name = "GcL110"
        Me.ValueLabel110.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel110.TabIndex = 696
        Me.ValueLabel110.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel110.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel109
        Me.ValueLabel109.BackColor = System.Drawing.Color.White
        Me.ValueLabel109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel109.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel109.Location = New System.Drawing.Point(585, 415)
        Me.ValueLabel109.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel109.Name = "GcL109"
        Me.ValueLabel109.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel109.TabIndex = 695
        Me.ValueLabel109.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel109.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel108
        Me.ValueLabel108.BackColor = System.Drawing.Color.White
        Me.ValueLabel108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel108.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel108.Location = New System.Drawing.Point(556, 415)
        Me.ValueLabel108.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel108.Name = "GcL108"
        Me.ValueLabel108.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel108.TabIndex = 694
        Me.ValueLabel108.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel108.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel107
        Me.ValueLabel107.BackColor = System.Drawing.Color.White
        Me.ValueLabel107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel107.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel107.Location = New System.Drawing.Point(527, 415)
        Me.ValueLabel107.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel107.Name = "GcL107"
        Me.ValueLabel107.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel107.TabIndex = 693
        Me.ValueLabel107.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel107.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel106
        Me.ValueLabel106.BackColor = System.Drawing.Color.White
        Me.ValueLabel106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel106.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel106.Location = New System.Drawing.Point(498, 415)
        Me.ValueLabel106.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel106.Name = "GcL106"
        Me.ValueLabel106.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel106.TabIndex = 692
        Me.ValueLabel106.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel106.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel105
        Me.ValueLabel105.BackColor = System.Drawing.Color.White
        Me.ValueLabel105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel105.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel105.Location = New System.Drawing.Point(469, 415)
        Me.ValueLabel105.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel105.Name = "GcL105"
        Me.ValueLabel105.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel105.TabIndex = 691
        Me.ValueLabel105.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel105.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel104
        Me.ValueLabel104.BackColor = System.Drawing.Color.White
        Me.ValueLabel104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel104.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel104.Location = New System.Drawing.Point(440, 415)
        Me.ValueLabel104.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel104.Name = "GcL104"
        Me.ValueLabel104.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel104.TabIndex = 690
        Me.ValueLabel104.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel104.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel103
        Me.ValueLabel103.BackColor = System.Drawing.Color.White
        Me.ValueLabel103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel103.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel103.Location = New System.Drawing.Point(411, 415)
        Me.ValueLabel103.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel103.Name = "GcL103"
        Me.ValueLabel103.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel103.TabIndex = 689
        Me.ValueLabel103.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel103.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel102
        Me.ValueLabel102.BackColor = System.Drawing.Color.White
        Me.ValueLabel102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel102.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel102.Location = New System.Drawing.Point(382, 415)
        Me.ValueLabel102.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel102.Name = "GcL102"
        Me.ValueLabel102.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel102.TabIndex = 688
        Me.ValueLabel102.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel102.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'ValueLabel101
        Me.ValueLabel101.BackColor = System.Drawing.Color.White
        Me.ValueLabel101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ValueLabel101.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.ValueLabel101.Location = New System.Drawing.Point(353, 415)
        Me.ValueLabel101.Margin = New System.Windows.Forms.Padding(0)
        Me.ValueLabel101.Name = "GcL101"
        Me.ValueLabel101.Size = New System.Drawing.Size(30, 30)
        Me.ValueLabel101.TabIndex = 687
        Me.ValueLabel101.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ValueLabel101.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'LetterLabel10
        Me.LetterLabel10.BackColor = System.Drawing.Color.White
        Me.LetterLabel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LetterLabel10.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LetterLabel10.Location = New System.Drawing.Point(324, 415)
        Me.LetterLabel10.Margin = New System.Windows.Forms.Padding(0)
        Me.LetterLabel10.Name = "GcLL10"
        Me.LetterLabel10.Size = New System.Drawing.Size(30, 30)
        Me.LetterLabel10.TabIndex = 686
        Me.LetterLabel10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LetterLabel10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'CounterLabel3
        Me.CounterLabel3.BackColor = System.Drawing.Color.Red
        Me.CounterLabel3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CounterLabel3.ForeColor = System.Drawing.Color.White
        Me.CounterLabel3.Location = New System.Drawing.Point(712, 275)
        Me.CounterLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.CounterLabel3.Name = "GcLC3"
        Me.CounterLabel3.Size = New System.Drawing.Size(45, 18)
        Me.CounterLabel3.TabIndex = 714
        Me.CounterLabel3.Text = "クリア"
        Me.CounterLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CounterLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.CounterLabel3.Visible = False
        'CounterLabel2
        Me.CounterLabel2.BackColor = System.Drawing.Color.Red
        Me.CounterLabel2.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CounterLabel2.ForeColor = System.Drawing.Color.White
        Me.CounterLabel2.Location = New System.Drawing.Point(712, 230)
        Me.CounterLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.CounterLabel2.Name = "GcLC2"
        Me.CounterLabel2.Size = New System.Drawing.Size(45, 18)
        Me.CounterLabel2.TabIndex = 713
        Me.CounterLabel2.Text = "クリア"
        Me.CounterLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CounterLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.CounterLabel2.Visible = False
        'CounterLabel1
        Me.CounterLabel1.BackColor = System.Drawing.Color.Red
        Me.CounterLabel1.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CounterLabel1.ForeColor = System.Drawing.Color.White
        Me.CounterLabel1.Location = New System.Drawing.Point(712, 185)
        Me.CounterLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.CounterLabel1.Name = "GcLC1"
        Me.CounterLabel1.Size = New System.Drawing.Size(45, 18)
        Me.CounterLabel1.TabIndex = 712
        Me.CounterLabel1.Text = "クリア"
        Me.CounterLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.CounterLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        Me.CounterLabel1.Visible = False
        'MarkLabel3
        Me.MarkLabel3.BackColor = System.Drawing.Color.White
        Me.MarkLabel3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel3.Location = New System.Drawing.Point(688, 311)
        Me.MarkLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.MarkLabel3.Name = "GcLM3"
        Me.MarkLabel3.Size = New System.Drawing.Size(84, 15)
        Me.MarkLabel3.TabIndex = 711
        Me.MarkLabel3.Text = "さいこうタイム"
        Me.MarkLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MarkLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'GcLline4
        Me.GcLline4.BackColor = System.Drawing.Color.White
        Me.GcLline4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLline4.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLline4.Location = New System.Drawing.Point(674, 356)
        Me.GcLline4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLline4.Name = "GcLline4"
        Me.GcLline4.Size = New System.Drawing.Size(189, 1)
        Me.GcLline4.TabIndex = 710
        Me.GcLline4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'GcLline3
        Me.GcLline3.BackColor = System.Drawing.Color.White
        Me.GcLline3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLline3.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLline3.Location = New System.Drawing.Point(674, 299)
        Me.GcLline3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLline3.Name = "GcLline3"
        Me.GcLline3.Size = New System.Drawing.Size(189, 1)
        Me.GcLline3.TabIndex = 709
        Me.GcLline3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'GcLline2
        Me.GcLline2.BackColor = System.Drawing.Color.White
        Me.GcLline2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLline2.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLline2.Location = New System.Drawing.Point(674, 254)
        Me.GcLline2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLline2.Name = "GcLline2"
        Me.GcLline2.Size = New System.Drawing.Size(189, 1)
        Me.GcLline2.TabIndex = 708
        Me.GcLline2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'GcLline1
        Me.GcLline1.BackColor = System.Drawing.Color.White
        Me.GcLline1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLline1.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLline1.Location = New System.Drawing.Point(674, 209)
        Me.GcLline1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLline1.Name = "GcLline1"
        Me.GcLline1.Size = New System.Drawing.Size(189, 1)
        Me.GcLline1.TabIndex = 707
        Me.GcLline1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'OutputPicture3
        Me.OutputPicture3.Image = My.Resources.Resources.王冠小_銅
        Me.OutputPicture3.Location = New System.Drawing.Point(680, 268)
        Me.OutputPicture3.Name = "PicOu3"
        Me.OutputPicture3.Size = New System.Drawing.Size(30, 30)
        Me.OutputPicture3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OutputPicture3.TabIndex = 706
        Me.OutputPicture3.TabStop = False
        'OutputPicture2
        Me.OutputPicture2.Image = My.Resources.Resources.王冠小_銀
        Me.OutputPicture2.Location = New System.Drawing.Point(680, 223)
        Me.OutputPicture2.Name = "PicOu2"
        Me.OutputPicture2.Size = New System.Drawing.Size(30, 30)
        Me.OutputPicture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OutputPicture2.TabIndex = 705
        Me.OutputPicture2.TabStop = False
        'OutputPicture1
        Me.OutputPicture1.Image = My.Resources.Resources.王冠小_金
        Me.OutputPicture1.Location = New System.Drawing.Point(680, 178)
        Me.OutputPicture1.Name = "PicOu1"
        Me.OutputPicture1.Size = New System.Drawing.Size(30, 30)
        Me.OutputPicture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.OutputPicture1.TabIndex = 704
        Me.OutputPicture1.TabStop = False
        'GcLBTime
        Me.GcLBTime.BackColor = System.Drawing.Color.White
        Me.GcLBTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLBTime.Location = New System.Drawing.Point(695, 323)
        Me.GcLBTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLBTime.Name = "GcLBTime"
        Me.GcLBTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLBTime.TabIndex = 703
        Me.GcLBTime.Text = "0.00秒"
        Me.GcLBTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLBTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'GcLTime3
        Me.GcLTime3.BackColor = System.Drawing.Color.White
        Me.GcLTime3.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime3.Location = New System.Drawing.Point(695, 268)
        Me.GcLTime3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime3.Name = "GcLTime3"
        Me.GcLTime3.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime3.TabIndex = 702
        Me.GcLTime3.Text = "0.00秒"
        Me.GcLTime3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLTime3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'GcLTime2
        Me.GcLTime2.BackColor = System.Drawing.Color.White
        Me.GcLTime2.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime2.Location = New System.Drawing.Point(695, 223)
        Me.GcLTime2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime2.Name = "GcLTime2"
        Me.GcLTime2.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime2.TabIndex = 701
        Me.GcLTime2.Text = "0.00秒"
        Me.GcLTime2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLTime2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'GcLTime1
        Me.GcLTime1.BackColor = System.Drawing.Color.White
        Me.GcLTime1.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime1.Location = New System.Drawing.Point(695, 178)
        Me.GcLTime1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime1.Name = "GcLTime1"
        Me.GcLTime1.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime1.TabIndex = 700
        Me.GcLTime1.Text = "0.00秒"
        Me.GcLTime1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLTime1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'MarkLabel2
        Me.MarkLabel2.BackColor = System.Drawing.Color.White
        Me.MarkLabel2.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel2.Location = New System.Drawing.Point(674, 151)
        Me.MarkLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.MarkLabel2.Name = "GcLM2"
        Me.MarkLabel2.Size = New System.Drawing.Size(189, 20)
        Me.MarkLabel2.TabIndex = 699
        Me.MarkLabel2.Text = "かくとくをめざそう"
        Me.MarkLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MarkLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'MarkLabel1
        Me.MarkLabel1.BackColor = System.Drawing.Color.White
        Me.MarkLabel1.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MarkLabel1.Location = New System.Drawing.Point(674, 132)
        Me.MarkLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.MarkLabel1.Name = "GcLM1"
        Me.MarkLabel1.Size = New System.Drawing.Size(189, 20)
        Me.MarkLabel1.TabIndex = 698
        Me.MarkLabel1.Text = "きんのおうかん"
        Me.MarkLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.MarkLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'WinLabel
        Me.WinLabel.BackColor = System.Drawing.Color.White
        Me.WinLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.WinLabel.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.WinLabel.Location = New System.Drawing.Point(670, 125)
        Me.WinLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.WinLabel.Name = "GcLW"
        Me.WinLabel.Size = New System.Drawing.Size(200, 240)
        Me.WinLabel.TabIndex = 697
        Me.WinLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.WinLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'GcButtonCalculatorDel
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
        Me.GcButtonCalculatorDel.TabIndex = 929
        Me.GcButtonCalculatorDel.TabStop = False
        Me.GcButtonCalculatorDel.Text = "けす"
        Me.GcButtonCalculatorDel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorDel.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorDel.Visible = False
        'GcButtonDecide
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
        Me.GcButtonDecide.TabIndex = 928
        Me.GcButtonDecide.TabStop = False
        Me.GcButtonDecide.Text = "けってい"
        Me.GcButtonDecide.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonDecide.UseVisualStyleBackColor = True
        Me.GcButtonDecide.Visible = False
        'GcButtonCalculator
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
        Me.GcButtonCalculator.TabIndex = 927
        Me.GcButtonCalculator.TabStop = False
        Me.GcButtonCalculator.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator.UseVisualStyleBackColor = True
        Me.GcButtonCalculator.Visible = False
        'GcButtonCalculator9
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
        Me.GcButtonCalculator9.TabIndex = 926
        Me.GcButtonCalculator9.TabStop = False
        Me.GcButtonCalculator9.Text = "9"
        Me.GcButtonCalculator9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator9.UseVisualStyleBackColor = True
        Me.GcButtonCalculator9.Visible = False
        'GcButtonCalculator8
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
        Me.GcButtonCalculator8.TabIndex = 925
        Me.GcButtonCalculator8.TabStop = False
        Me.GcButtonCalculator8.Text = "8"
        Me.GcButtonCalculator8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator8.UseVisualStyleBackColor = True
        Me.GcButtonCalculator8.Visible = False
        'GcButtonCalculator7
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
        Me.GcButtonCalculator7.TabIndex = 924
        Me.GcButtonCalculator7.TabStop = False
        Me.GcButtonCalculator7.Text = "7"
        Me.GcButtonCalculator7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator7.UseVisualStyleBackColor = True
        Me.GcButtonCalculator7.Visible = False
        'GcButtonCalculator6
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
        Me.GcButtonCalculator6.TabIndex = 923
        Me.GcButtonCalculator6.TabStop = False
        Me.GcButtonCalculator6.Text = "6"
        Me.GcButtonCalculator6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator6.UseVisualStyleBackColor = True
        Me.GcButtonCalculator6.Visible = False
        'GcButtonCalculator5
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
        Me.GcButtonCalculator5.TabIndex = 922
        Me.GcButtonCalculator5.TabStop = False
        Me.GcButtonCalculator5.Text = "5"
        Me.GcButtonCalculator5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator5.UseVisualStyleBackColor = True
        Me.GcButtonCalculator5.Visible = False
        'GcButtonCalculator4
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
        Me.GcButtonCalculator4.TabIndex = 921
        Me.GcButtonCalculator4.TabStop = False
        Me.GcButtonCalculator4.Text = "4"
        Me.GcButtonCalculator4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator4.UseVisualStyleBackColor = True
        Me.GcButtonCalculator4.Visible = False
        'GcButtonCalculator3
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
        Me.GcButtonCalculator3.TabIndex = 920
        Me.GcButtonCalculator3.TabStop = False
        Me.GcButtonCalculator3.Text = "3"
        Me.GcButtonCalculator3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator3.UseVisualStyleBackColor = True
        Me.GcButtonCalculator3.Visible = False
        'GcButtonCalculator2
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
        Me.GcButtonCalculator2.TabIndex = 919
        Me.GcButtonCalculator2.TabStop = False
        Me.GcButtonCalculator2.Text = "2"
        Me.GcButtonCalculator2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator2.UseVisualStyleBackColor = True
        Me.GcButtonCalculator2.Visible = False
        'GcButtonCalculator1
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
        Me.GcButtonCalculator1.TabIndex = 918
        Me.GcButtonCalculator1.TabStop = False
        Me.GcButtonCalculator1.Text = "1"
        Me.GcButtonCalculator1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator1.UseVisualStyleBackColor = True
        Me.GcButtonCalculator1.Visible = False
        'GcButtonCalculatorPoint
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
        Me.GcButtonCalculatorPoint.TabIndex = 917
        Me.GcButtonCalculatorPoint.TabStop = False
        Me.GcButtonCalculatorPoint.Text = "."
        Me.GcButtonCalculatorPoint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorPoint.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorPoint.Visible = False
        'GcButtonCalculator0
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
        Me.GcButtonCalculator0.TabIndex = 916
        Me.GcButtonCalculator0.TabStop = False
        Me.GcButtonCalculator0.Text = "0"
        Me.GcButtonCalculator0.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculator0.UseVisualStyleBackColor = True
        Me.GcButtonCalculator0.Visible = False
        'GcButtonCalculatorMminus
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
        Me.GcButtonCalculatorMminus.TabIndex = 915
        Me.GcButtonCalculatorMminus.TabStop = False
        Me.GcButtonCalculatorMminus.Text = "-"
        Me.GcButtonCalculatorMminus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorMminus.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorMminus.Visible = False
        'GcShapeHome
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
        Me.GcShapeHome.TabIndex = 930
        Me.GcShapeHome.TabStop = False
        Me.GcShapeHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeHome.UseVisualStyleBackColor = True
        'GcNum
        Me.GcNum.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNum.Fields.IntegerPart.MinDigits = 1
        Me.GcNum.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GcNum.HideSelection = False
        Me.GcNum.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.GcNum.Location = New System.Drawing.Point(328, 393)
        Me.GcNum.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.GcNum.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.GcNum.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.GcNum.Name = "GcNum"
        Me.GcShortcut1.SetShortcuts(Me.GcNum, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.OemMinus, System.Windows.Forms.Keys.Subtract, CType((((System.Windows.Forms.Keys.LButton Or System.Windows.Forms.Keys.MButton) _
                        Or System.Windows.Forms.Keys.Back) _
                        Or System.Windows.Forms.Keys.Control), System.Windows.Forms.Keys)}, New Object() {Me.GcNum, Me.GcNum, Me.GcNum, Me.GcNum}, New String() {"ShortcutClear", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.GcNum.ShowRecommendedValue = True
        Me.GcNum.Size = New System.Drawing.Size(200, 40)
        Me.GcNum.TabIndex = 914
        Me.GcNum.Visible = False
        'GcLM4
        Me.GcLM4.BackColor = System.Drawing.Color.White
        Me.GcLM4.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM4.Location = New System.Drawing.Point(779, 311)
        Me.GcLM4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM4.Name = "GcLM4"
        Me.GcLM4.Size = New System.Drawing.Size(84, 15)
        Me.GcLM4.TabIndex = 932
        Me.GcLM4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLM4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Middle
        'GcButtonPlayback
        Me.GcButtonPlayback.ActiveImage = CType(resources.GetObject("GcButtonPlayback.ActiveImage"), System.Drawing.Image)
        Me.GcButtonPlayback.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonPlayback.DisableImage = CType(resources.GetObject("GcButtonPlayback.DisableImage"), System.Drawing.Image)
        Me.GcButtonPlayback.Enabled = False
        Me.GcButtonPlayback.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonPlayback.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonPlayback.ForeColor = System.Drawing.Color.White
        Me.GcButtonPlayback.HoverImage = CType(resources.GetObject("GcButtonPlayback.HoverImage"), System.Drawing.Image)
        Me.GcButtonPlayback.Location = New System.Drawing.Point(173, 170)
        Me.GcButtonPlayback.Name = "GcButtonPlayback"
        Me.GcButtonPlayback.NormalImage = CType(resources.GetObject("GcButtonPlayback.NormalImage"), System.Drawing.Image)
        Me.GcButtonPlayback.PressedImage = CType(resources.GetObject("GcButtonPlayback.PressedImage"), System.Drawing.Image)
        Me.GcButtonPlayback.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonPlayback.TabIndex = 934
        Me.GcButtonPlayback.TabStop = False
        Me.GcButtonPlayback.Text = "きろくしたもんだい"
        Me.GcButtonPlayback.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonPlayback.UseVisualStyleBackColor = True
        'GcButtonRecord
        Me.GcButtonRecord.ActiveImage = CType(resources.GetObject("GcButtonRecord.ActiveImage"), System.Drawing.Image)
        Me.GcButtonRecord.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonRecord.DisableImage = CType(resources.GetObject("GcButtonRecord.DisableImage"), System.Drawing.Image)
        Me.GcButtonRecord.Enabled = False
        Me.GcButtonRecord.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonRecord.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonRecord.ForeColor = System.Drawing.Color.White
        Me.GcButtonRecord.HoverImage = CType(resources.GetObject("GcButtonRecord.HoverImage"), System.Drawing.Image)
        Me.GcButtonRecord.Location = New System.Drawing.Point(173, 125)
        Me.GcButtonRecord.Name = "GcButtonRecord"
        Me.GcButtonRecord.NormalImage = CType(resources.GetObject("GcButtonRecord.NormalImage"), System.Drawing.Image)
        Me.GcButtonRecord.PressedImage = CType(resources.GetObject("GcButtonRecord.PressedImage"), System.Drawing.Image)
        Me.GcButtonRecord.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonRecord.TabIndex = 933
        Me.GcButtonRecord.TabStop = False
        Me.GcButtonRecord.Text = "もんだいをきろくする"
        Me.GcButtonRecord.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonRecord.UseVisualStyleBackColor = True
        'fすうトレ百ます
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.GcButtonPlayback)
        Me.Controls.Add(Me.GcButtonRecord)
        Me.Controls.Add(Me.GcLM4)
        Me.Controls.Add(Me.GcShapeHome)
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
        Me.Controls.Add(Me.CounterLabel3)
        Me.Controls.Add(Me.CounterLabel2)
        Me.Controls.Add(Me.CounterLabel1)
        Me.Controls.Add(Me.MarkLabel3)
        Me.Controls.Add(Me.GcLline4)
        Me.Controls.Add(Me.GcLline3)
        Me.Controls.Add(Me.GcLline2)
        Me.Controls.Add(Me.GcLline1)
        Me.Controls.Add(Me.OutputPicture3)
        Me.Controls.Add(Me.OutputPicture2)
        Me.Controls.Add(Me.OutputPicture1)
        Me.Controls.Add(Me.GcLBTime)
        Me.Controls.Add(Me.GcLTime3)
        Me.Controls.Add(Me.GcLTime2)
        Me.Controls.Add(Me.GcLTime1)
        Me.Controls.Add(Me.MarkLabel2)
        Me.Controls.Add(Me.MarkLabel1)
        Me.Controls.Add(Me.WinLabel)
        Me.Controls.Add(Me.ValueLabel110)
        Me.Controls.Add(Me.ValueLabel109)
        Me.Controls.Add(Me.ValueLabel108)
        Me.Controls.Add(Me.ValueLabel107)
        Me.Controls.Add(Me.ValueLabel106)
        Me.Controls.Add(Me.ValueLabel105)
        Me.Controls.Add(Me.ValueLabel104)
        Me.Controls.Add(Me.ValueLabel103)
        Me.Controls.Add(Me.ValueLabel102)
        Me.Controls.Add(Me.ValueLabel101)
        Me.Controls.Add(Me.LetterLabel10)
        Me.Controls.Add(Me.ValueLabel100)
        Me.Controls.Add(Me.ValueLabel90)
        Me.Controls.Add(Me.ValueLabel80)
        Me.Controls.Add(Me.ValueLabel70)
        Me.Controls.Add(Me.ValueLabel60)
        Me.Controls.Add(Me.ValueLabel50)
        Me.Controls.Add(Me.ValueLabel40)
        Me.Controls.Add(Me.ValueLabel30)
        Me.Controls.Add(Me.ValueLabel20)
        Me.Controls.Add(Me.TimeLabel10)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.LabelGroup9)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.LabelGroup8)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.LabelGroup7)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.LabelGroup6)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.LabelGroup5)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.LabelGroup4)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.LabelGroup3)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.LabelGroup2)
        Me.Controls.Add(Me.ValueLabel19)
        Me.Controls.Add(Me.ValueLabel18)
        Me.Controls.Add(Me.ValueLabel17)
        Me.Controls.Add(Me.ValueLabel16)
        Me.Controls.Add(Me.ValueLabel15)
        Me.Controls.Add(Me.TimeLabel9)
        Me.Controls.Add(Me.TimeLabel8)
        Me.Controls.Add(Me.TimeLabel7)
        Me.Controls.Add(Me.TimeLabel6)
        Me.Controls.Add(Me.TimeLabel5)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.GcLabel15)
        Me.Controls.Add(Me.GcLTime)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.ValueLabel14)
        Me.Controls.Add(Me.ValueLabel13)
        Me.Controls.Add(Me.ValueLabel12)
        Me.Controls.Add(Me.ValueLabel11)
        Me.Controls.Add(Me.LetterLabel1)
        Me.Controls.Add(Me.TimeLabel4)
        Me.Controls.Add(Me.TimeLabel3)
        Me.Controls.Add(Me.TimeLabel2)
        Me.Controls.Add(Me.TimeLabel1)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.GcNum)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fすうトレ百ます"
        CType(Me.OutputPicture3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputPicture2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OutputPicture1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

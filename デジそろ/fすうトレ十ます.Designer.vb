<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class fすうトレ十ます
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fすうトレ十ます))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.AnswerCell10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandCell10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerCell9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerCell8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerCell7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerCell6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerCell5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandCell9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandCell8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandCell7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandCell6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandCell5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabel15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerCell4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerCell3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerCell2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.AnswerCell1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.LeftOperandCell = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandCell4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandCell3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandCell2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.OperandCell1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Lname = New System.Windows.Forms.Label()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.RecordBadge3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.RecordBadge2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.RecordBadge1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.BestTimeCaption = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.CrownBronze = New System.Windows.Forms.PictureBox()
        Me.CrownSilver = New System.Windows.Forms.PictureBox()
        Me.CrownGold = New System.Windows.Forms.PictureBox()
        Me.GcLBTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GoalText = New GrapeCity.Win.Buttons.GcLabel()
        Me.GoldCrownText = New GrapeCity.Win.Buttons.GcLabel()
        Me.ResultPanel = New GrapeCity.Win.Buttons.GcLabel()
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
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.NumberInput = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.NewRecordText = New GrapeCity.Win.Buttons.GcLabel()
        CType(Me.CrownBronze, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CrownSilver, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CrownGold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumberInput, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'AnswerCell10
        '
        Me.AnswerCell10.BackColor = System.Drawing.Color.White
        Me.AnswerCell10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerCell10.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerCell10.Location = New System.Drawing.Point(614, 154)
        Me.AnswerCell10.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerCell10.Name = "AnswerCell10"
        Me.AnswerCell10.Size = New System.Drawing.Size(30, 30)
        Me.AnswerCell10.TabIndex = 856
        Me.AnswerCell10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerCell10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'OperandCell10
        '
        Me.OperandCell10.BackColor = System.Drawing.Color.White
        Me.OperandCell10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OperandCell10.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.OperandCell10.Location = New System.Drawing.Point(614, 125)
        Me.OperandCell10.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandCell10.Name = "OperandCell10"
        Me.OperandCell10.Size = New System.Drawing.Size(30, 30)
        Me.OperandCell10.TabIndex = 855
        Me.OperandCell10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandCell10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerCell9
        '
        Me.AnswerCell9.BackColor = System.Drawing.Color.White
        Me.AnswerCell9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerCell9.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerCell9.Location = New System.Drawing.Point(585, 154)
        Me.AnswerCell9.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerCell9.Name = "AnswerCell9"
        Me.AnswerCell9.Size = New System.Drawing.Size(30, 30)
        Me.AnswerCell9.TabIndex = 774
        Me.AnswerCell9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerCell9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerCell8
        '
        Me.AnswerCell8.BackColor = System.Drawing.Color.White
        Me.AnswerCell8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerCell8.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerCell8.Location = New System.Drawing.Point(556, 154)
        Me.AnswerCell8.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerCell8.Name = "AnswerCell8"
        Me.AnswerCell8.Size = New System.Drawing.Size(30, 30)
        Me.AnswerCell8.TabIndex = 773
        Me.AnswerCell8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerCell8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerCell7
        '
        Me.AnswerCell7.BackColor = System.Drawing.Color.White
        Me.AnswerCell7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerCell7.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerCell7.Location = New System.Drawing.Point(527, 154)
        Me.AnswerCell7.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerCell7.Name = "AnswerCell7"
        Me.AnswerCell7.Size = New System.Drawing.Size(30, 30)
        Me.AnswerCell7.TabIndex = 772
        Me.AnswerCell7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerCell7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerCell6
        '
        Me.AnswerCell6.BackColor = System.Drawing.Color.White
        Me.AnswerCell6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerCell6.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerCell6.Location = New System.Drawing.Point(498, 154)
        Me.AnswerCell6.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerCell6.Name = "AnswerCell6"
        Me.AnswerCell6.Size = New System.Drawing.Size(30, 30)
        Me.AnswerCell6.TabIndex = 771
        Me.AnswerCell6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerCell6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerCell5
        '
        Me.AnswerCell5.BackColor = System.Drawing.Color.White
        Me.AnswerCell5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerCell5.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerCell5.Location = New System.Drawing.Point(469, 154)
        Me.AnswerCell5.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerCell5.Name = "AnswerCell5"
        Me.AnswerCell5.Size = New System.Drawing.Size(30, 30)
        Me.AnswerCell5.TabIndex = 770
        Me.AnswerCell5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerCell5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'OperandCell9
        '
        Me.OperandCell9.BackColor = System.Drawing.Color.White
        Me.OperandCell9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OperandCell9.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.OperandCell9.Location = New System.Drawing.Point(585, 125)
        Me.OperandCell9.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandCell9.Name = "OperandCell9"
        Me.OperandCell9.Size = New System.Drawing.Size(30, 30)
        Me.OperandCell9.TabIndex = 769
        Me.OperandCell9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandCell9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'OperandCell8
        '
        Me.OperandCell8.BackColor = System.Drawing.Color.White
        Me.OperandCell8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OperandCell8.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.OperandCell8.Location = New System.Drawing.Point(556, 125)
        Me.OperandCell8.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandCell8.Name = "OperandCell8"
        Me.OperandCell8.Size = New System.Drawing.Size(30, 30)
        Me.OperandCell8.TabIndex = 768
        Me.OperandCell8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandCell8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'OperandCell7
        '
        Me.OperandCell7.BackColor = System.Drawing.Color.White
        Me.OperandCell7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OperandCell7.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.OperandCell7.Location = New System.Drawing.Point(527, 125)
        Me.OperandCell7.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandCell7.Name = "OperandCell7"
        Me.OperandCell7.Size = New System.Drawing.Size(30, 30)
        Me.OperandCell7.TabIndex = 767
        Me.OperandCell7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandCell7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'OperandCell6
        '
        Me.OperandCell6.BackColor = System.Drawing.Color.White
        Me.OperandCell6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OperandCell6.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.OperandCell6.Location = New System.Drawing.Point(498, 125)
        Me.OperandCell6.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandCell6.Name = "OperandCell6"
        Me.OperandCell6.Size = New System.Drawing.Size(30, 30)
        Me.OperandCell6.TabIndex = 766
        Me.OperandCell6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandCell6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'OperandCell5
        '
        Me.OperandCell5.BackColor = System.Drawing.Color.White
        Me.OperandCell5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OperandCell5.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.OperandCell5.Location = New System.Drawing.Point(469, 125)
        Me.OperandCell5.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandCell5.Name = "OperandCell5"
        Me.OperandCell5.Size = New System.Drawing.Size(30, 30)
        Me.OperandCell5.TabIndex = 765
        Me.OperandCell5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandCell5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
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
        Me.GcButtonAgainB.TabIndex = 764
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
        Me.GcLabel15.TabIndex = 760
        Me.GcLabel15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLTime
        '
        Me.GcLTime.BackColor = System.Drawing.Color.White
        Me.GcLTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime.Location = New System.Drawing.Point(475, 484)
        Me.GcLTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime.Name = "GcLTime"
        Me.GcLTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime.TabIndex = 744
        Me.GcLTime.Text = "0.00秒"
        Me.GcLTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLabel2.TabIndex = 743
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerCell4
        '
        Me.AnswerCell4.BackColor = System.Drawing.Color.White
        Me.AnswerCell4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerCell4.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerCell4.Location = New System.Drawing.Point(440, 154)
        Me.AnswerCell4.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerCell4.Name = "AnswerCell4"
        Me.AnswerCell4.Size = New System.Drawing.Size(30, 30)
        Me.AnswerCell4.TabIndex = 742
        Me.AnswerCell4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerCell4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerCell3
        '
        Me.AnswerCell3.BackColor = System.Drawing.Color.White
        Me.AnswerCell3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerCell3.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerCell3.Location = New System.Drawing.Point(411, 154)
        Me.AnswerCell3.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerCell3.Name = "AnswerCell3"
        Me.AnswerCell3.Size = New System.Drawing.Size(30, 30)
        Me.AnswerCell3.TabIndex = 741
        Me.AnswerCell3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerCell3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerCell2
        '
        Me.AnswerCell2.BackColor = System.Drawing.Color.White
        Me.AnswerCell2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerCell2.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerCell2.Location = New System.Drawing.Point(382, 154)
        Me.AnswerCell2.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerCell2.Name = "AnswerCell2"
        Me.AnswerCell2.Size = New System.Drawing.Size(30, 30)
        Me.AnswerCell2.TabIndex = 740
        Me.AnswerCell2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerCell2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'AnswerCell1
        '
        Me.AnswerCell1.BackColor = System.Drawing.Color.White
        Me.AnswerCell1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AnswerCell1.Font = New System.Drawing.Font("soloburn", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AnswerCell1.Location = New System.Drawing.Point(353, 154)
        Me.AnswerCell1.Margin = New System.Windows.Forms.Padding(0)
        Me.AnswerCell1.Name = "AnswerCell1"
        Me.AnswerCell1.Size = New System.Drawing.Size(30, 30)
        Me.AnswerCell1.TabIndex = 739
        Me.AnswerCell1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.AnswerCell1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'LeftOperandCell
        '
        Me.LeftOperandCell.BackColor = System.Drawing.Color.White
        Me.LeftOperandCell.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LeftOperandCell.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.LeftOperandCell.Location = New System.Drawing.Point(324, 154)
        Me.LeftOperandCell.Margin = New System.Windows.Forms.Padding(0)
        Me.LeftOperandCell.Name = "LeftOperandCell"
        Me.LeftOperandCell.Size = New System.Drawing.Size(30, 30)
        Me.LeftOperandCell.TabIndex = 738
        Me.LeftOperandCell.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.LeftOperandCell.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'OperandCell4
        '
        Me.OperandCell4.BackColor = System.Drawing.Color.White
        Me.OperandCell4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OperandCell4.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.OperandCell4.Location = New System.Drawing.Point(440, 125)
        Me.OperandCell4.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandCell4.Name = "OperandCell4"
        Me.OperandCell4.Size = New System.Drawing.Size(30, 30)
        Me.OperandCell4.TabIndex = 737
        Me.OperandCell4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandCell4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'OperandCell3
        '
        Me.OperandCell3.BackColor = System.Drawing.Color.White
        Me.OperandCell3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OperandCell3.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.OperandCell3.Location = New System.Drawing.Point(411, 125)
        Me.OperandCell3.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandCell3.Name = "OperandCell3"
        Me.OperandCell3.Size = New System.Drawing.Size(30, 30)
        Me.OperandCell3.TabIndex = 736
        Me.OperandCell3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandCell3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'OperandCell2
        '
        Me.OperandCell2.BackColor = System.Drawing.Color.White
        Me.OperandCell2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OperandCell2.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.OperandCell2.Location = New System.Drawing.Point(382, 125)
        Me.OperandCell2.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandCell2.Name = "OperandCell2"
        Me.OperandCell2.Size = New System.Drawing.Size(30, 30)
        Me.OperandCell2.TabIndex = 735
        Me.OperandCell2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandCell2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'OperandCell1
        '
        Me.OperandCell1.BackColor = System.Drawing.Color.White
        Me.OperandCell1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OperandCell1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.OperandCell1.Location = New System.Drawing.Point(353, 125)
        Me.OperandCell1.Margin = New System.Windows.Forms.Padding(0)
        Me.OperandCell1.Name = "OperandCell1"
        Me.OperandCell1.Size = New System.Drawing.Size(30, 30)
        Me.OperandCell1.TabIndex = 734
        Me.OperandCell1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.OperandCell1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLabel1
        '
        Me.GcLabel1.BackColor = System.Drawing.Color.White
        Me.GcLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLabel1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(324, 125)
        Me.GcLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(30, 30)
        Me.GcLabel1.TabIndex = 733
        Me.GcLabel1.Text = "+"
        Me.GcLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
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
        Me.GcButtonStartB.TabIndex = 732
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
        Me.Lname.TabIndex = 730
        Me.Lname.Text = "十ます計算"
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.GcButtonEnd.TabIndex = 731
        Me.GcButtonEnd.TabStop = False
        Me.GcButtonEnd.Text = "おわる"
        Me.GcButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonEnd.UseVisualStyleBackColor = True
        '
        'RecordBadge3
        '
        Me.RecordBadge3.BackColor = System.Drawing.Color.Red
        Me.RecordBadge3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RecordBadge3.ForeColor = System.Drawing.Color.White
        Me.RecordBadge3.Location = New System.Drawing.Point(712, 275)
        Me.RecordBadge3.Margin = New System.Windows.Forms.Padding(0)
        Me.RecordBadge3.Name = "RecordBadge3"
        Me.RecordBadge3.Size = New System.Drawing.Size(45, 18)
        Me.RecordBadge3.TabIndex = 874
        Me.RecordBadge3.Text = "クリア"
        Me.RecordBadge3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.RecordBadge3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        Me.RecordBadge3.Visible = False
        '
        'RecordBadge2
        '
        Me.RecordBadge2.BackColor = System.Drawing.Color.Red
        Me.RecordBadge2.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RecordBadge2.ForeColor = System.Drawing.Color.White
        Me.RecordBadge2.Location = New System.Drawing.Point(712, 230)
        Me.RecordBadge2.Margin = New System.Windows.Forms.Padding(0)
        Me.RecordBadge2.Name = "RecordBadge2"
        Me.RecordBadge2.Size = New System.Drawing.Size(45, 18)
        Me.RecordBadge2.TabIndex = 873
        Me.RecordBadge2.Text = "クリア"
        Me.RecordBadge2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.RecordBadge2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        Me.RecordBadge2.Visible = False
        '
        'RecordBadge1
        '
        Me.RecordBadge1.BackColor = System.Drawing.Color.Red
        Me.RecordBadge1.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RecordBadge1.ForeColor = System.Drawing.Color.White
        Me.RecordBadge1.Location = New System.Drawing.Point(712, 185)
        Me.RecordBadge1.Margin = New System.Windows.Forms.Padding(0)
        Me.RecordBadge1.Name = "RecordBadge1"
        Me.RecordBadge1.Size = New System.Drawing.Size(45, 18)
        Me.RecordBadge1.TabIndex = 872
        Me.RecordBadge1.Text = "クリア"
        Me.RecordBadge1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.RecordBadge1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        Me.RecordBadge1.Visible = False
        '
        'BestTimeCaption
        '
        Me.BestTimeCaption.BackColor = System.Drawing.Color.White
        Me.BestTimeCaption.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BestTimeCaption.Location = New System.Drawing.Point(688, 311)
        Me.BestTimeCaption.Margin = New System.Windows.Forms.Padding(0)
        Me.BestTimeCaption.Name = "BestTimeCaption"
        Me.BestTimeCaption.Size = New System.Drawing.Size(84, 15)
        Me.BestTimeCaption.TabIndex = 871
        Me.BestTimeCaption.Text = "さいこうタイム"
        Me.BestTimeCaption.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.BestTimeCaption.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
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
        Me.GcLline4.TabIndex = 870
        Me.GcLline4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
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
        Me.GcLline3.TabIndex = 869
        Me.GcLline3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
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
        Me.GcLline2.TabIndex = 868
        Me.GcLline2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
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
        Me.GcLline1.TabIndex = 867
        Me.GcLline1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLline1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'CrownBronze
        '
        Me.CrownBronze.Image = My.Resources.Resources.王冠小_銅
        Me.CrownBronze.Location = New System.Drawing.Point(680, 268)
        Me.CrownBronze.Name = "CrownBronze"
        Me.CrownBronze.Size = New System.Drawing.Size(30, 30)
        Me.CrownBronze.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CrownBronze.TabIndex = 866
        Me.CrownBronze.TabStop = False
        '
        'CrownSilver
        '
        Me.CrownSilver.Image = My.Resources.Resources.王冠小_銀
        Me.CrownSilver.Location = New System.Drawing.Point(680, 223)
        Me.CrownSilver.Name = "CrownSilver"
        Me.CrownSilver.Size = New System.Drawing.Size(30, 30)
        Me.CrownSilver.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CrownSilver.TabIndex = 865
        Me.CrownSilver.TabStop = False
        '
        'CrownGold
        '
        Me.CrownGold.Image = My.Resources.Resources.王冠小_金
        Me.CrownGold.Location = New System.Drawing.Point(680, 178)
        Me.CrownGold.Name = "CrownGold"
        Me.CrownGold.Size = New System.Drawing.Size(30, 30)
        Me.CrownGold.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CrownGold.TabIndex = 864
        Me.CrownGold.TabStop = False
        '
        'GcLBTime
        '
        Me.GcLBTime.BackColor = System.Drawing.Color.White
        Me.GcLBTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLBTime.Location = New System.Drawing.Point(695, 323)
        Me.GcLBTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLBTime.Name = "GcLBTime"
        Me.GcLBTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLBTime.TabIndex = 863
        Me.GcLBTime.Text = "0.00秒"
        Me.GcLBTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLTime3.TabIndex = 862
        Me.GcLTime3.Text = "0.00秒"
        Me.GcLTime3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLTime2.TabIndex = 861
        Me.GcLTime2.Text = "0.00秒"
        Me.GcLTime2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLTime1.TabIndex = 860
        Me.GcLTime1.Text = "0.00秒"
        Me.GcLTime1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLTime1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GoalText
        '
        Me.GoalText.BackColor = System.Drawing.Color.White
        Me.GoalText.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GoalText.Location = New System.Drawing.Point(674, 151)
        Me.GoalText.Margin = New System.Windows.Forms.Padding(0)
        Me.GoalText.Name = "GoalText"
        Me.GoalText.Size = New System.Drawing.Size(189, 20)
        Me.GoalText.TabIndex = 859
        Me.GoalText.Text = "かくとくをめざそう"
        Me.GoalText.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GoalText.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GoldCrownText
        '
        Me.GoldCrownText.BackColor = System.Drawing.Color.White
        Me.GoldCrownText.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GoldCrownText.Location = New System.Drawing.Point(674, 132)
        Me.GoldCrownText.Margin = New System.Windows.Forms.Padding(0)
        Me.GoldCrownText.Name = "GoldCrownText"
        Me.GoldCrownText.Size = New System.Drawing.Size(189, 20)
        Me.GoldCrownText.TabIndex = 858
        Me.GoldCrownText.Text = "きんのおうかん"
        Me.GoldCrownText.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GoldCrownText.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'ResultPanel
        '
        Me.ResultPanel.BackColor = System.Drawing.Color.White
        Me.ResultPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ResultPanel.Font = New System.Drawing.Font("メイリオ", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ResultPanel.Location = New System.Drawing.Point(670, 125)
        Me.ResultPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ResultPanel.Name = "ResultPanel"
        Me.ResultPanel.Size = New System.Drawing.Size(200, 240)
        Me.ResultPanel.TabIndex = 857
        Me.ResultPanel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.ResultPanel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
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
        Me.GcButtonCalculatorDel.TabIndex = 889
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
        Me.GcButtonDecide.TabIndex = 888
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
        Me.GcButtonCalculator.TabIndex = 887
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
        Me.GcButtonCalculator9.TabIndex = 886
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
        Me.GcButtonCalculator8.TabIndex = 885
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
        Me.GcButtonCalculator7.TabIndex = 884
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
        Me.GcButtonCalculator6.TabIndex = 883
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
        Me.GcButtonCalculator5.TabIndex = 882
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
        Me.GcButtonCalculator4.TabIndex = 881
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
        Me.GcButtonCalculator3.TabIndex = 880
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
        Me.GcButtonCalculator2.TabIndex = 879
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
        Me.GcButtonCalculator1.TabIndex = 878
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
        Me.GcButtonCalculatorPoint.TabIndex = 877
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
        Me.GcButtonCalculator0.TabIndex = 876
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
        Me.GcButtonCalculatorMminus.TabIndex = 875
        Me.GcButtonCalculatorMminus.TabStop = False
        Me.GcButtonCalculatorMminus.Text = "-"
        Me.GcButtonCalculatorMminus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorMminus.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorMminus.Visible = False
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
        Me.GcShapeHome.TabIndex = 915
        Me.GcShapeHome.TabStop = False
        Me.GcShapeHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeHome.UseVisualStyleBackColor = True
        '
        'GcShortcut1
        '
        '
        'NumberInput
        '
        Me.NumberInput.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.NumberInput.Fields.IntegerPart.MinDigits = 1
        Me.NumberInput.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.NumberInput.HideSelection = False
        Me.NumberInput.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.NumberInput.Location = New System.Drawing.Point(328, 137)
        Me.NumberInput.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.NumberInput.MaxValue = New Decimal(New Integer() {99, 0, 0, 0})
        Me.NumberInput.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.NumberInput.Name = "NumberInput"
        Me.GcShortcut1.SetShortcuts(Me.NumberInput, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.OemMinus, System.Windows.Forms.Keys.Subtract, CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Enter), System.Windows.Forms.Keys)}, New Object() {Me.NumberInput, Me.NumberInput, Me.NumberInput, Me.NumberInput}, New String() {"ShortcutClear", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.NumberInput.ShowRecommendedValue = True
        Me.NumberInput.Size = New System.Drawing.Size(200, 40)
        Me.NumberInput.TabIndex = 914
        Me.NumberInput.Visible = False
        '
        'NewRecordText
        '
        Me.NewRecordText.BackColor = System.Drawing.Color.White
        Me.NewRecordText.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NewRecordText.Location = New System.Drawing.Point(779, 311)
        Me.NewRecordText.Margin = New System.Windows.Forms.Padding(0)
        Me.NewRecordText.Name = "NewRecordText"
        Me.NewRecordText.Size = New System.Drawing.Size(84, 15)
        Me.NewRecordText.TabIndex = 932
        Me.NewRecordText.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.NewRecordText.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'fすうトレ十ます
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.NewRecordText)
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
        Me.Controls.Add(Me.RecordBadge3)
        Me.Controls.Add(Me.RecordBadge2)
        Me.Controls.Add(Me.RecordBadge1)
        Me.Controls.Add(Me.BestTimeCaption)
        Me.Controls.Add(Me.GcLline4)
        Me.Controls.Add(Me.GcLline3)
        Me.Controls.Add(Me.GcLline2)
        Me.Controls.Add(Me.GcLline1)
        Me.Controls.Add(Me.CrownBronze)
        Me.Controls.Add(Me.CrownSilver)
        Me.Controls.Add(Me.CrownGold)
        Me.Controls.Add(Me.GcLBTime)
        Me.Controls.Add(Me.GcLTime3)
        Me.Controls.Add(Me.GcLTime2)
        Me.Controls.Add(Me.GcLTime1)
        Me.Controls.Add(Me.GoalText)
        Me.Controls.Add(Me.GoldCrownText)
        Me.Controls.Add(Me.ResultPanel)
        Me.Controls.Add(Me.AnswerCell10)
        Me.Controls.Add(Me.OperandCell10)
        Me.Controls.Add(Me.AnswerCell9)
        Me.Controls.Add(Me.AnswerCell8)
        Me.Controls.Add(Me.AnswerCell7)
        Me.Controls.Add(Me.AnswerCell6)
        Me.Controls.Add(Me.AnswerCell5)
        Me.Controls.Add(Me.OperandCell9)
        Me.Controls.Add(Me.OperandCell8)
        Me.Controls.Add(Me.OperandCell7)
        Me.Controls.Add(Me.OperandCell6)
        Me.Controls.Add(Me.OperandCell5)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.GcLabel15)
        Me.Controls.Add(Me.GcLTime)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.AnswerCell4)
        Me.Controls.Add(Me.AnswerCell3)
        Me.Controls.Add(Me.AnswerCell2)
        Me.Controls.Add(Me.AnswerCell1)
        Me.Controls.Add(Me.LeftOperandCell)
        Me.Controls.Add(Me.OperandCell4)
        Me.Controls.Add(Me.OperandCell3)
        Me.Controls.Add(Me.OperandCell2)
        Me.Controls.Add(Me.OperandCell1)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.NumberInput)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fすうトレ十ます"
        CType(Me.CrownBronze, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CrownSilver, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CrownGold, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumberInput, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents AnswerCell10 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents OperandCell10 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerCell9 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerCell8 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerCell7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerCell6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerCell5 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents OperandCell9 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents OperandCell8 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents OperandCell7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents OperandCell6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents OperandCell5 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonAgainB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabel15 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerCell4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerCell3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerCell2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents AnswerCell1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents LeftOperandCell As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents OperandCell4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents OperandCell3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents OperandCell2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents OperandCell1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonStartB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Lname As System.Windows.Forms.Label
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents RecordBadge3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents RecordBadge2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents RecordBadge1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents BestTimeCaption As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents CrownBronze As System.Windows.Forms.PictureBox
    Friend WithEvents CrownSilver As System.Windows.Forms.PictureBox
    Friend WithEvents CrownGold As System.Windows.Forms.PictureBox
    Friend WithEvents GcLBTime As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GoalText As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GoldCrownText As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ResultPanel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonCalculatorDel As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonDecide As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator9 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator8 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator7 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator6 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator5 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator4 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator3 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator2 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator1 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculatorPoint As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculator0 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonCalculatorMminus As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeHome As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Public WithEvents NumberInput As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents NewRecordText As GrapeCity.Win.Buttons.GcLabel

End Class

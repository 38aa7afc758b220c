<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fすうトレたりないかず
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fすうトレたりないかず))
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL10 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL9 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL8 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL7 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL6 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL5 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL19 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL18 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL17 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL16 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL15 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL14 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL13 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL12 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Lname = New System.Windows.Forms.Label()
        Me.GcNum = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcLC3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLC2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLC1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLM3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLline1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.PicOu3 = New System.Windows.Forms.PictureBox()
        Me.PicOu2 = New System.Windows.Forms.PictureBox()
        Me.PicOu1 = New System.Windows.Forms.PictureBox()
        Me.GcLBTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLM2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLM1 = New GrapeCity.Win.Buttons.GcLabel()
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
        Me.GcButtonneNextQ = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabelBatu = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMaru = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShapeHome = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.GcLM4 = New GrapeCity.Win.Buttons.GcLabel()
        CType(Me.GcNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.GcButtonAgainB.TabIndex = 460
        Me.GcButtonAgainB.TabStop = False
        Me.GcButtonAgainB.Text = "もういちど"
        Me.GcButtonAgainB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainB.UseVisualStyleBackColor = True
        Me.GcButtonAgainB.Visible = False
        '
        'GcLabel
        '
        Me.GcLabel.BackColor = System.Drawing.Color.White
        Me.GcLabel.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel.Location = New System.Drawing.Point(111, 101)
        Me.GcLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel.Name = "GcLabel"
        Me.GcLabel.Size = New System.Drawing.Size(738, 20)
        Me.GcLabel.TabIndex = 456
        Me.GcLabel.Text = "50もんちゅう　00もんめ"
        Me.GcLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLTime
        '
        Me.GcLTime.BackColor = System.Drawing.Color.White
        Me.GcLTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime.Location = New System.Drawing.Point(475, 484)
        Me.GcLTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime.Name = "GcLTime"
        Me.GcLTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime.TabIndex = 440
        Me.GcLTime.Text = "0.00秒"
        Me.GcLTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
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
        Me.GcLabel2.TabIndex = 439
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL10
        '
        Me.GcL10.BackColor = System.Drawing.Color.White
        Me.GcL10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL10.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL10.Location = New System.Drawing.Point(576, 194)
        Me.GcL10.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL10.Name = "GcL10"
        Me.GcL10.Size = New System.Drawing.Size(70, 70)
        Me.GcL10.TabIndex = 423
        Me.GcL10.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL10.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL9
        '
        Me.GcL9.BackColor = System.Drawing.Color.White
        Me.GcL9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL9.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL9.Location = New System.Drawing.Point(507, 194)
        Me.GcL9.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL9.Name = "GcL9"
        Me.GcL9.Size = New System.Drawing.Size(70, 70)
        Me.GcL9.TabIndex = 422
        Me.GcL9.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL9.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL8
        '
        Me.GcL8.BackColor = System.Drawing.Color.White
        Me.GcL8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL8.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL8.Location = New System.Drawing.Point(438, 194)
        Me.GcL8.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL8.Name = "GcL8"
        Me.GcL8.Size = New System.Drawing.Size(70, 70)
        Me.GcL8.TabIndex = 421
        Me.GcL8.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL8.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL7
        '
        Me.GcL7.BackColor = System.Drawing.Color.White
        Me.GcL7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL7.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL7.Location = New System.Drawing.Point(369, 194)
        Me.GcL7.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL7.Name = "GcL7"
        Me.GcL7.Size = New System.Drawing.Size(70, 70)
        Me.GcL7.TabIndex = 420
        Me.GcL7.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL7.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL6
        '
        Me.GcL6.BackColor = System.Drawing.Color.White
        Me.GcL6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL6.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL6.Location = New System.Drawing.Point(300, 194)
        Me.GcL6.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL6.Name = "GcL6"
        Me.GcL6.Size = New System.Drawing.Size(70, 70)
        Me.GcL6.TabIndex = 419
        Me.GcL6.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL6.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL5
        '
        Me.GcL5.BackColor = System.Drawing.Color.White
        Me.GcL5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL5.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL5.Location = New System.Drawing.Point(576, 125)
        Me.GcL5.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL5.Name = "GcL5"
        Me.GcL5.Size = New System.Drawing.Size(70, 70)
        Me.GcL5.TabIndex = 418
        Me.GcL5.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL5.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL4
        '
        Me.GcL4.BackColor = System.Drawing.Color.White
        Me.GcL4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL4.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL4.Location = New System.Drawing.Point(507, 125)
        Me.GcL4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL4.Name = "GcL4"
        Me.GcL4.Size = New System.Drawing.Size(70, 70)
        Me.GcL4.TabIndex = 417
        Me.GcL4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL3
        '
        Me.GcL3.BackColor = System.Drawing.Color.White
        Me.GcL3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL3.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL3.Location = New System.Drawing.Point(438, 125)
        Me.GcL3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL3.Name = "GcL3"
        Me.GcL3.Size = New System.Drawing.Size(70, 70)
        Me.GcL3.TabIndex = 416
        Me.GcL3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL2
        '
        Me.GcL2.BackColor = System.Drawing.Color.White
        Me.GcL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL2.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL2.Location = New System.Drawing.Point(369, 125)
        Me.GcL2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL2.Name = "GcL2"
        Me.GcL2.Size = New System.Drawing.Size(70, 70)
        Me.GcL2.TabIndex = 415
        Me.GcL2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL1
        '
        Me.GcL1.BackColor = System.Drawing.Color.White
        Me.GcL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL1.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL1.Location = New System.Drawing.Point(300, 125)
        Me.GcL1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL1.Name = "GcL1"
        Me.GcL1.Size = New System.Drawing.Size(70, 70)
        Me.GcL1.TabIndex = 414
        Me.GcL1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL19
        '
        Me.GcL19.BackColor = System.Drawing.Color.White
        Me.GcL19.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL19.Location = New System.Drawing.Point(507, 332)
        Me.GcL19.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL19.Name = "GcL19"
        Me.GcL19.Size = New System.Drawing.Size(70, 70)
        Me.GcL19.TabIndex = 432
        Me.GcL19.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL19.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL18
        '
        Me.GcL18.BackColor = System.Drawing.Color.White
        Me.GcL18.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL18.Location = New System.Drawing.Point(438, 332)
        Me.GcL18.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL18.Name = "GcL18"
        Me.GcL18.Size = New System.Drawing.Size(70, 70)
        Me.GcL18.TabIndex = 431
        Me.GcL18.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL18.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL17
        '
        Me.GcL17.BackColor = System.Drawing.Color.White
        Me.GcL17.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL17.Location = New System.Drawing.Point(369, 332)
        Me.GcL17.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL17.Name = "GcL17"
        Me.GcL17.Size = New System.Drawing.Size(70, 70)
        Me.GcL17.TabIndex = 430
        Me.GcL17.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL17.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL16
        '
        Me.GcL16.BackColor = System.Drawing.Color.White
        Me.GcL16.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL16.Location = New System.Drawing.Point(300, 332)
        Me.GcL16.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL16.Name = "GcL16"
        Me.GcL16.Size = New System.Drawing.Size(70, 70)
        Me.GcL16.TabIndex = 429
        Me.GcL16.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL16.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL15
        '
        Me.GcL15.BackColor = System.Drawing.Color.White
        Me.GcL15.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL15.Location = New System.Drawing.Point(576, 263)
        Me.GcL15.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL15.Name = "GcL15"
        Me.GcL15.Size = New System.Drawing.Size(70, 70)
        Me.GcL15.TabIndex = 428
        Me.GcL15.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL15.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL14
        '
        Me.GcL14.BackColor = System.Drawing.Color.White
        Me.GcL14.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL14.Location = New System.Drawing.Point(507, 263)
        Me.GcL14.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL14.Name = "GcL14"
        Me.GcL14.Size = New System.Drawing.Size(70, 70)
        Me.GcL14.TabIndex = 427
        Me.GcL14.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL14.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL13
        '
        Me.GcL13.BackColor = System.Drawing.Color.White
        Me.GcL13.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL13.Location = New System.Drawing.Point(438, 263)
        Me.GcL13.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL13.Name = "GcL13"
        Me.GcL13.Size = New System.Drawing.Size(70, 70)
        Me.GcL13.TabIndex = 426
        Me.GcL13.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL13.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL12
        '
        Me.GcL12.BackColor = System.Drawing.Color.White
        Me.GcL12.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL12.Location = New System.Drawing.Point(369, 263)
        Me.GcL12.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL12.Name = "GcL12"
        Me.GcL12.Size = New System.Drawing.Size(70, 70)
        Me.GcL12.TabIndex = 425
        Me.GcL12.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL12.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcL11
        '
        Me.GcL11.BackColor = System.Drawing.Color.White
        Me.GcL11.Font = New System.Drawing.Font("ＭＳ ゴシック", 35.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL11.Location = New System.Drawing.Point(300, 263)
        Me.GcL11.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL11.Name = "GcL11"
        Me.GcL11.Size = New System.Drawing.Size(70, 70)
        Me.GcL11.TabIndex = 424
        Me.GcL11.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcL11.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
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
        Me.GcButtonStartB.TabIndex = 413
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
        Me.GcButtonEnd.TabIndex = 412
        Me.GcButtonEnd.TabStop = False
        Me.GcButtonEnd.Text = "おわる"
        Me.GcButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonEnd.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'Lname
        '
        Me.Lname.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Lname.ForeColor = System.Drawing.Color.Black
        Me.Lname.Location = New System.Drawing.Point(0, 53)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(960, 35)
        Me.Lname.TabIndex = 893
        Me.Lname.Text = "たりない●のかずは？"
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GcNum
        '
        Me.GcNum.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNum.Fields.IntegerPart.MinDigits = 1
        Me.GcNum.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GcNum.HideSelection = False
        Me.GcNum.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.GcNum.Location = New System.Drawing.Point(670, 388)
        Me.GcNum.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.GcNum.MaxMinBehavior = GrapeCity.Win.Editors.MaxMinBehavior.Constrain
        Me.GcNum.MaxValue = New Decimal(New Integer() {9, 0, 0, 0})
        Me.GcNum.MinValue = New Decimal(New Integer() {99, 0, 0, -2147483648})
        Me.GcNum.Name = "GcNum"
        Me.GcShortcut1.SetShortcuts(Me.GcNum, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.F2, System.Windows.Forms.Keys.Subtract, System.Windows.Forms.Keys.OemMinus, System.Windows.Forms.Keys.Enter Or System.Windows.Forms.Keys.Control}, New Object() {Me.GcNum, Me.GcNum, Me.GcNum, Me.GcNum}, New String() {"SetZero", "SwitchSign", "SwitchSign", "ApplyRecommendedValue"}))
        Me.GcNum.ShowRecommendedValue = True
        Me.GcNum.Size = New System.Drawing.Size(200, 40)
        Me.GcNum.TabIndex = 913
        Me.GcNum.Visible = False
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
        Me.GcLC3.TabIndex = 931
        Me.GcLC3.Text = "クリア"
        Me.GcLC3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLC3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        Me.GcLC3.Visible = False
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
        Me.GcLC2.TabIndex = 930
        Me.GcLC2.Text = "クリア"
        Me.GcLC2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLC2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        Me.GcLC2.Visible = False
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
        Me.GcLC1.TabIndex = 929
        Me.GcLC1.Text = "クリア"
        Me.GcLC1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLC1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        Me.GcLC1.Visible = False
        '
        'GcLM3
        '
        Me.GcLM3.BackColor = System.Drawing.Color.White
        Me.GcLM3.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM3.Location = New System.Drawing.Point(688, 311)
        Me.GcLM3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM3.Name = "GcLM3"
        Me.GcLM3.Size = New System.Drawing.Size(84, 15)
        Me.GcLM3.TabIndex = 928
        Me.GcLM3.Text = "さいこうタイム"
        Me.GcLM3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLM3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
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
        Me.GcLline4.TabIndex = 927
        Me.GcLline4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLline4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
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
        Me.GcLline3.TabIndex = 926
        Me.GcLline3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLline3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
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
        Me.GcLline2.TabIndex = 925
        Me.GcLline2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLline2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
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
        Me.GcLline1.TabIndex = 924
        Me.GcLline1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLline1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'PicOu3
        '
        Me.PicOu3.Image = My.Resources.Resources.王冠小_銅
        Me.PicOu3.Location = New System.Drawing.Point(680, 268)
        Me.PicOu3.Name = "PicOu3"
        Me.PicOu3.Size = New System.Drawing.Size(30, 30)
        Me.PicOu3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu3.TabIndex = 923
        Me.PicOu3.TabStop = False
        '
        'PicOu2
        '
        Me.PicOu2.Image = My.Resources.Resources.王冠小_銀
        Me.PicOu2.Location = New System.Drawing.Point(680, 223)
        Me.PicOu2.Name = "PicOu2"
        Me.PicOu2.Size = New System.Drawing.Size(30, 30)
        Me.PicOu2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu2.TabIndex = 922
        Me.PicOu2.TabStop = False
        '
        'PicOu1
        '
        Me.PicOu1.Image = My.Resources.Resources.王冠小_金
        Me.PicOu1.Location = New System.Drawing.Point(680, 178)
        Me.PicOu1.Name = "PicOu1"
        Me.PicOu1.Size = New System.Drawing.Size(30, 30)
        Me.PicOu1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu1.TabIndex = 921
        Me.PicOu1.TabStop = False
        '
        'GcLBTime
        '
        Me.GcLBTime.BackColor = System.Drawing.Color.White
        Me.GcLBTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLBTime.Location = New System.Drawing.Point(695, 323)
        Me.GcLBTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLBTime.Name = "GcLBTime"
        Me.GcLBTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLBTime.TabIndex = 920
        Me.GcLBTime.Text = "0.00秒"
        Me.GcLBTime.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLBTime.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLTime3
        '
        Me.GcLTime3.BackColor = System.Drawing.Color.White
        Me.GcLTime3.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime3.Location = New System.Drawing.Point(695, 268)
        Me.GcLTime3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime3.Name = "GcLTime3"
        Me.GcLTime3.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime3.TabIndex = 919
        Me.GcLTime3.Text = "0.00秒"
        Me.GcLTime3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLTime2
        '
        Me.GcLTime2.BackColor = System.Drawing.Color.White
        Me.GcLTime2.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime2.Location = New System.Drawing.Point(695, 223)
        Me.GcLTime2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime2.Name = "GcLTime2"
        Me.GcLTime2.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime2.TabIndex = 918
        Me.GcLTime2.Text = "0.00秒"
        Me.GcLTime2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLTime1
        '
        Me.GcLTime1.BackColor = System.Drawing.Color.White
        Me.GcLTime1.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime1.Location = New System.Drawing.Point(695, 178)
        Me.GcLTime1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime1.Name = "GcLTime1"
        Me.GcLTime1.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime1.TabIndex = 917
        Me.GcLTime1.Text = "0.00秒"
        Me.GcLTime1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLM2
        '
        Me.GcLM2.BackColor = System.Drawing.Color.White
        Me.GcLM2.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM2.Location = New System.Drawing.Point(674, 151)
        Me.GcLM2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM2.Name = "GcLM2"
        Me.GcLM2.Size = New System.Drawing.Size(189, 20)
        Me.GcLM2.TabIndex = 916
        Me.GcLM2.Text = "かくとくをめざそう"
        Me.GcLM2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLM2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLM1
        '
        Me.GcLM1.BackColor = System.Drawing.Color.White
        Me.GcLM1.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM1.Location = New System.Drawing.Point(674, 132)
        Me.GcLM1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM1.Name = "GcLM1"
        Me.GcLM1.Size = New System.Drawing.Size(189, 20)
        Me.GcLM1.TabIndex = 915
        Me.GcLM1.Text = "きんのおうかん"
        Me.GcLM1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLM1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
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
        Me.GcLW.TabIndex = 914
        Me.GcLW.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLW.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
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
        Me.GcButtonCalculatorDel.TabIndex = 946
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
        Me.GcButtonDecide.TabIndex = 945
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
        Me.GcButtonCalculator.TabIndex = 944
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
        Me.GcButtonCalculator9.TabIndex = 943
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
        Me.GcButtonCalculator8.TabIndex = 942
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
        Me.GcButtonCalculator7.TabIndex = 941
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
        Me.GcButtonCalculator6.TabIndex = 940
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
        Me.GcButtonCalculator5.TabIndex = 939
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
        Me.GcButtonCalculator4.TabIndex = 938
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
        Me.GcButtonCalculator3.TabIndex = 937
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
        Me.GcButtonCalculator2.TabIndex = 936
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
        Me.GcButtonCalculator1.TabIndex = 935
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
        Me.GcButtonCalculatorPoint.TabIndex = 934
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
        Me.GcButtonCalculator0.TabIndex = 933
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
        Me.GcButtonCalculatorMminus.TabIndex = 932
        Me.GcButtonCalculatorMminus.TabStop = False
        Me.GcButtonCalculatorMminus.Text = "-"
        Me.GcButtonCalculatorMminus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorMminus.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorMminus.Visible = False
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
        Me.GcButtonneNextQ.Location = New System.Drawing.Point(672, 337)
        Me.GcButtonneNextQ.Name = "GcButtonneNextQ"
        Me.GcButtonneNextQ.NormalImage = CType(resources.GetObject("GcButtonneNextQ.NormalImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.PressedImage = CType(resources.GetObject("GcButtonneNextQ.PressedImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonneNextQ.TabIndex = 947
        Me.GcButtonneNextQ.TabStop = False
        Me.GcButtonneNextQ.Text = "つぎのもんだい"
        Me.GcButtonneNextQ.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonneNextQ.UseVisualStyleBackColor = True
        Me.GcButtonneNextQ.Visible = False
        '
        'GcLabelBatu
        '
        Me.GcLabelBatu.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelBatu.Image = My.Resources.Resources.バツ
        Me.GcLabelBatu.Location = New System.Drawing.Point(674, 392)
        Me.GcLabelBatu.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelBatu.Name = "GcLabelBatu"
        Me.GcLabelBatu.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelBatu.TabIndex = 949
        Me.GcLabelBatu.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabelBatu.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        Me.GcLabelBatu.Visible = False
        '
        'GcLabelMaru
        '
        Me.GcLabelMaru.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelMaru.Image = My.Resources.Resources.マル
        Me.GcLabelMaru.Location = New System.Drawing.Point(674, 394)
        Me.GcLabelMaru.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMaru.Name = "GcLabelMaru"
        Me.GcLabelMaru.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelMaru.TabIndex = 948
        Me.GcLabelMaru.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLabelMaru.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        Me.GcLabelMaru.Visible = False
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
        Me.GcShapeHome.TabIndex = 950
        Me.GcShapeHome.TabStop = False
        Me.GcShapeHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeHome.UseVisualStyleBackColor = True
        '
        'GcShortcut1
        '
        '
        'GcLM4
        '
        Me.GcLM4.BackColor = System.Drawing.Color.White
        Me.GcLM4.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM4.Location = New System.Drawing.Point(779, 311)
        Me.GcLM4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM4.Name = "GcLM4"
        Me.GcLM4.Size = New System.Drawing.Size(84, 15)
        Me.GcLM4.TabIndex = 951
        Me.GcLM4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Right
        Me.GcLM4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'fすうトレたりないかず
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.GcLM4)
        Me.Controls.Add(Me.GcShapeHome)
        Me.Controls.Add(Me.GcLabelBatu)
        Me.Controls.Add(Me.GcLabelMaru)
        Me.Controls.Add(Me.GcButtonneNextQ)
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
        Me.Controls.Add(Me.GcLC3)
        Me.Controls.Add(Me.GcLC2)
        Me.Controls.Add(Me.GcLC1)
        Me.Controls.Add(Me.GcLM3)
        Me.Controls.Add(Me.GcLline4)
        Me.Controls.Add(Me.GcLline3)
        Me.Controls.Add(Me.GcLline2)
        Me.Controls.Add(Me.GcLline1)
        Me.Controls.Add(Me.PicOu3)
        Me.Controls.Add(Me.PicOu2)
        Me.Controls.Add(Me.PicOu1)
        Me.Controls.Add(Me.GcLBTime)
        Me.Controls.Add(Me.GcLTime3)
        Me.Controls.Add(Me.GcLTime2)
        Me.Controls.Add(Me.GcLTime1)
        Me.Controls.Add(Me.GcLM2)
        Me.Controls.Add(Me.GcLM1)
        Me.Controls.Add(Me.GcLW)
        Me.Controls.Add(Me.GcNum)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.GcLabel)
        Me.Controls.Add(Me.GcLTime)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcL10)
        Me.Controls.Add(Me.GcL9)
        Me.Controls.Add(Me.GcL8)
        Me.Controls.Add(Me.GcL7)
        Me.Controls.Add(Me.GcL6)
        Me.Controls.Add(Me.GcL5)
        Me.Controls.Add(Me.GcL4)
        Me.Controls.Add(Me.GcL3)
        Me.Controls.Add(Me.GcL2)
        Me.Controls.Add(Me.GcL1)
        Me.Controls.Add(Me.GcL19)
        Me.Controls.Add(Me.GcL18)
        Me.Controls.Add(Me.GcL17)
        Me.Controls.Add(Me.GcL16)
        Me.Controls.Add(Me.GcL15)
        Me.Controls.Add(Me.GcL14)
        Me.Controls.Add(Me.GcL13)
        Me.Controls.Add(Me.GcL12)
        Me.Controls.Add(Me.GcL11)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fすうトレたりないかず"
        CType(Me.GcNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GcButtonAgainB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL10 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL9 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL8 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL5 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL19 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL18 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL17 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL16 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL15 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL14 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL13 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL12 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL11 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonStartB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Lname As System.Windows.Forms.Label
    Public WithEvents GcNum As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcLC3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLC2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLC1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLM3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLline1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents PicOu3 As System.Windows.Forms.PictureBox
    Friend WithEvents PicOu2 As System.Windows.Forms.PictureBox
    Friend WithEvents PicOu1 As System.Windows.Forms.PictureBox
    Friend WithEvents GcLBTime As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLM2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLM1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLW As GrapeCity.Win.Buttons.GcLabel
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
    Friend WithEvents GcButtonneNextQ As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabelBatu As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelMaru As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcShapeHome As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents GcLM4 As GrapeCity.Win.Buttons.GcLabel
End Class

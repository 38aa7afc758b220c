<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim GcButtonCalculatorDel As GrapeCity.Win.Buttons.GcShapeButton
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.GcLabelAnswer = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcNumAnswer = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcNum = New GrapeCity.Win.Editors.GcNumber(Me.components)
        Me.GcLabelMsg = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonAgainL = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonGrade = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabelBatu = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabelMaru = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonModel = New GrapeCity.Win.Buttons.GcShapeButton()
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
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonneNextQ = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonDecideB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShapeHome = New GrapeCity.Win.Buttons.GcShapeButton()
        GcButtonCalculatorDel = New GrapeCity.Win.Buttons.GcShapeButton()
        CType(Me.GcNumAnswer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GcNum, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GcButtonCalculatorDel
        '
        GcButtonCalculatorDel.ActiveImage = CType(resources.GetObject("GcButtonCalculatorDel.ActiveImage"), System.Drawing.Image)
        GcButtonCalculatorDel.Cursor = System.Windows.Forms.Cursors.Hand
        GcButtonCalculatorDel.DisableImage = CType(resources.GetObject("GcButtonCalculatorDel.DisableImage"), System.Drawing.Image)
        GcButtonCalculatorDel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        GcButtonCalculatorDel.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        GcButtonCalculatorDel.ForeColor = System.Drawing.Color.White
        GcButtonCalculatorDel.HoverImage = CType(resources.GetObject("GcButtonCalculatorDel.HoverImage"), System.Drawing.Image)
        GcButtonCalculatorDel.Location = New System.Drawing.Point(737, 352)
        GcButtonCalculatorDel.Name = "GcButtonCalculatorDel"
        GcButtonCalculatorDel.NormalImage = CType(resources.GetObject("GcButtonCalculatorDel.NormalImage"), System.Drawing.Image)
        GcButtonCalculatorDel.PressedImage = CType(resources.GetObject("GcButtonCalculatorDel.PressedImage"), System.Drawing.Image)
        GcButtonCalculatorDel.Size = New System.Drawing.Size(30, 30)
        GcButtonCalculatorDel.TabIndex = 336
        GcButtonCalculatorDel.TabStop = False
        GcButtonCalculatorDel.Text = "けす"
        GcButtonCalculatorDel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        GcButtonCalculatorDel.UseVisualStyleBackColor = True
        GcButtonCalculatorDel.Visible = False
        '
        'GcLabelAnswer
        '
        Me.GcLabelAnswer.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelAnswer.Location = New System.Drawing.Point(517, 463)
        Me.GcLabelAnswer.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelAnswer.Name = "GcLabelAnswer"
        Me.GcLabelAnswer.Size = New System.Drawing.Size(39, 38)
        Me.GcLabelAnswer.TabIndex = 357
        Me.GcLabelAnswer.Text = "こたえ"
        Me.GcLabelAnswer.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelAnswer.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        Me.GcLabelAnswer.Visible = False
        '
        'GcNumAnswer
        '
        Me.GcNumAnswer.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNumAnswer.Fields.IntegerPart.MinDigits = 1
        Me.GcNumAnswer.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GcNumAnswer.HideSelection = False
        Me.GcNumAnswer.Location = New System.Drawing.Point(517, 463)
        Me.GcNumAnswer.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.GcNumAnswer.Name = "GcNumAnswer"
        Me.GcNumAnswer.ReadOnly = True
        Me.GcNumAnswer.ShowRecommendedValue = True
        Me.GcNumAnswer.Size = New System.Drawing.Size(250, 40)
        Me.GcNumAnswer.TabIndex = 356
        Me.GcNumAnswer.TabStop = False
        Me.GcNumAnswer.Visible = False
        '
        'GcNum
        '
        Me.GcNum.ContentAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.GcNum.Fields.IntegerPart.MinDigits = 1
        Me.GcNum.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GcNum.HideSelection = False
        Me.GcNum.Location = New System.Drawing.Point(412, 301)
        Me.GcNum.Margin = New System.Windows.Forms.Padding(3, 3, 10, 3)
        Me.GcNum.Name = "GcNum"
        Me.GcNum.ShowRecommendedValue = True
        Me.GcNum.Size = New System.Drawing.Size(250, 40)
        Me.GcNum.TabIndex = 335
        Me.GcNum.Visible = False
        '
        'GcLabelMsg
        '
        Me.GcLabelMsg.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelMsg.Location = New System.Drawing.Point(57, 247)
        Me.GcLabelMsg.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMsg.Name = "GcLabelMsg"
        Me.GcLabelMsg.Size = New System.Drawing.Size(960, 35)
        Me.GcLabelMsg.TabIndex = 332
        Me.GcLabelMsg.Text = "５もんせいかいすると　レベル１クリア"
        Me.GcLabelMsg.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMsg.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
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
        Me.GcButtonAgainB.Location = New System.Drawing.Point(148, 570)
        Me.GcButtonAgainB.Name = "GcButtonAgainB"
        Me.GcButtonAgainB.NormalImage = CType(resources.GetObject("GcButtonAgainB.NormalImage"), System.Drawing.Image)
        Me.GcButtonAgainB.PressedImage = CType(resources.GetObject("GcButtonAgainB.PressedImage"), System.Drawing.Image)
        Me.GcButtonAgainB.Size = New System.Drawing.Size(200, 50)
        Me.GcButtonAgainB.TabIndex = 358
        Me.GcButtonAgainB.TabStop = False
        Me.GcButtonAgainB.Text = "もういちど"
        Me.GcButtonAgainB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainB.UseVisualStyleBackColor = True
        Me.GcButtonAgainB.Visible = False
        '
        'GcButtonAgainL
        '
        Me.GcButtonAgainL.ActiveImage = CType(resources.GetObject("GcButtonAgainL.ActiveImage"), System.Drawing.Image)
        Me.GcButtonAgainL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonAgainL.DisableImage = CType(resources.GetObject("GcButtonAgainL.DisableImage"), System.Drawing.Image)
        Me.GcButtonAgainL.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonAgainL.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonAgainL.ForeColor = System.Drawing.Color.White
        Me.GcButtonAgainL.HoverImage = CType(resources.GetObject("GcButtonAgainL.HoverImage"), System.Drawing.Image)
        Me.GcButtonAgainL.Location = New System.Drawing.Point(415, 439)
        Me.GcButtonAgainL.Name = "GcButtonAgainL"
        Me.GcButtonAgainL.NormalImage = CType(resources.GetObject("GcButtonAgainL.NormalImage"), System.Drawing.Image)
        Me.GcButtonAgainL.PressedImage = CType(resources.GetObject("GcButtonAgainL.PressedImage"), System.Drawing.Image)
        Me.GcButtonAgainL.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonAgainL.TabIndex = 355
        Me.GcButtonAgainL.TabStop = False
        Me.GcButtonAgainL.Text = "もういちどみる"
        Me.GcButtonAgainL.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonAgainL.UseVisualStyleBackColor = True
        Me.GcButtonAgainL.Visible = False
        '
        'GcButtonGrade
        '
        Me.GcButtonGrade.ActiveImage = CType(resources.GetObject("GcButtonGrade.ActiveImage"), System.Drawing.Image)
        Me.GcButtonGrade.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonGrade.DisableImage = CType(resources.GetObject("GcButtonGrade.DisableImage"), System.Drawing.Image)
        Me.GcButtonGrade.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonGrade.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonGrade.ForeColor = System.Drawing.Color.White
        Me.GcButtonGrade.HoverImage = CType(resources.GetObject("GcButtonGrade.HoverImage"), System.Drawing.Image)
        Me.GcButtonGrade.Location = New System.Drawing.Point(540, 393)
        Me.GcButtonGrade.Name = "GcButtonGrade"
        Me.GcButtonGrade.NormalImage = CType(resources.GetObject("GcButtonGrade.NormalImage"), System.Drawing.Image)
        Me.GcButtonGrade.PressedImage = CType(resources.GetObject("GcButtonGrade.PressedImage"), System.Drawing.Image)
        Me.GcButtonGrade.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonGrade.TabIndex = 354
        Me.GcButtonGrade.TabStop = False
        Me.GcButtonGrade.Text = "せいせきをみる"
        Me.GcButtonGrade.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonGrade.UseVisualStyleBackColor = True
        Me.GcButtonGrade.Visible = False
        '
        'GcLabelBatu
        '
        Me.GcLabelBatu.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelBatu.Image = My.Resources.Resources.バツ
        Me.GcLabelBatu.Location = New System.Drawing.Point(292, 397)
        Me.GcLabelBatu.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelBatu.Name = "GcLabelBatu"
        Me.GcLabelBatu.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelBatu.TabIndex = 353
        Me.GcLabelBatu.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelBatu.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcLabelMaru
        '
        Me.GcLabelMaru.Font = New System.Drawing.Font("メイリオ", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelMaru.Image = My.Resources.Resources.マル
        Me.GcLabelMaru.Location = New System.Drawing.Point(338, 397)
        Me.GcLabelMaru.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMaru.Name = "GcLabelMaru"
        Me.GcLabelMaru.Size = New System.Drawing.Size(30, 30)
        Me.GcLabelMaru.TabIndex = 352
        Me.GcLabelMaru.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabelMaru.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        '
        'GcButtonModel
        '
        Me.GcButtonModel.ActiveImage = CType(resources.GetObject("GcButtonModel.ActiveImage"), System.Drawing.Image)
        Me.GcButtonModel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonModel.DisableImage = CType(resources.GetObject("GcButtonModel.DisableImage"), System.Drawing.Image)
        Me.GcButtonModel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonModel.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonModel.ForeColor = System.Drawing.Color.White
        Me.GcButtonModel.HoverImage = CType(resources.GetObject("GcButtonModel.HoverImage"), System.Drawing.Image)
        Me.GcButtonModel.Location = New System.Drawing.Point(409, 393)
        Me.GcButtonModel.Name = "GcButtonModel"
        Me.GcButtonModel.NormalImage = CType(resources.GetObject("GcButtonModel.NormalImage"), System.Drawing.Image)
        Me.GcButtonModel.PressedImage = CType(resources.GetObject("GcButtonModel.PressedImage"), System.Drawing.Image)
        Me.GcButtonModel.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonModel.TabIndex = 350
        Me.GcButtonModel.TabStop = False
        Me.GcButtonModel.Text = "おてほん"
        Me.GcButtonModel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonModel.UseVisualStyleBackColor = True
        Me.GcButtonModel.Visible = False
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
        Me.GcButtonCalculator.Location = New System.Drawing.Point(680, 346)
        Me.GcButtonCalculator.Name = "GcButtonCalculator"
        Me.GcButtonCalculator.NormalImage = CType(resources.GetObject("GcButtonCalculator.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator.PressedImage = CType(resources.GetObject("GcButtonCalculator.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator.Size = New System.Drawing.Size(40, 43)
        Me.GcButtonCalculator.TabIndex = 349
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
        Me.GcButtonCalculator9.Location = New System.Drawing.Point(830, 259)
        Me.GcButtonCalculator9.Name = "GcButtonCalculator9"
        Me.GcButtonCalculator9.NormalImage = CType(resources.GetObject("GcButtonCalculator9.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.PressedImage = CType(resources.GetObject("GcButtonCalculator9.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator9.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator9.TabIndex = 348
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
        Me.GcButtonCalculator8.Location = New System.Drawing.Point(799, 259)
        Me.GcButtonCalculator8.Name = "GcButtonCalculator8"
        Me.GcButtonCalculator8.NormalImage = CType(resources.GetObject("GcButtonCalculator8.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.PressedImage = CType(resources.GetObject("GcButtonCalculator8.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator8.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator8.TabIndex = 347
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
        Me.GcButtonCalculator7.Location = New System.Drawing.Point(768, 259)
        Me.GcButtonCalculator7.Name = "GcButtonCalculator7"
        Me.GcButtonCalculator7.NormalImage = CType(resources.GetObject("GcButtonCalculator7.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.PressedImage = CType(resources.GetObject("GcButtonCalculator7.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator7.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator7.TabIndex = 346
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
        Me.GcButtonCalculator6.Location = New System.Drawing.Point(830, 290)
        Me.GcButtonCalculator6.Name = "GcButtonCalculator6"
        Me.GcButtonCalculator6.NormalImage = CType(resources.GetObject("GcButtonCalculator6.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.PressedImage = CType(resources.GetObject("GcButtonCalculator6.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator6.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator6.TabIndex = 345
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
        Me.GcButtonCalculator5.Location = New System.Drawing.Point(799, 290)
        Me.GcButtonCalculator5.Name = "GcButtonCalculator5"
        Me.GcButtonCalculator5.NormalImage = CType(resources.GetObject("GcButtonCalculator5.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.PressedImage = CType(resources.GetObject("GcButtonCalculator5.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator5.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator5.TabIndex = 344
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
        Me.GcButtonCalculator4.Location = New System.Drawing.Point(768, 290)
        Me.GcButtonCalculator4.Name = "GcButtonCalculator4"
        Me.GcButtonCalculator4.NormalImage = CType(resources.GetObject("GcButtonCalculator4.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.PressedImage = CType(resources.GetObject("GcButtonCalculator4.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator4.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator4.TabIndex = 343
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
        Me.GcButtonCalculator3.Location = New System.Drawing.Point(830, 321)
        Me.GcButtonCalculator3.Name = "GcButtonCalculator3"
        Me.GcButtonCalculator3.NormalImage = CType(resources.GetObject("GcButtonCalculator3.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.PressedImage = CType(resources.GetObject("GcButtonCalculator3.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator3.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator3.TabIndex = 342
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
        Me.GcButtonCalculator2.Location = New System.Drawing.Point(799, 321)
        Me.GcButtonCalculator2.Name = "GcButtonCalculator2"
        Me.GcButtonCalculator2.NormalImage = CType(resources.GetObject("GcButtonCalculator2.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.PressedImage = CType(resources.GetObject("GcButtonCalculator2.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator2.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator2.TabIndex = 341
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
        Me.GcButtonCalculator1.Location = New System.Drawing.Point(768, 321)
        Me.GcButtonCalculator1.Name = "GcButtonCalculator1"
        Me.GcButtonCalculator1.NormalImage = CType(resources.GetObject("GcButtonCalculator1.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.PressedImage = CType(resources.GetObject("GcButtonCalculator1.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator1.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator1.TabIndex = 340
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
        Me.GcButtonCalculatorPoint.Location = New System.Drawing.Point(830, 352)
        Me.GcButtonCalculatorPoint.Name = "GcButtonCalculatorPoint"
        Me.GcButtonCalculatorPoint.NormalImage = CType(resources.GetObject("GcButtonCalculatorPoint.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.PressedImage = CType(resources.GetObject("GcButtonCalculatorPoint.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorPoint.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorPoint.TabIndex = 339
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
        Me.GcButtonCalculator0.Location = New System.Drawing.Point(799, 352)
        Me.GcButtonCalculator0.Name = "GcButtonCalculator0"
        Me.GcButtonCalculator0.NormalImage = CType(resources.GetObject("GcButtonCalculator0.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.PressedImage = CType(resources.GetObject("GcButtonCalculator0.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculator0.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculator0.TabIndex = 338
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
        Me.GcButtonCalculatorMminus.Location = New System.Drawing.Point(768, 352)
        Me.GcButtonCalculatorMminus.Name = "GcButtonCalculatorMminus"
        Me.GcButtonCalculatorMminus.NormalImage = CType(resources.GetObject("GcButtonCalculatorMminus.NormalImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.PressedImage = CType(resources.GetObject("GcButtonCalculatorMminus.PressedImage"), System.Drawing.Image)
        Me.GcButtonCalculatorMminus.Size = New System.Drawing.Size(30, 30)
        Me.GcButtonCalculatorMminus.TabIndex = 337
        Me.GcButtonCalculatorMminus.TabStop = False
        Me.GcButtonCalculatorMminus.Text = "-"
        Me.GcButtonCalculatorMminus.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonCalculatorMminus.UseVisualStyleBackColor = True
        Me.GcButtonCalculatorMminus.Visible = False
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
        Me.GcButtonStartB.Location = New System.Drawing.Point(122, 487)
        Me.GcButtonStartB.Name = "GcButtonStartB"
        Me.GcButtonStartB.NormalImage = CType(resources.GetObject("GcButtonStartB.NormalImage"), System.Drawing.Image)
        Me.GcButtonStartB.PressedImage = CType(resources.GetObject("GcButtonStartB.PressedImage"), System.Drawing.Image)
        Me.GcButtonStartB.Size = New System.Drawing.Size(200, 50)
        Me.GcButtonStartB.TabIndex = 333
        Me.GcButtonStartB.TabStop = False
        Me.GcButtonStartB.Text = "はじめる"
        Me.GcButtonStartB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonStartB.UseVisualStyleBackColor = True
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
        Me.GcButtonneNextQ.Location = New System.Drawing.Point(546, 439)
        Me.GcButtonneNextQ.Name = "GcButtonneNextQ"
        Me.GcButtonneNextQ.NormalImage = CType(resources.GetObject("GcButtonneNextQ.NormalImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.PressedImage = CType(resources.GetObject("GcButtonneNextQ.PressedImage"), System.Drawing.Image)
        Me.GcButtonneNextQ.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonneNextQ.TabIndex = 351
        Me.GcButtonneNextQ.TabStop = False
        Me.GcButtonneNextQ.Text = "つぎのもんだい"
        Me.GcButtonneNextQ.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonneNextQ.UseVisualStyleBackColor = True
        Me.GcButtonneNextQ.Visible = False
        '
        'GcButtonDecideB
        '
        Me.GcButtonDecideB.ActiveImage = CType(resources.GetObject("GcButtonDecideB.ActiveImage"), System.Drawing.Image)
        Me.GcButtonDecideB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonDecideB.DisableImage = CType(resources.GetObject("GcButtonDecideB.DisableImage"), System.Drawing.Image)
        Me.GcButtonDecideB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonDecideB.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonDecideB.ForeColor = System.Drawing.Color.White
        Me.GcButtonDecideB.HoverImage = CType(resources.GetObject("GcButtonDecideB.HoverImage"), System.Drawing.Image)
        Me.GcButtonDecideB.Location = New System.Drawing.Point(415, 347)
        Me.GcButtonDecideB.Name = "GcButtonDecideB"
        Me.GcButtonDecideB.NormalImage = CType(resources.GetObject("GcButtonDecideB.NormalImage"), System.Drawing.Image)
        Me.GcButtonDecideB.PressedImage = CType(resources.GetObject("GcButtonDecideB.PressedImage"), System.Drawing.Image)
        Me.GcButtonDecideB.Size = New System.Drawing.Size(250, 40)
        Me.GcButtonDecideB.TabIndex = 334
        Me.GcButtonDecideB.TabStop = False
        Me.GcButtonDecideB.Text = "けってい"
        Me.GcButtonDecideB.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonDecideB.UseVisualStyleBackColor = True
        Me.GcButtonDecideB.Visible = False
        '
        'GcLabel1
        '
        Me.GcLabel1.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(830, 425)
        Me.GcLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(89, 38)
        Me.GcLabel1.TabIndex = 359
        Me.GcLabel1.Text = "4444444444"
        Me.GcLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        Me.GcLabel1.Visible = False
        '
        'GcLabel2
        '
        Me.GcLabel2.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel2.Location = New System.Drawing.Point(830, 469)
        Me.GcLabel2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel2.Name = "GcLabel2"
        Me.GcLabel2.Size = New System.Drawing.Size(89, 38)
        Me.GcLabel2.TabIndex = 360
        Me.GcLabel2.Text = "1111111111"
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        Me.GcLabel2.Visible = False
        '
        'GcLabel3
        '
        Me.GcLabel3.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel3.Location = New System.Drawing.Point(830, 507)
        Me.GcLabel3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel3.Name = "GcLabel3"
        Me.GcLabel3.Size = New System.Drawing.Size(89, 38)
        Me.GcLabel3.TabIndex = 361
        Me.GcLabel3.Text = "3333333333"
        Me.GcLabel3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        Me.GcLabel3.Visible = False
        '
        'GcLabel4
        '
        Me.GcLabel4.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabel4.Location = New System.Drawing.Point(830, 393)
        Me.GcLabel4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel4.Name = "GcLabel4"
        Me.GcLabel4.Size = New System.Drawing.Size(89, 38)
        Me.GcLabel4.TabIndex = 362
        Me.GcLabel4.Text = "9999999999"
        Me.GcLabel4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Bottom
        Me.GcLabel4.Visible = False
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
        Me.GcShapeHome.Location = New System.Drawing.Point(1012, -1)
        Me.GcShapeHome.Name = "GcShapeHome"
        Me.GcShapeHome.NormalImage = CType(resources.GetObject("GcShapeHome.NormalImage"), System.Drawing.Image)
        Me.GcShapeHome.PressedImage = CType(resources.GetObject("GcShapeHome.PressedImage"), System.Drawing.Image)
        Me.GcShapeHome.Size = New System.Drawing.Size(60, 60)
        Me.GcShapeHome.TabIndex = 363
        Me.GcShapeHome.TabStop = False
        Me.GcShapeHome.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeHome.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1075, 623)
        Me.Controls.Add(Me.GcShapeHome)
        Me.Controls.Add(Me.GcLabel4)
        Me.Controls.Add(Me.GcLabel3)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.GcLabelAnswer)
        Me.Controls.Add(Me.GcNumAnswer)
        Me.Controls.Add(Me.GcButtonAgainL)
        Me.Controls.Add(Me.GcButtonGrade)
        Me.Controls.Add(Me.GcLabelBatu)
        Me.Controls.Add(Me.GcLabelMaru)
        Me.Controls.Add(Me.GcButtonModel)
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
        Me.Controls.Add(GcButtonCalculatorDel)
        Me.Controls.Add(Me.GcNum)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.Controls.Add(Me.GcButtonneNextQ)
        Me.Controls.Add(Me.GcButtonDecideB)
        Me.Controls.Add(Me.GcLabelMsg)
        Me.Name = "Form2"
        Me.Text = "Form2"
        CType(Me.GcNumAnswer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GcNum, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GcButtonAgainB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabelAnswer As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcNumAnswer As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcButtonAgainL As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonGrade As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabelBatu As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelMaru As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonModel As GrapeCity.Win.Buttons.GcShapeButton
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
    Friend WithEvents GcNum As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcButtonStartB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonneNextQ As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonDecideB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabelMsg As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcShapeHome As GrapeCity.Win.Buttons.GcShapeButton
End Class

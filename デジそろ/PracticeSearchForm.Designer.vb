<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PracticeSearchForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PracticeSearchForm))
        Me.GcLabelLv = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLM4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShapeHome = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonDecide = New GrapeCity.Win.Buttons.GcShapeButton()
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
        Me.GcButtonAgainB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabel = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLTime = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL14 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL13 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL12 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL11 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLL1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLT1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLabel1 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL44 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL43 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL42 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL41 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLL4 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL34 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL33 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL32 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL31 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLL3 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL24 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL23 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL22 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcL21 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcLL2 = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcButtonStartB = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Lname = New System.Windows.Forms.Label()
        CType(Me.PicOu3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicOu1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.GcLabelLv.TextHAlign = GrapeCity.Win.Common.TextHAlign.Near
        Me.GcLabelLv.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLM4
        '
        Me.GcLM4.BackColor = System.Drawing.Color.White
        Me.GcLM4.Font = New System.Drawing.Font("メイリオ", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM4.Location = New System.Drawing.Point(779, 311)
        Me.GcLM4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM4.Name = "GcLM4"
        Me.GcLM4.Size = New System.Drawing.Size(84, 15)
        Me.GcLM4.TabIndex = 985
        Me.GcLM4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLM4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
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
        Me.GcShapeHome.TabIndex = 984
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
        Me.GcButtonDecide.TabIndex = 983
        Me.GcButtonDecide.TabStop = False
        Me.GcButtonDecide.Text = "けってい"
        Me.GcButtonDecide.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonDecide.UseVisualStyleBackColor = True
        Me.GcButtonDecide.Visible = False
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
        Me.GcLC3.TabIndex = 982
        Me.GcLC3.Text = "クリア"
        Me.GcLC3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLC3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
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
        Me.GcLC2.TabIndex = 981
        Me.GcLC2.Text = "クリア"
        Me.GcLC2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLC2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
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
        Me.GcLC1.TabIndex = 980
        Me.GcLC1.Text = "クリア"
        Me.GcLC1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLC1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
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
        Me.GcLM3.TabIndex = 979
        Me.GcLM3.Text = "さいこうタイム"
        Me.GcLM3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLM3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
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
        Me.GcLline4.TabIndex = 978
        Me.GcLline4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLline3.TabIndex = 977
        Me.GcLline3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLline2.TabIndex = 976
        Me.GcLline2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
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
        Me.GcLline1.TabIndex = 975
        Me.GcLline1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLline1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'PicOu3
        '
        Me.PicOu3.Image = My.Resources.Resources.王冠小_銅
        Me.PicOu3.Location = New System.Drawing.Point(680, 268)
        Me.PicOu3.Name = "PicOu3"
        Me.PicOu3.Size = New System.Drawing.Size(30, 30)
        Me.PicOu3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu3.TabIndex = 974
        Me.PicOu3.TabStop = False
        '
        'PicOu2
        '
        Me.PicOu2.Image = My.Resources.Resources.王冠小_銀
        Me.PicOu2.Location = New System.Drawing.Point(680, 223)
        Me.PicOu2.Name = "PicOu2"
        Me.PicOu2.Size = New System.Drawing.Size(30, 30)
        Me.PicOu2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu2.TabIndex = 973
        Me.PicOu2.TabStop = False
        '
        'PicOu1
        '
        Me.PicOu1.Image = My.Resources.Resources.王冠小_金
        Me.PicOu1.Location = New System.Drawing.Point(680, 178)
        Me.PicOu1.Name = "PicOu1"
        Me.PicOu1.Size = New System.Drawing.Size(30, 30)
        Me.PicOu1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PicOu1.TabIndex = 972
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
        Me.GcLBTime.TabIndex = 971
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
        Me.GcLTime3.TabIndex = 970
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
        Me.GcLTime2.TabIndex = 969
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
        Me.GcLTime1.TabIndex = 968
        Me.GcLTime1.Text = "0.00秒"
        Me.GcLTime1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLTime1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLM2
        '
        Me.GcLM2.BackColor = System.Drawing.Color.White
        Me.GcLM2.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM2.Location = New System.Drawing.Point(674, 151)
        Me.GcLM2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM2.Name = "GcLM2"
        Me.GcLM2.Size = New System.Drawing.Size(189, 20)
        Me.GcLM2.TabIndex = 967
        Me.GcLM2.Text = "かくとくをめざそう"
        Me.GcLM2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLM2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLM1
        '
        Me.GcLM1.BackColor = System.Drawing.Color.White
        Me.GcLM1.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLM1.Location = New System.Drawing.Point(674, 132)
        Me.GcLM1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLM1.Name = "GcLM1"
        Me.GcLM1.Size = New System.Drawing.Size(189, 20)
        Me.GcLM1.TabIndex = 966
        Me.GcLM1.Text = "きんのおうかん"
        Me.GcLM1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLM1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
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
        Me.GcLW.TabIndex = 965
        Me.GcLW.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLW.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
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
        Me.GcButtonAgainB.TabIndex = 964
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
        Me.GcLabel.Location = New System.Drawing.Point(0, 101)
        Me.GcLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel.Name = "GcLabel"
        Me.GcLabel.Size = New System.Drawing.Size(960, 20)
        Me.GcLabel.TabIndex = 963
        Me.GcLabel.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabel.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLTime
        '
        Me.GcLTime.BackColor = System.Drawing.Color.White
        Me.GcLTime.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLTime.Location = New System.Drawing.Point(475, 484)
        Me.GcLTime.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLTime.Name = "GcLTime"
        Me.GcLTime.Size = New System.Drawing.Size(168, 30)
        Me.GcLTime.TabIndex = 962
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
        Me.GcLabel2.TabIndex = 961
        Me.GcLabel2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Center
        Me.GcLabel2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL14
        '
        Me.GcL14.BackColor = System.Drawing.Color.White
        Me.GcL14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL14.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL14.Location = New System.Drawing.Point(576, 194)
        Me.GcL14.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL14.Name = "GcL14"
        Me.GcL14.Size = New System.Drawing.Size(70, 70)
        Me.GcL14.TabIndex = 945
        Me.GcL14.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL14.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL13
        '
        Me.GcL13.BackColor = System.Drawing.Color.White
        Me.GcL13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL13.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL13.Location = New System.Drawing.Point(507, 194)
        Me.GcL13.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL13.Name = "GcL13"
        Me.GcL13.Size = New System.Drawing.Size(70, 70)
        Me.GcL13.TabIndex = 944
        Me.GcL13.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL13.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL12
        '
        Me.GcL12.BackColor = System.Drawing.Color.White
        Me.GcL12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL12.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL12.Location = New System.Drawing.Point(438, 194)
        Me.GcL12.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL12.Name = "GcL12"
        Me.GcL12.Size = New System.Drawing.Size(70, 70)
        Me.GcL12.TabIndex = 943
        Me.GcL12.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL12.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL11
        '
        Me.GcL11.BackColor = System.Drawing.Color.White
        Me.GcL11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL11.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL11.Location = New System.Drawing.Point(369, 194)
        Me.GcL11.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL11.Name = "GcL11"
        Me.GcL11.Size = New System.Drawing.Size(70, 70)
        Me.GcL11.TabIndex = 942
        Me.GcL11.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL11.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLL1
        '
        Me.GcLL1.BackColor = System.Drawing.Color.White
        Me.GcLL1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLL1.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLL1.Location = New System.Drawing.Point(300, 194)
        Me.GcLL1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLL1.Name = "GcLL1"
        Me.GcLL1.Size = New System.Drawing.Size(70, 70)
        Me.GcLL1.TabIndex = 941
        Me.GcLL1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLL1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLT4
        '
        Me.GcLT4.BackColor = System.Drawing.Color.White
        Me.GcLT4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT4.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLT4.Location = New System.Drawing.Point(576, 125)
        Me.GcLT4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT4.Name = "GcLT4"
        Me.GcLT4.Size = New System.Drawing.Size(70, 70)
        Me.GcLT4.TabIndex = 940
        Me.GcLT4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLT3
        '
        Me.GcLT3.BackColor = System.Drawing.Color.White
        Me.GcLT3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT3.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLT3.Location = New System.Drawing.Point(507, 125)
        Me.GcLT3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT3.Name = "GcLT3"
        Me.GcLT3.Size = New System.Drawing.Size(70, 70)
        Me.GcLT3.TabIndex = 939
        Me.GcLT3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLT2
        '
        Me.GcLT2.BackColor = System.Drawing.Color.White
        Me.GcLT2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT2.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLT2.Location = New System.Drawing.Point(438, 125)
        Me.GcLT2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT2.Name = "GcLT2"
        Me.GcLT2.Size = New System.Drawing.Size(70, 70)
        Me.GcLT2.TabIndex = 938
        Me.GcLT2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLT1
        '
        Me.GcLT1.BackColor = System.Drawing.Color.White
        Me.GcLT1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLT1.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLT1.Location = New System.Drawing.Point(369, 125)
        Me.GcLT1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLT1.Name = "GcLT1"
        Me.GcLT1.Size = New System.Drawing.Size(70, 70)
        Me.GcLT1.TabIndex = 937
        Me.GcLT1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLT1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLabel1
        '
        Me.GcLabel1.BackColor = System.Drawing.Color.White
        Me.GcLabel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLabel1.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLabel1.Location = New System.Drawing.Point(300, 125)
        Me.GcLabel1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabel1.Name = "GcLabel1"
        Me.GcLabel1.Size = New System.Drawing.Size(70, 70)
        Me.GcLabel1.TabIndex = 936
        Me.GcLabel1.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabel1.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL44
        '
        Me.GcL44.BackColor = System.Drawing.Color.White
        Me.GcL44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL44.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL44.Location = New System.Drawing.Point(576, 401)
        Me.GcL44.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL44.Name = "GcL44"
        Me.GcL44.Size = New System.Drawing.Size(70, 70)
        Me.GcL44.TabIndex = 960
        Me.GcL44.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL44.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL43
        '
        Me.GcL43.BackColor = System.Drawing.Color.White
        Me.GcL43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL43.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL43.Location = New System.Drawing.Point(507, 401)
        Me.GcL43.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL43.Name = "GcL43"
        Me.GcL43.Size = New System.Drawing.Size(70, 70)
        Me.GcL43.TabIndex = 959
        Me.GcL43.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL43.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL42
        '
        Me.GcL42.BackColor = System.Drawing.Color.White
        Me.GcL42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL42.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL42.Location = New System.Drawing.Point(438, 401)
        Me.GcL42.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL42.Name = "GcL42"
        Me.GcL42.Size = New System.Drawing.Size(70, 70)
        Me.GcL42.TabIndex = 958
        Me.GcL42.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL42.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL41
        '
        Me.GcL41.BackColor = System.Drawing.Color.White
        Me.GcL41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL41.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL41.Location = New System.Drawing.Point(369, 401)
        Me.GcL41.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL41.Name = "GcL41"
        Me.GcL41.Size = New System.Drawing.Size(70, 70)
        Me.GcL41.TabIndex = 957
        Me.GcL41.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL41.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLL4
        '
        Me.GcLL4.BackColor = System.Drawing.Color.White
        Me.GcLL4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLL4.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLL4.Location = New System.Drawing.Point(300, 401)
        Me.GcLL4.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLL4.Name = "GcLL4"
        Me.GcLL4.Size = New System.Drawing.Size(70, 70)
        Me.GcLL4.TabIndex = 956
        Me.GcLL4.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLL4.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL34
        '
        Me.GcL34.BackColor = System.Drawing.Color.White
        Me.GcL34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL34.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL34.Location = New System.Drawing.Point(576, 332)
        Me.GcL34.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL34.Name = "GcL34"
        Me.GcL34.Size = New System.Drawing.Size(70, 70)
        Me.GcL34.TabIndex = 955
        Me.GcL34.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL34.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL33
        '
        Me.GcL33.BackColor = System.Drawing.Color.White
        Me.GcL33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL33.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL33.Location = New System.Drawing.Point(507, 332)
        Me.GcL33.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL33.Name = "GcL33"
        Me.GcL33.Size = New System.Drawing.Size(70, 70)
        Me.GcL33.TabIndex = 954
        Me.GcL33.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL33.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL32
        '
        Me.GcL32.BackColor = System.Drawing.Color.White
        Me.GcL32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL32.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL32.Location = New System.Drawing.Point(438, 332)
        Me.GcL32.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL32.Name = "GcL32"
        Me.GcL32.Size = New System.Drawing.Size(70, 70)
        Me.GcL32.TabIndex = 953
        Me.GcL32.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL32.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL31
        '
        Me.GcL31.BackColor = System.Drawing.Color.White
        Me.GcL31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL31.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL31.Location = New System.Drawing.Point(369, 332)
        Me.GcL31.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL31.Name = "GcL31"
        Me.GcL31.Size = New System.Drawing.Size(70, 70)
        Me.GcL31.TabIndex = 952
        Me.GcL31.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL31.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLL3
        '
        Me.GcLL3.BackColor = System.Drawing.Color.White
        Me.GcLL3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLL3.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLL3.Location = New System.Drawing.Point(300, 332)
        Me.GcLL3.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLL3.Name = "GcLL3"
        Me.GcLL3.Size = New System.Drawing.Size(70, 70)
        Me.GcLL3.TabIndex = 951
        Me.GcLL3.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLL3.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL24
        '
        Me.GcL24.BackColor = System.Drawing.Color.White
        Me.GcL24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL24.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL24.Location = New System.Drawing.Point(576, 263)
        Me.GcL24.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL24.Name = "GcL24"
        Me.GcL24.Size = New System.Drawing.Size(70, 70)
        Me.GcL24.TabIndex = 950
        Me.GcL24.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL24.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL23
        '
        Me.GcL23.BackColor = System.Drawing.Color.White
        Me.GcL23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL23.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL23.Location = New System.Drawing.Point(507, 263)
        Me.GcL23.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL23.Name = "GcL23"
        Me.GcL23.Size = New System.Drawing.Size(70, 70)
        Me.GcL23.TabIndex = 949
        Me.GcL23.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL23.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL22
        '
        Me.GcL22.BackColor = System.Drawing.Color.White
        Me.GcL22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL22.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL22.Location = New System.Drawing.Point(438, 263)
        Me.GcL22.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL22.Name = "GcL22"
        Me.GcL22.Size = New System.Drawing.Size(70, 70)
        Me.GcL22.TabIndex = 948
        Me.GcL22.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL22.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcL21
        '
        Me.GcL21.BackColor = System.Drawing.Color.White
        Me.GcL21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcL21.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcL21.Location = New System.Drawing.Point(369, 263)
        Me.GcL21.Margin = New System.Windows.Forms.Padding(0)
        Me.GcL21.Name = "GcL21"
        Me.GcL21.Size = New System.Drawing.Size(70, 70)
        Me.GcL21.TabIndex = 947
        Me.GcL21.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcL21.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'GcLL2
        '
        Me.GcLL2.BackColor = System.Drawing.Color.White
        Me.GcLL2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLL2.Font = New System.Drawing.Font("メイリオ", 26.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GcLL2.Location = New System.Drawing.Point(300, 263)
        Me.GcLL2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLL2.Name = "GcLL2"
        Me.GcLL2.Size = New System.Drawing.Size(70, 70)
        Me.GcLL2.TabIndex = 946
        Me.GcLL2.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLL2.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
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
        Me.GcButtonStartB.TabIndex = 935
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
        Me.GcButtonEnd.TabIndex = 934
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
        Me.Lname.TabIndex = 933
        Me.Lname.Text = "５さがし"
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PracticeSearchForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.GcLM4)
        Me.Controls.Add(Me.GcShapeHome)
        Me.Controls.Add(Me.GcButtonDecide)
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
        Me.Controls.Add(Me.GcButtonAgainB)
        Me.Controls.Add(Me.GcLabel)
        Me.Controls.Add(Me.GcLTime)
        Me.Controls.Add(Me.GcLabel2)
        Me.Controls.Add(Me.GcL14)
        Me.Controls.Add(Me.GcL13)
        Me.Controls.Add(Me.GcL12)
        Me.Controls.Add(Me.GcL11)
        Me.Controls.Add(Me.GcLL1)
        Me.Controls.Add(Me.GcLT4)
        Me.Controls.Add(Me.GcLT3)
        Me.Controls.Add(Me.GcLT2)
        Me.Controls.Add(Me.GcLT1)
        Me.Controls.Add(Me.GcLabel1)
        Me.Controls.Add(Me.GcL44)
        Me.Controls.Add(Me.GcL43)
        Me.Controls.Add(Me.GcL42)
        Me.Controls.Add(Me.GcL41)
        Me.Controls.Add(Me.GcLL4)
        Me.Controls.Add(Me.GcL34)
        Me.Controls.Add(Me.GcL33)
        Me.Controls.Add(Me.GcL32)
        Me.Controls.Add(Me.GcL31)
        Me.Controls.Add(Me.GcLL3)
        Me.Controls.Add(Me.GcL24)
        Me.Controls.Add(Me.GcL23)
        Me.Controls.Add(Me.GcL22)
        Me.Controls.Add(Me.GcL21)
        Me.Controls.Add(Me.GcLL2)
        Me.Controls.Add(Me.GcButtonStartB)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.GcLabelLv)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "PracticeSearchForm"
        Me.Text = "f演習すうトレ５さがし"
        CType(Me.PicOu3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicOu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GcLabelLv As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLM4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcShapeHome As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonDecide As GrapeCity.Win.Buttons.GcShapeButton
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
    Friend WithEvents GcButtonAgainB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL14 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL13 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL12 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL11 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLL1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLT4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLT3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLT2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLT1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL44 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL43 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL42 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL41 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLL4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL34 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL33 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL32 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL31 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLL3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL24 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL23 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL22 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcL21 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLL2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonStartB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Lname As Label
End Class

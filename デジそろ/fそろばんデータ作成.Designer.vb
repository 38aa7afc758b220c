<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fそろばんデータ作成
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

    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fそろばんデータ作成))
        Me.PictureMon = New System.Windows.Forms.PictureBox()
        Me.PicSoroban = New System.Windows.Forms.PictureBox()
        Me.GcShapeButton1 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShapeButton2 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShapeButton3 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonRestart = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonPause = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonModel = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.SOROTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GcShapeButton4 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.LabelMon2 = New System.Windows.Forms.Label()
        Me.GcLabelMon = New GrapeCity.Win.Buttons.GcLabel()
        Me.GcShapeButton5 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShapeButton6 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShapeButton7 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShapeButton8 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShapeButton9 = New GrapeCity.Win.Buttons.GcShapeButton()
        CType(Me.PictureMon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicSoroban, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureMon
        '
        Me.PictureMon.Image = CType(resources.GetObject("PictureMon.Image"), System.Drawing.Image)
        Me.PictureMon.Location = New System.Drawing.Point(64, 46)
        Me.PictureMon.Name = "PictureMon"
        Me.PictureMon.Size = New System.Drawing.Size(200, 399)
        Me.PictureMon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureMon.TabIndex = 374
        Me.PictureMon.TabStop = False
        '
        'PicSoroban
        '
        Me.PicSoroban.InitialImage = Nothing
        Me.PicSoroban.Location = New System.Drawing.Point(293, 80)
        Me.PicSoroban.Name = "PicSoroban"
        Me.PicSoroban.Size = New System.Drawing.Size(576, 244)
        Me.PicSoroban.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicSoroban.TabIndex = 375
        Me.PicSoroban.TabStop = False
        '
        'GcShapeButton1
        '
        Me.GcShapeButton1.ActiveImage = CType(resources.GetObject("GcShapeButton1.ActiveImage"), System.Drawing.Image)
        Me.GcShapeButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton1.DisableImage = CType(resources.GetObject("GcShapeButton1.DisableImage"), System.Drawing.Image)
        Me.GcShapeButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton1.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton1.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton1.HoverImage = CType(resources.GetObject("GcShapeButton1.HoverImage"), System.Drawing.Image)
        Me.GcShapeButton1.Location = New System.Drawing.Point(64, 460)
        Me.GcShapeButton1.Name = "GcShapeButton1"
        Me.GcShapeButton1.NormalImage = CType(resources.GetObject("GcShapeButton1.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton1.PressedImage = CType(resources.GetObject("GcShapeButton1.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton1.Size = New System.Drawing.Size(125, 40)
        Me.GcShapeButton1.TabIndex = 377
        Me.GcShapeButton1.TabStop = False
        Me.GcShapeButton1.Text = "みとりざん"
        Me.GcShapeButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton1.UseVisualStyleBackColor = True
        '
        'GcShapeButton2
        '
        Me.GcShapeButton2.ActiveImage = CType(resources.GetObject("GcShapeButton2.ActiveImage"), System.Drawing.Image)
        Me.GcShapeButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton2.DisableImage = CType(resources.GetObject("GcShapeButton2.DisableImage"), System.Drawing.Image)
        Me.GcShapeButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton2.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton2.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton2.HoverImage = CType(resources.GetObject("GcShapeButton2.HoverImage"), System.Drawing.Image)
        Me.GcShapeButton2.Location = New System.Drawing.Point(64, 515)
        Me.GcShapeButton2.Name = "GcShapeButton2"
        Me.GcShapeButton2.NormalImage = CType(resources.GetObject("GcShapeButton2.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton2.PressedImage = CType(resources.GetObject("GcShapeButton2.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton2.Size = New System.Drawing.Size(125, 40)
        Me.GcShapeButton2.TabIndex = 378
        Me.GcShapeButton2.TabStop = False
        Me.GcShapeButton2.Text = "みとりざん１１-"
        Me.GcShapeButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton2.UseVisualStyleBackColor = True
        '
        'GcShapeButton3
        '
        Me.GcShapeButton3.ActiveImage = CType(resources.GetObject("GcShapeButton3.ActiveImage"), System.Drawing.Image)
        Me.GcShapeButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton3.DisableImage = CType(resources.GetObject("GcShapeButton3.DisableImage"), System.Drawing.Image)
        Me.GcShapeButton3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton3.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton3.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton3.HoverImage = CType(resources.GetObject("GcShapeButton3.HoverImage"), System.Drawing.Image)
        Me.GcShapeButton3.Location = New System.Drawing.Point(761, 34)
        Me.GcShapeButton3.Name = "GcShapeButton3"
        Me.GcShapeButton3.NormalImage = CType(resources.GetObject("GcShapeButton3.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton3.PressedImage = CType(resources.GetObject("GcShapeButton3.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton3.Size = New System.Drawing.Size(125, 40)
        Me.GcShapeButton3.TabIndex = 379
        Me.GcShapeButton3.TabStop = False
        Me.GcShapeButton3.Text = "みとりざん"
        Me.GcShapeButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton3.UseVisualStyleBackColor = True
        '
        'GcButtonRestart
        '
        Me.GcButtonRestart.ActiveImage = CType(resources.GetObject("GcButtonRestart.ActiveImage"), System.Drawing.Image)
        Me.GcButtonRestart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonRestart.DisableImage = CType(resources.GetObject("GcButtonRestart.DisableImage"), System.Drawing.Image)
        Me.GcButtonRestart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonRestart.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonRestart.ForeColor = System.Drawing.Color.White
        Me.GcButtonRestart.HoverImage = CType(resources.GetObject("GcButtonRestart.HoverImage"), System.Drawing.Image)
        Me.GcButtonRestart.Location = New System.Drawing.Point(568, 387)
        Me.GcButtonRestart.Name = "GcButtonRestart"
        Me.GcButtonRestart.NormalImage = CType(resources.GetObject("GcButtonRestart.NormalImage"), System.Drawing.Image)
        Me.GcButtonRestart.PressedImage = CType(resources.GetObject("GcButtonRestart.PressedImage"), System.Drawing.Image)
        Me.GcButtonRestart.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonRestart.TabIndex = 386
        Me.GcButtonRestart.TabStop = False
        Me.GcButtonRestart.Text = "つづける"
        Me.GcButtonRestart.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonRestart.UseVisualStyleBackColor = True
        Me.GcButtonRestart.Visible = False
        '
        'GcButtonPause
        '
        Me.GcButtonPause.ActiveImage = CType(resources.GetObject("GcButtonPause.ActiveImage"), System.Drawing.Image)
        Me.GcButtonPause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonPause.DisableImage = CType(resources.GetObject("GcButtonPause.DisableImage"), System.Drawing.Image)
        Me.GcButtonPause.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonPause.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonPause.ForeColor = System.Drawing.Color.White
        Me.GcButtonPause.HoverImage = CType(resources.GetObject("GcButtonPause.HoverImage"), System.Drawing.Image)
        Me.GcButtonPause.Location = New System.Drawing.Point(709, 387)
        Me.GcButtonPause.Name = "GcButtonPause"
        Me.GcButtonPause.NormalImage = CType(resources.GetObject("GcButtonPause.NormalImage"), System.Drawing.Image)
        Me.GcButtonPause.PressedImage = CType(resources.GetObject("GcButtonPause.PressedImage"), System.Drawing.Image)
        Me.GcButtonPause.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonPause.TabIndex = 385
        Me.GcButtonPause.TabStop = False
        Me.GcButtonPause.Text = "いちじていし"
        Me.GcButtonPause.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonPause.UseVisualStyleBackColor = True
        Me.GcButtonPause.Visible = False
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
        Me.GcButtonModel.Location = New System.Drawing.Point(300, 330)
        Me.GcButtonModel.Name = "GcButtonModel"
        Me.GcButtonModel.NormalImage = CType(resources.GetObject("GcButtonModel.NormalImage"), System.Drawing.Image)
        Me.GcButtonModel.PressedImage = CType(resources.GetObject("GcButtonModel.PressedImage"), System.Drawing.Image)
        Me.GcButtonModel.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonModel.TabIndex = 384
        Me.GcButtonModel.TabStop = False
        Me.GcButtonModel.Text = "おてほん"
        Me.GcButtonModel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonModel.UseVisualStyleBackColor = True
        '
        'SOROTimer
        '
        Me.SOROTimer.Interval = 10
        '
        'GcShapeButton4
        '
        Me.GcShapeButton4.ActiveImage = CType(resources.GetObject("GcShapeButton4.ActiveImage"), System.Drawing.Image)
        Me.GcShapeButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton4.DisableImage = CType(resources.GetObject("GcShapeButton4.DisableImage"), System.Drawing.Image)
        Me.GcShapeButton4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton4.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton4.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton4.HoverImage = CType(resources.GetObject("GcShapeButton4.HoverImage"), System.Drawing.Image)
        Me.GcShapeButton4.Location = New System.Drawing.Point(217, 460)
        Me.GcShapeButton4.Name = "GcShapeButton4"
        Me.GcShapeButton4.NormalImage = CType(resources.GetObject("GcShapeButton4.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton4.PressedImage = CType(resources.GetObject("GcShapeButton4.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton4.Size = New System.Drawing.Size(125, 40)
        Me.GcShapeButton4.TabIndex = 387
        Me.GcShapeButton4.TabStop = False
        Me.GcShapeButton4.Text = "掛け算"
        Me.GcShapeButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton4.UseVisualStyleBackColor = True
        '
        'LabelMon2
        '
        Me.LabelMon2.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.LabelMon2.Location = New System.Drawing.Point(297, 30)
        Me.LabelMon2.Name = "LabelMon2"
        Me.LabelMon2.Size = New System.Drawing.Size(22, 38)
        Me.LabelMon2.TabIndex = 389
        Me.LabelMon2.Text = "\"
        Me.LabelMon2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GcLabelMon
        '
        Me.GcLabelMon.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GcLabelMon.Font = New System.Drawing.Font("soloburn", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(0, Byte))
        Me.GcLabelMon.Location = New System.Drawing.Point(293, 29)
        Me.GcLabelMon.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelMon.Name = "GcLabelMon"
        Me.GcLabelMon.Padding = New System.Windows.Forms.Padding(0, 0, 10, 0)
        Me.GcLabelMon.Size = New System.Drawing.Size(400, 45)
        Me.GcLabelMon.TabIndex = 388
        Me.GcLabelMon.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabelMon.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        Me.GcLabelMon.Visible = False
        '
        'GcShapeButton5
        '
        Me.GcShapeButton5.ActiveImage = CType(resources.GetObject("GcShapeButton5.ActiveImage"), System.Drawing.Image)
        Me.GcShapeButton5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton5.DisableImage = CType(resources.GetObject("GcShapeButton5.DisableImage"), System.Drawing.Image)
        Me.GcShapeButton5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton5.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton5.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton5.HoverImage = CType(resources.GetObject("GcShapeButton5.HoverImage"), System.Drawing.Image)
        Me.GcShapeButton5.Location = New System.Drawing.Point(453, 330)
        Me.GcShapeButton5.Name = "GcShapeButton5"
        Me.GcShapeButton5.NormalImage = CType(resources.GetObject("GcShapeButton5.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton5.PressedImage = CType(resources.GetObject("GcShapeButton5.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton5.Size = New System.Drawing.Size(125, 40)
        Me.GcShapeButton5.TabIndex = 390
        Me.GcShapeButton5.TabStop = False
        Me.GcShapeButton5.Text = "おてほん"
        Me.GcShapeButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton5.UseVisualStyleBackColor = True
        '
        'GcShapeButton6
        '
        Me.GcShapeButton6.ActiveImage = CType(resources.GetObject("GcShapeButton6.ActiveImage"), System.Drawing.Image)
        Me.GcShapeButton6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton6.DisableImage = CType(resources.GetObject("GcShapeButton6.DisableImage"), System.Drawing.Image)
        Me.GcShapeButton6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton6.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton6.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton6.HoverImage = CType(resources.GetObject("GcShapeButton6.HoverImage"), System.Drawing.Image)
        Me.GcShapeButton6.Location = New System.Drawing.Point(348, 460)
        Me.GcShapeButton6.Name = "GcShapeButton6"
        Me.GcShapeButton6.NormalImage = CType(resources.GetObject("GcShapeButton6.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton6.PressedImage = CType(resources.GetObject("GcShapeButton6.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton6.Size = New System.Drawing.Size(125, 40)
        Me.GcShapeButton6.TabIndex = 391
        Me.GcShapeButton6.TabStop = False
        Me.GcShapeButton6.Text = "掛け算11-"
        Me.GcShapeButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton6.UseVisualStyleBackColor = True
        '
        'GcShapeButton7
        '
        Me.GcShapeButton7.ActiveImage = CType(resources.GetObject("GcShapeButton7.ActiveImage"), System.Drawing.Image)
        Me.GcShapeButton7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton7.DisableImage = CType(resources.GetObject("GcShapeButton7.DisableImage"), System.Drawing.Image)
        Me.GcShapeButton7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton7.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton7.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton7.HoverImage = CType(resources.GetObject("GcShapeButton7.HoverImage"), System.Drawing.Image)
        Me.GcShapeButton7.Location = New System.Drawing.Point(217, 515)
        Me.GcShapeButton7.Name = "GcShapeButton7"
        Me.GcShapeButton7.NormalImage = CType(resources.GetObject("GcShapeButton7.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton7.PressedImage = CType(resources.GetObject("GcShapeButton7.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton7.Size = New System.Drawing.Size(125, 40)
        Me.GcShapeButton7.TabIndex = 392
        Me.GcShapeButton7.TabStop = False
        Me.GcShapeButton7.Text = "割り算"
        Me.GcShapeButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton7.UseVisualStyleBackColor = True
        '
        'GcShapeButton8
        '
        Me.GcShapeButton8.ActiveImage = CType(resources.GetObject("GcShapeButton8.ActiveImage"), System.Drawing.Image)
        Me.GcShapeButton8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton8.DisableImage = CType(resources.GetObject("GcShapeButton8.DisableImage"), System.Drawing.Image)
        Me.GcShapeButton8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton8.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton8.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton8.HoverImage = CType(resources.GetObject("GcShapeButton8.HoverImage"), System.Drawing.Image)
        Me.GcShapeButton8.Location = New System.Drawing.Point(348, 515)
        Me.GcShapeButton8.Name = "GcShapeButton8"
        Me.GcShapeButton8.NormalImage = CType(resources.GetObject("GcShapeButton8.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton8.PressedImage = CType(resources.GetObject("GcShapeButton8.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton8.Size = New System.Drawing.Size(125, 40)
        Me.GcShapeButton8.TabIndex = 393
        Me.GcShapeButton8.TabStop = False
        Me.GcShapeButton8.Text = "掛け算11-"
        Me.GcShapeButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton8.UseVisualStyleBackColor = True
        '
        'GcShapeButton9
        '
        Me.GcShapeButton9.ActiveImage = CType(resources.GetObject("GcShapeButton9.ActiveImage"), System.Drawing.Image)
        Me.GcShapeButton9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcShapeButton9.DisableImage = CType(resources.GetObject("GcShapeButton9.DisableImage"), System.Drawing.Image)
        Me.GcShapeButton9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcShapeButton9.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcShapeButton9.ForeColor = System.Drawing.Color.White
        Me.GcShapeButton9.HoverImage = CType(resources.GetObject("GcShapeButton9.HoverImage"), System.Drawing.Image)
        Me.GcShapeButton9.Location = New System.Drawing.Point(519, 491)
        Me.GcShapeButton9.Name = "GcShapeButton9"
        Me.GcShapeButton9.NormalImage = CType(resources.GetObject("GcShapeButton9.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton9.PressedImage = CType(resources.GetObject("GcShapeButton9.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton9.Size = New System.Drawing.Size(125, 40)
        Me.GcShapeButton9.TabIndex = 394
        Me.GcShapeButton9.TabStop = False
        Me.GcShapeButton9.Text = "おてほん"
        Me.GcShapeButton9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton9.UseVisualStyleBackColor = True
        '
        'fそろばんデータ作成
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(910, 620)
        Me.Controls.Add(Me.GcShapeButton9)
        Me.Controls.Add(Me.GcShapeButton8)
        Me.Controls.Add(Me.GcShapeButton7)
        Me.Controls.Add(Me.GcShapeButton6)
        Me.Controls.Add(Me.GcShapeButton5)
        Me.Controls.Add(Me.LabelMon2)
        Me.Controls.Add(Me.GcLabelMon)
        Me.Controls.Add(Me.GcShapeButton4)
        Me.Controls.Add(Me.GcButtonRestart)
        Me.Controls.Add(Me.GcButtonPause)
        Me.Controls.Add(Me.GcButtonModel)
        Me.Controls.Add(Me.GcShapeButton3)
        Me.Controls.Add(Me.GcShapeButton2)
        Me.Controls.Add(Me.GcShapeButton1)
        Me.Controls.Add(Me.PictureMon)
        Me.Controls.Add(Me.PicSoroban)
        Me.Name = "fそろばんデータ作成"
        Me.Text = "fそろばんデータ作成"
        CType(Me.PictureMon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicSoroban, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents PictureMon As PictureBox
    Friend WithEvents PicSoroban As PictureBox
    Friend WithEvents GcShapeButton1 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeButton2 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeButton3 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonRestart As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonPause As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonModel As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents SOROTimer As Timer
    Friend WithEvents GcShapeButton4 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents LabelMon2 As Label
    Friend WithEvents GcLabelMon As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcShapeButton5 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeButton6 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeButton7 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeButton8 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeButton9 As GrapeCity.Win.Buttons.GcShapeButton
End Class

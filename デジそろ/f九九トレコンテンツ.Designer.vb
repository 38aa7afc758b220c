<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f九九トレコンテンツ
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

    ' メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    ' Windows フォーム デザイナーを使用して変更できます。  
    ' コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(f九九トレコンテンツ))
        Me.Level12Button = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Level11Button = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Level10Button = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Level9Button = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Level8Button = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Level7Button = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Level6Button = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Level5Button = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Level4Button = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Level3Button = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Level2Button = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Level1Button = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonBack = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Lname = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Level12Button
        '
        Me.Level12Button.ActiveImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level12Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Level12Button.DisableImage = Global.デジそろ.My.Resources.Resources.共通グレー
        Me.Level12Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Level12Button.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Level12Button.ForeColor = System.Drawing.Color.White
        Me.Level12Button.HoverImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level12Button.Location = New System.Drawing.Point(512, 396)
        Me.Level12Button.Name = "Level12Button"
        Me.Level12Button.NormalImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level12Button.PressedImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level12Button.Size = New System.Drawing.Size(257, 43)
        Me.Level12Button.TabIndex = 352
        Me.Level12Button.TabStop = False
        Me.Level12Button.Tag = "32"
        Me.Level12Button.Text = "ごちゃまぜ　５０もん"
        Me.Level12Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Level12Button.UseVisualStyleBackColor = True
        '
        'Level11Button
        '
        Me.Level11Button.ActiveImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level11Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Level11Button.DisableImage = Global.デジそろ.My.Resources.Resources.共通グレー
        Me.Level11Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Level11Button.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Level11Button.ForeColor = System.Drawing.Color.White
        Me.Level11Button.HoverImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level11Button.Location = New System.Drawing.Point(512, 337)
        Me.Level11Button.Name = "Level11Button"
        Me.Level11Button.NormalImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level11Button.PressedImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level11Button.Size = New System.Drawing.Size(257, 43)
        Me.Level11Button.TabIndex = 350
        Me.Level11Button.TabStop = False
        Me.Level11Button.Tag = "31"
        Me.Level11Button.Text = "ごちゃまぜ　１０もん"
        Me.Level11Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Level11Button.UseVisualStyleBackColor = True
        '
        'Level10Button
        '
        Me.Level10Button.ActiveImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level10Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Level10Button.DisableImage = Global.デジそろ.My.Resources.Resources.共通グレー
        Me.Level10Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Level10Button.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Level10Button.ForeColor = System.Drawing.Color.White
        Me.Level10Button.HoverImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level10Button.Location = New System.Drawing.Point(512, 278)
        Me.Level10Button.Name = "Level10Button"
        Me.Level10Button.NormalImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level10Button.PressedImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level10Button.Size = New System.Drawing.Size(257, 43)
        Me.Level10Button.TabIndex = 348
        Me.Level10Button.TabStop = False
        Me.Level10Button.Tag = "30"
        Me.Level10Button.Text = "？のだん"
        Me.Level10Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Level10Button.UseVisualStyleBackColor = True
        '
        'Level9Button
        '
        Me.Level9Button.ActiveImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level9Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Level9Button.DisableImage = Global.デジそろ.My.Resources.Resources.共通グレー
        Me.Level9Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Level9Button.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Level9Button.ForeColor = System.Drawing.Color.White
        Me.Level9Button.HoverImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level9Button.Location = New System.Drawing.Point(512, 219)
        Me.Level9Button.Name = "Level9Button"
        Me.Level9Button.NormalImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level9Button.PressedImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level9Button.Size = New System.Drawing.Size(257, 43)
        Me.Level9Button.TabIndex = 346
        Me.Level9Button.TabStop = False
        Me.Level9Button.Tag = "29"
        Me.Level9Button.Text = "９のだん"
        Me.Level9Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Level9Button.UseVisualStyleBackColor = True
        '
        'Level8Button
        '
        Me.Level8Button.ActiveImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level8Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Level8Button.DisableImage = Global.デジそろ.My.Resources.Resources.共通グレー
        Me.Level8Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Level8Button.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Level8Button.ForeColor = System.Drawing.Color.White
        Me.Level8Button.HoverImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level8Button.Location = New System.Drawing.Point(512, 160)
        Me.Level8Button.Name = "Level8Button"
        Me.Level8Button.NormalImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level8Button.PressedImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level8Button.Size = New System.Drawing.Size(257, 43)
        Me.Level8Button.TabIndex = 337
        Me.Level8Button.TabStop = False
        Me.Level8Button.Tag = "28"
        Me.Level8Button.Text = "８のだん"
        Me.Level8Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Level8Button.UseVisualStyleBackColor = True
        '
        'Level7Button
        '
        Me.Level7Button.ActiveImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level7Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Level7Button.DisableImage = Global.デジそろ.My.Resources.Resources.共通グレー
        Me.Level7Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Level7Button.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Level7Button.ForeColor = System.Drawing.Color.White
        Me.Level7Button.HoverImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level7Button.Location = New System.Drawing.Point(512, 101)
        Me.Level7Button.Name = "Level7Button"
        Me.Level7Button.NormalImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level7Button.PressedImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level7Button.Size = New System.Drawing.Size(257, 43)
        Me.Level7Button.TabIndex = 336
        Me.Level7Button.TabStop = False
        Me.Level7Button.Tag = "27"
        Me.Level7Button.Text = "７のだん"
        Me.Level7Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Level7Button.UseVisualStyleBackColor = True
        '
        'Level6Button
        '
        Me.Level6Button.ActiveImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level6Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Level6Button.DisableImage = Global.デジそろ.My.Resources.Resources.共通グレー
        Me.Level6Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Level6Button.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Level6Button.ForeColor = System.Drawing.Color.White
        Me.Level6Button.HoverImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level6Button.Location = New System.Drawing.Point(192, 396)
        Me.Level6Button.Name = "Level6Button"
        Me.Level6Button.NormalImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level6Button.PressedImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level6Button.Size = New System.Drawing.Size(257, 43)
        Me.Level6Button.TabIndex = 335
        Me.Level6Button.TabStop = False
        Me.Level6Button.Tag = "26"
        Me.Level6Button.Text = "６のだん"
        Me.Level6Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Level6Button.UseVisualStyleBackColor = True
        '
        'Level5Button
        '
        Me.Level5Button.ActiveImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level5Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Level5Button.DisableImage = Global.デジそろ.My.Resources.Resources.共通グレー
        Me.Level5Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Level5Button.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Level5Button.ForeColor = System.Drawing.Color.White
        Me.Level5Button.HoverImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level5Button.Location = New System.Drawing.Point(192, 337)
        Me.Level5Button.Name = "Level5Button"
        Me.Level5Button.NormalImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level5Button.PressedImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level5Button.Size = New System.Drawing.Size(257, 43)
        Me.Level5Button.TabIndex = 334
        Me.Level5Button.TabStop = False
        Me.Level5Button.Tag = "25"
        Me.Level5Button.Text = "５のだん"
        Me.Level5Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Level5Button.UseVisualStyleBackColor = True
        '
        'Level4Button
        '
        Me.Level4Button.ActiveImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level4Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Level4Button.DisableImage = Global.デジそろ.My.Resources.Resources.共通グレー
        Me.Level4Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Level4Button.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Level4Button.ForeColor = System.Drawing.Color.White
        Me.Level4Button.HoverImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level4Button.Location = New System.Drawing.Point(192, 278)
        Me.Level4Button.Name = "Level4Button"
        Me.Level4Button.NormalImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level4Button.PressedImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level4Button.Size = New System.Drawing.Size(257, 43)
        Me.Level4Button.TabIndex = 333
        Me.Level4Button.TabStop = False
        Me.Level4Button.Tag = "24"
        Me.Level4Button.Text = "４のだん"
        Me.Level4Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Level4Button.UseVisualStyleBackColor = True
        '
        'Level3Button
        '
        Me.Level3Button.ActiveImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level3Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Level3Button.DisableImage = Global.デジそろ.My.Resources.Resources.共通グレー
        Me.Level3Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Level3Button.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Level3Button.ForeColor = System.Drawing.Color.White
        Me.Level3Button.HoverImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level3Button.Location = New System.Drawing.Point(192, 219)
        Me.Level3Button.Name = "Level3Button"
        Me.Level3Button.NormalImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level3Button.PressedImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level3Button.Size = New System.Drawing.Size(257, 43)
        Me.Level3Button.TabIndex = 332
        Me.Level3Button.TabStop = False
        Me.Level3Button.Tag = "23"
        Me.Level3Button.Text = "３のだん"
        Me.Level3Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Level3Button.UseVisualStyleBackColor = True
        '
        'Level2Button
        '
        Me.Level2Button.ActiveImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level2Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Level2Button.DisableImage = Global.デジそろ.My.Resources.Resources.共通グレー
        Me.Level2Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Level2Button.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Level2Button.ForeColor = System.Drawing.Color.White
        Me.Level2Button.HoverImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level2Button.Location = New System.Drawing.Point(192, 160)
        Me.Level2Button.Name = "Level2Button"
        Me.Level2Button.NormalImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level2Button.PressedImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level2Button.Size = New System.Drawing.Size(257, 43)
        Me.Level2Button.TabIndex = 331
        Me.Level2Button.TabStop = False
        Me.Level2Button.Tag = "22"
        Me.Level2Button.Text = "２のだん"
        Me.Level2Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Level2Button.UseVisualStyleBackColor = True
        '
        'Level1Button
        '
        Me.Level1Button.ActiveImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level1Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Level1Button.DisableImage = Global.デジそろ.My.Resources.Resources.共通グレー
        Me.Level1Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Level1Button.Font = New System.Drawing.Font("メイリオ", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Level1Button.ForeColor = System.Drawing.Color.White
        Me.Level1Button.HoverImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level1Button.Location = New System.Drawing.Point(192, 101)
        Me.Level1Button.Name = "Level1Button"
        Me.Level1Button.NormalImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_通常
        Me.Level1Button.PressedImage = Global.デジそろ.My.Resources.Resources.そろばんのきほん_マウスオン
        Me.Level1Button.Size = New System.Drawing.Size(257, 43)
        Me.Level1Button.TabIndex = 330
        Me.Level1Button.TabStop = False
        Me.Level1Button.Tag = "21"
        Me.Level1Button.Text = "１のだん"
        Me.Level1Button.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.Level1Button.UseVisualStyleBackColor = True
        '
        'GcButtonBack
        '
        Me.GcButtonBack.ActiveImage = CType(resources.GetObject("GcButtonBack.ActiveImage"), System.Drawing.Image)
        Me.GcButtonBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonBack.DisableImage = CType(resources.GetObject("GcButtonBack.DisableImage"), System.Drawing.Image)
        Me.GcButtonBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonBack.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonBack.ForeColor = System.Drawing.Color.White
        Me.GcButtonBack.HoverImage = CType(resources.GetObject("GcButtonBack.HoverImage"), System.Drawing.Image)
        Me.GcButtonBack.Location = New System.Drawing.Point(405, 445)
        Me.GcButtonBack.Margin = New System.Windows.Forms.Padding(0)
        Me.GcButtonBack.Name = "GcButtonBack"
        Me.GcButtonBack.NormalImage = CType(resources.GetObject("GcButtonBack.NormalImage"), System.Drawing.Image)
        Me.GcButtonBack.PressedImage = CType(resources.GetObject("GcButtonBack.PressedImage"), System.Drawing.Image)
        Me.GcButtonBack.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonBack.TabIndex = 329
        Me.GcButtonBack.TabStop = False
        Me.GcButtonBack.Text = "もどる"
        Me.GcButtonBack.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonBack.UseVisualStyleBackColor = True
        '
        'Lname
        '
        Me.Lname.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Lname.ForeColor = System.Drawing.Color.Black
        Me.Lname.Location = New System.Drawing.Point(0, 50)
        Me.Lname.Margin = New System.Windows.Forms.Padding(0)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(960, 35)
        Me.Lname.TabIndex = 328
        Me.Lname.Text = "すうトレ"
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'f九九トレコンテンツ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.Level12Button)
        Me.Controls.Add(Me.Level11Button)
        Me.Controls.Add(Me.Level10Button)
        Me.Controls.Add(Me.Level9Button)
        Me.Controls.Add(Me.Level8Button)
        Me.Controls.Add(Me.Level7Button)
        Me.Controls.Add(Me.Level6Button)
        Me.Controls.Add(Me.Level5Button)
        Me.Controls.Add(Me.Level4Button)
        Me.Controls.Add(Me.Level3Button)
        Me.Controls.Add(Me.Level2Button)
        Me.Controls.Add(Me.Level1Button)
        Me.Controls.Add(Me.GcButtonBack)
        Me.Controls.Add(Me.Lname)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "f九九トレコンテンツ"
        Me.Text = "f九九トレコンテンツ"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Level12Button As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Level11Button As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Level10Button As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Level9Button As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Level8Button As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Level7Button As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Level6Button As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Level5Button As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Level4Button As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Level3Button As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Level2Button As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Level1Button As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonBack As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Lname As System.Windows.Forms.Label
End Class

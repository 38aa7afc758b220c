<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fそろばんLv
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fそろばんLv))
        Me.Lname = New System.Windows.Forms.Label()
        Me.GcButtonBack = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonLv15 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonLv14 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonLv13 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonLv12 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonLv11 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonLv10 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonLv9 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonLv8 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonLv7 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonLv6 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonLv5 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonLv4 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonLv3 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonLv2 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcButtonLv1 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.SuspendLayout()
        '
        'Lname
        '
        Me.Lname.Font = New System.Drawing.Font("メイリオ", 27.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Lname.ForeColor = System.Drawing.Color.Black
        Me.Lname.Location = New System.Drawing.Point(0, 50)
        Me.Lname.Margin = New System.Windows.Forms.Padding(0)
        Me.Lname.Name = "Lname"
        Me.Lname.Size = New System.Drawing.Size(960, 35)
        Me.Lname.TabIndex = 96
        Me.Lname.Text = "そろばん"
        Me.Lname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.GcButtonBack.Name = "GcButtonBack"
        Me.GcButtonBack.NormalImage = CType(resources.GetObject("GcButtonBack.NormalImage"), System.Drawing.Image)
        Me.GcButtonBack.PressedImage = CType(resources.GetObject("GcButtonBack.PressedImage"), System.Drawing.Image)
        Me.GcButtonBack.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonBack.TabIndex = 97
        Me.GcButtonBack.TabStop = False
        Me.GcButtonBack.Text = "もどる"
        Me.GcButtonBack.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonBack.UseVisualStyleBackColor = True
        '
        'GcButtonLv15
        '
        Me.GcButtonLv15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonLv15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonLv15.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonLv15.ForeColor = System.Drawing.Color.White
        Me.GcButtonLv15.HoverImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv15.Location = New System.Drawing.Point(606, 372)
        Me.GcButtonLv15.Name = "GcButtonLv15"
        Me.GcButtonLv15.NormalImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv15.PressedImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv15.Size = New System.Drawing.Size(195, 55)
        Me.GcButtonLv15.TabIndex = 95
        Me.GcButtonLv15.TabStop = False
        Me.GcButtonLv15.Tag = "15"
        Me.GcButtonLv15.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonLv15.UseVisualStyleBackColor = True
        '
        'GcButtonLv14
        '
        Me.GcButtonLv14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonLv14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonLv14.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonLv14.ForeColor = System.Drawing.Color.White
        Me.GcButtonLv14.HoverImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv14.Location = New System.Drawing.Point(382, 372)
        Me.GcButtonLv14.Name = "GcButtonLv14"
        Me.GcButtonLv14.NormalImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv14.PressedImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv14.Size = New System.Drawing.Size(195, 55)
        Me.GcButtonLv14.TabIndex = 94
        Me.GcButtonLv14.TabStop = False
        Me.GcButtonLv14.Tag = "14"
        Me.GcButtonLv14.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonLv14.UseVisualStyleBackColor = True
        '
        'GcButtonLv13
        '
        Me.GcButtonLv13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonLv13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonLv13.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonLv13.ForeColor = System.Drawing.Color.White
        Me.GcButtonLv13.HoverImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv13.Location = New System.Drawing.Point(157, 372)
        Me.GcButtonLv13.Name = "GcButtonLv13"
        Me.GcButtonLv13.NormalImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv13.PressedImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv13.Size = New System.Drawing.Size(195, 55)
        Me.GcButtonLv13.TabIndex = 93
        Me.GcButtonLv13.TabStop = False
        Me.GcButtonLv13.Tag = "13"
        Me.GcButtonLv13.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonLv13.UseVisualStyleBackColor = True
        '
        'GcButtonLv12
        '
        Me.GcButtonLv12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonLv12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonLv12.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonLv12.ForeColor = System.Drawing.Color.White
        Me.GcButtonLv12.HoverImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv12.Location = New System.Drawing.Point(607, 302)
        Me.GcButtonLv12.Name = "GcButtonLv12"
        Me.GcButtonLv12.NormalImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv12.PressedImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv12.Size = New System.Drawing.Size(195, 55)
        Me.GcButtonLv12.TabIndex = 92
        Me.GcButtonLv12.TabStop = False
        Me.GcButtonLv12.Tag = "12"
        Me.GcButtonLv12.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonLv12.UseVisualStyleBackColor = True
        '
        'GcButtonLv11
        '
        Me.GcButtonLv11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonLv11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonLv11.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonLv11.ForeColor = System.Drawing.Color.White
        Me.GcButtonLv11.HoverImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv11.Location = New System.Drawing.Point(382, 302)
        Me.GcButtonLv11.Name = "GcButtonLv11"
        Me.GcButtonLv11.NormalImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv11.PressedImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv11.Size = New System.Drawing.Size(195, 55)
        Me.GcButtonLv11.TabIndex = 91
        Me.GcButtonLv11.TabStop = False
        Me.GcButtonLv11.Tag = "11"
        Me.GcButtonLv11.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonLv11.UseVisualStyleBackColor = True
        '
        'GcButtonLv10
        '
        Me.GcButtonLv10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonLv10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonLv10.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonLv10.ForeColor = System.Drawing.Color.White
        Me.GcButtonLv10.HoverImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv10.Location = New System.Drawing.Point(157, 302)
        Me.GcButtonLv10.Name = "GcButtonLv10"
        Me.GcButtonLv10.NormalImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv10.PressedImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv10.Size = New System.Drawing.Size(195, 55)
        Me.GcButtonLv10.TabIndex = 90
        Me.GcButtonLv10.TabStop = False
        Me.GcButtonLv10.Tag = "10"
        Me.GcButtonLv10.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonLv10.UseVisualStyleBackColor = True
        '
        'GcButtonLv9
        '
        Me.GcButtonLv9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonLv9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonLv9.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonLv9.ForeColor = System.Drawing.Color.White
        Me.GcButtonLv9.HoverImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv9.Location = New System.Drawing.Point(606, 232)
        Me.GcButtonLv9.Name = "GcButtonLv9"
        Me.GcButtonLv9.NormalImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv9.PressedImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv9.Size = New System.Drawing.Size(195, 55)
        Me.GcButtonLv9.TabIndex = 89
        Me.GcButtonLv9.TabStop = False
        Me.GcButtonLv9.Tag = "9"
        Me.GcButtonLv9.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonLv9.UseVisualStyleBackColor = True
        '
        'GcButtonLv8
        '
        Me.GcButtonLv8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonLv8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonLv8.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonLv8.ForeColor = System.Drawing.Color.White
        Me.GcButtonLv8.HoverImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv8.Location = New System.Drawing.Point(382, 232)
        Me.GcButtonLv8.Name = "GcButtonLv8"
        Me.GcButtonLv8.NormalImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv8.PressedImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv8.Size = New System.Drawing.Size(195, 55)
        Me.GcButtonLv8.TabIndex = 88
        Me.GcButtonLv8.TabStop = False
        Me.GcButtonLv8.Tag = "8"
        Me.GcButtonLv8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonLv8.UseVisualStyleBackColor = True
        '
        'GcButtonLv7
        '
        Me.GcButtonLv7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonLv7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonLv7.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonLv7.ForeColor = System.Drawing.Color.White
        Me.GcButtonLv7.HoverImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv7.Location = New System.Drawing.Point(157, 232)
        Me.GcButtonLv7.Name = "GcButtonLv7"
        Me.GcButtonLv7.NormalImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv7.PressedImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv7.Size = New System.Drawing.Size(195, 55)
        Me.GcButtonLv7.TabIndex = 87
        Me.GcButtonLv7.TabStop = False
        Me.GcButtonLv7.Tag = "7"
        Me.GcButtonLv7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonLv7.UseVisualStyleBackColor = True
        '
        'GcButtonLv6
        '
        Me.GcButtonLv6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonLv6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonLv6.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonLv6.ForeColor = System.Drawing.Color.White
        Me.GcButtonLv6.HoverImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv6.Location = New System.Drawing.Point(607, 162)
        Me.GcButtonLv6.Name = "GcButtonLv6"
        Me.GcButtonLv6.NormalImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv6.PressedImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv6.Size = New System.Drawing.Size(195, 55)
        Me.GcButtonLv6.TabIndex = 86
        Me.GcButtonLv6.TabStop = False
        Me.GcButtonLv6.Tag = "6"
        Me.GcButtonLv6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonLv6.UseVisualStyleBackColor = True
        '
        'GcButtonLv5
        '
        Me.GcButtonLv5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonLv5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonLv5.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonLv5.ForeColor = System.Drawing.Color.White
        Me.GcButtonLv5.HoverImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv5.Location = New System.Drawing.Point(382, 162)
        Me.GcButtonLv5.Name = "GcButtonLv5"
        Me.GcButtonLv5.NormalImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv5.PressedImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv5.Size = New System.Drawing.Size(195, 55)
        Me.GcButtonLv5.TabIndex = 85
        Me.GcButtonLv5.TabStop = False
        Me.GcButtonLv5.Tag = "5"
        Me.GcButtonLv5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonLv5.UseVisualStyleBackColor = True
        '
        'GcButtonLv4
        '
        Me.GcButtonLv4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonLv4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonLv4.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonLv4.ForeColor = System.Drawing.Color.White
        Me.GcButtonLv4.HoverImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv4.Location = New System.Drawing.Point(157, 162)
        Me.GcButtonLv4.Name = "GcButtonLv4"
        Me.GcButtonLv4.NormalImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv4.PressedImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv4.Size = New System.Drawing.Size(195, 55)
        Me.GcButtonLv4.TabIndex = 84
        Me.GcButtonLv4.TabStop = False
        Me.GcButtonLv4.Tag = "4"
        Me.GcButtonLv4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonLv4.UseVisualStyleBackColor = True
        '
        'GcButtonLv3
        '
        Me.GcButtonLv3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonLv3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonLv3.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonLv3.ForeColor = System.Drawing.Color.White
        Me.GcButtonLv3.HoverImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv3.Location = New System.Drawing.Point(607, 92)
        Me.GcButtonLv3.Name = "GcButtonLv3"
        Me.GcButtonLv3.NormalImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv3.PressedImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv3.Size = New System.Drawing.Size(195, 55)
        Me.GcButtonLv3.TabIndex = 83
        Me.GcButtonLv3.TabStop = False
        Me.GcButtonLv3.Tag = "3"
        Me.GcButtonLv3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonLv3.UseVisualStyleBackColor = True
        '
        'GcButtonLv2
        '
        Me.GcButtonLv2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonLv2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonLv2.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonLv2.ForeColor = System.Drawing.Color.White
        Me.GcButtonLv2.HoverImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv2.Location = New System.Drawing.Point(382, 92)
        Me.GcButtonLv2.Margin = New System.Windows.Forms.Padding(0)
        Me.GcButtonLv2.Name = "GcButtonLv2"
        Me.GcButtonLv2.NormalImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv2.PressedImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv2.Size = New System.Drawing.Size(195, 55)
        Me.GcButtonLv2.TabIndex = 82
        Me.GcButtonLv2.TabStop = False
        Me.GcButtonLv2.Tag = "2"
        Me.GcButtonLv2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonLv2.UseVisualStyleBackColor = True
        '
        'GcButtonLv1
        '
        Me.GcButtonLv1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonLv1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonLv1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonLv1.ForeColor = System.Drawing.Color.White
        Me.GcButtonLv1.HoverImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv1.Location = New System.Drawing.Point(157, 92)
        Me.GcButtonLv1.Margin = New System.Windows.Forms.Padding(0)
        Me.GcButtonLv1.Name = "GcButtonLv1"
        Me.GcButtonLv1.NormalImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv1.PressedImage = My.Resources.Resources.レベル選択_共通グレーアウト
        Me.GcButtonLv1.Size = New System.Drawing.Size(195, 55)
        Me.GcButtonLv1.TabIndex = 81
        Me.GcButtonLv1.TabStop = False
        Me.GcButtonLv1.Tag = "1"
        Me.GcButtonLv1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonLv1.UseVisualStyleBackColor = True
        '
        'fそろばんLv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.GcButtonBack)
        Me.Controls.Add(Me.Lname)
        Me.Controls.Add(Me.GcButtonLv15)
        Me.Controls.Add(Me.GcButtonLv14)
        Me.Controls.Add(Me.GcButtonLv13)
        Me.Controls.Add(Me.GcButtonLv12)
        Me.Controls.Add(Me.GcButtonLv11)
        Me.Controls.Add(Me.GcButtonLv10)
        Me.Controls.Add(Me.GcButtonLv9)
        Me.Controls.Add(Me.GcButtonLv8)
        Me.Controls.Add(Me.GcButtonLv7)
        Me.Controls.Add(Me.GcButtonLv6)
        Me.Controls.Add(Me.GcButtonLv5)
        Me.Controls.Add(Me.GcButtonLv4)
        Me.Controls.Add(Me.GcButtonLv3)
        Me.Controls.Add(Me.GcButtonLv2)
        Me.Controls.Add(Me.GcButtonLv1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fそろばんLv"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GcButtonLv1 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonLv2 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonLv3 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonLv4 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonLv5 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonLv6 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonLv7 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonLv8 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonLv9 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonLv10 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonLv11 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonLv12 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonLv13 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonLv14 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonLv15 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Lname As Label
    Friend WithEvents GcButtonBack As GrapeCity.Win.Buttons.GcShapeButton
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fログイン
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fログイン))
        Me.AccountIdBox = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.imTPass = New GrapeCity.Win.Editors.GcTextBox(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GcShortcut1 = New GrapeCity.Win.Editors.GcShortcut(Me.components)
        Me.GcLabelVersion = New GrapeCity.Win.Buttons.GcLabel()
        Me.Lerror = New System.Windows.Forms.Label()
        Me.GcButtonEnd = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.GcButtonStart = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GcButtonModel = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcShapeButton1 = New GrapeCity.Win.Buttons.GcShapeButton()
        Me.GcLabelSname = New GrapeCity.Win.Buttons.GcLabel()
        CType(Me.AccountIdBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.imTPass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AccountIdBox
        '
        Me.AccountIdBox.AcceptsCrLf = GrapeCity.Win.Editors.CrLfMode.Filter
        Me.AccountIdBox.AcceptsTabChar = GrapeCity.Win.Editors.TabCharMode.Filter
        Me.AccountIdBox.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.AccountIdBox.ExitOnLeftRightKey = GrapeCity.Win.Editors.ExitOnLeftRightKey.Both
        Me.AccountIdBox.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.AccountIdBox.HighlightText = True
        Me.AccountIdBox.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.AccountIdBox.Location = New System.Drawing.Point(355, 205)
        Me.AccountIdBox.Margin = New System.Windows.Forms.Padding(0)
        Me.AccountIdBox.Name = "AccountIdBox"
        Me.AccountIdBox.Padding = New System.Windows.Forms.Padding(10, 1, 1, 1)
        Me.GcShortcut1.SetShortcuts(Me.AccountIdBox, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter}, New Object() {Me.GcShortcut1}, New String() {"NextControl"}))
        Me.AccountIdBox.Size = New System.Drawing.Size(350, 45)
        Me.AccountIdBox.TabIndex = 2
        '
        'imTPass
        '
        Me.imTPass.ContentAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.imTPass.ExitOnLeftRightKey = GrapeCity.Win.Editors.ExitOnLeftRightKey.Both
        Me.imTPass.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.imTPass.HighlightText = True
        Me.imTPass.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.imTPass.Location = New System.Drawing.Point(355, 275)
        Me.imTPass.Margin = New System.Windows.Forms.Padding(0)
        Me.imTPass.Name = "imTPass"
        Me.imTPass.Padding = New System.Windows.Forms.Padding(10, 1, 1, 1)
        Me.imTPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.GcShortcut1.SetShortcuts(Me.imTPass, New GrapeCity.Win.Editors.ShortcutCollection(New System.Windows.Forms.Keys() {System.Windows.Forms.Keys.Enter}, New Object() {Me.GcShortcut1}, New String() {"NextControl"}))
        Me.imTPass.Size = New System.Drawing.Size(350, 45)
        Me.imTPass.TabIndex = 3
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(211, 205)
        Me.Label1.Margin = New System.Windows.Forms.Padding(0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(142, 45)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "アカウント"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(211, 275)
        Me.Label2.Margin = New System.Windows.Forms.Padding(0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(142, 45)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "パスワード"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GcLabelVersion
        '
        Me.GcLabelVersion.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelVersion.Location = New System.Drawing.Point(759, 9)
        Me.GcLabelVersion.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelVersion.Name = "GcLabelVersion"
        Me.GcLabelVersion.Size = New System.Drawing.Size(192, 16)
        Me.GcLabelVersion.TabIndex = 363
        Me.GcLabelVersion.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabelVersion.TextVAlign = GrapeCity.Win.Common.TextVAlign.Far
        '
        'Lerror
        '
        Me.Lerror.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.Lerror.ForeColor = System.Drawing.Color.Red
        Me.Lerror.Location = New System.Drawing.Point(37, 320)
        Me.Lerror.Name = "Lerror"
        Me.Lerror.Size = New System.Drawing.Size(878, 52)
        Me.Lerror.TabIndex = 10
        Me.Lerror.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.GcButtonEnd.Location = New System.Drawing.Point(504, 375)
        Me.GcButtonEnd.Name = "GcButtonEnd"
        Me.GcButtonEnd.NormalImage = CType(resources.GetObject("GcButtonEnd.NormalImage"), System.Drawing.Image)
        Me.GcButtonEnd.PressedImage = CType(resources.GetObject("GcButtonEnd.PressedImage"), System.Drawing.Image)
        Me.GcButtonEnd.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonEnd.TabIndex = 15
        Me.GcButtonEnd.TabStop = False
        Me.GcButtonEnd.Text = "おわる"
        Me.GcButtonEnd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonEnd.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(325, 76)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(310, 100)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'GcButtonStart
        '
        Me.GcButtonStart.ActiveImage = CType(resources.GetObject("GcButtonStart.ActiveImage"), System.Drawing.Image)
        Me.GcButtonStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.GcButtonStart.DisableImage = CType(resources.GetObject("GcButtonStart.DisableImage"), System.Drawing.Image)
        Me.GcButtonStart.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GcButtonStart.Font = New System.Drawing.Font("メイリオ", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcButtonStart.ForeColor = System.Drawing.Color.White
        Me.GcButtonStart.HoverImage = CType(resources.GetObject("GcButtonStart.HoverImage"), System.Drawing.Image)
        Me.GcButtonStart.Location = New System.Drawing.Point(305, 375)
        Me.GcButtonStart.Name = "GcButtonStart"
        Me.GcButtonStart.NormalImage = CType(resources.GetObject("GcButtonStart.NormalImage"), System.Drawing.Image)
        Me.GcButtonStart.PressedImage = CType(resources.GetObject("GcButtonStart.PressedImage"), System.Drawing.Image)
        Me.GcButtonStart.Size = New System.Drawing.Size(150, 40)
        Me.GcButtonStart.TabIndex = 13
        Me.GcButtonStart.TabStop = False
        Me.GcButtonStart.Text = "はじめる"
        Me.GcButtonStart.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonStart.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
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
        Me.GcButtonModel.Location = New System.Drawing.Point(776, 375)
        Me.GcButtonModel.Name = "GcButtonModel"
        Me.GcButtonModel.NormalImage = CType(resources.GetObject("GcButtonModel.NormalImage"), System.Drawing.Image)
        Me.GcButtonModel.PressedImage = CType(resources.GetObject("GcButtonModel.PressedImage"), System.Drawing.Image)
        Me.GcButtonModel.Size = New System.Drawing.Size(125, 40)
        Me.GcButtonModel.TabIndex = 364
        Me.GcButtonModel.TabStop = False
        Me.GcButtonModel.Text = "コンバート"
        Me.GcButtonModel.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcButtonModel.UseVisualStyleBackColor = True
        Me.GcButtonModel.Visible = False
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
        Me.GcShapeButton1.Location = New System.Drawing.Point(776, 441)
        Me.GcShapeButton1.Name = "GcShapeButton1"
        Me.GcShapeButton1.NormalImage = CType(resources.GetObject("GcShapeButton1.NormalImage"), System.Drawing.Image)
        Me.GcShapeButton1.PressedImage = CType(resources.GetObject("GcShapeButton1.PressedImage"), System.Drawing.Image)
        Me.GcShapeButton1.Size = New System.Drawing.Size(125, 40)
        Me.GcShapeButton1.TabIndex = 365
        Me.GcShapeButton1.TabStop = False
        Me.GcShapeButton1.Text = "そろばんコンバート"
        Me.GcShapeButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.GcShapeButton1.UseVisualStyleBackColor = True
        Me.GcShapeButton1.Visible = False
        '
        'GcLabelSname
        '
        Me.GcLabelSname.Font = New System.Drawing.Font("メイリオ", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel, CType(128, Byte))
        Me.GcLabelSname.Location = New System.Drawing.Point(709, 25)
        Me.GcLabelSname.Margin = New System.Windows.Forms.Padding(0)
        Me.GcLabelSname.Name = "GcLabelSname"
        Me.GcLabelSname.Size = New System.Drawing.Size(242, 32)
        Me.GcLabelSname.TabIndex = 366
        Me.GcLabelSname.TextHAlign = GrapeCity.Win.Common.TextHAlign.Far
        Me.GcLabelSname.TextVAlign = GrapeCity.Win.Common.TextVAlign.Center
        '
        'fログイン
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(960, 540)
        Me.ControlBox = False
        Me.Controls.Add(Me.GcLabelSname)
        Me.Controls.Add(Me.GcShapeButton1)
        Me.Controls.Add(Me.GcButtonModel)
        Me.Controls.Add(Me.GcLabelVersion)
        Me.Controls.Add(Me.GcButtonEnd)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GcButtonStart)
        Me.Controls.Add(Me.imTPass)
        Me.Controls.Add(Me.AccountIdBox)
        Me.Controls.Add(Me.Lerror)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fログイン"
        CType(Me.AccountIdBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.imTPass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents AccountIdBox As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents imTPass As GrapeCity.Win.Editors.GcTextBox
    Friend WithEvents GcButtonStart As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents GcLabelVersion As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents Lerror As Label
    Friend WithEvents Timer1 As Timer
    Friend WithEvents GcButtonModel As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeButton1 As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabelSname As GrapeCity.Win.Buttons.GcLabel
End Class

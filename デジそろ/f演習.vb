' Holds the per-instance fields of a Windows Forms form, builds its designer controls in the
' constructor, and on disposal releases the component container before the base form cleans up.
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f演習
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Dim all As Control()    '上
    Dim inCnt As Integer    '初期処理に入った？
    ''' <summary>
    ''' Declared without As, so each of its 17 by 6 elements (bounds are inclusive) is Object.
    ''' </summary>
    Dim OBTama(16, 5)       '球の配置場所
    ''' <summary>
    ''' Inclusive bounds give 10 rows by 6 columns of integers.
    ''' </summary>
    Dim wkLocationY(9, 5) As Integer   '球の各ロケーション
    Dim Monfont As Integer  '問題表示フォント
    Dim Homeflg As Boolean  'HOMEボタンフラグ
    Dim _answerCount As Integer '計算機　数字表示用
    Dim wSkipFlg As Boolean '計算機　数字表示用
    Dim wRitu As Double     '１ｍｍがどれだけｐｘの制御を行うのか
    ''' <summary>
    ''' Created once per form instance; with no As clause the field is typed Object.
    ''' </summary>
    Dim ctsAnimation = New CancellationTokenSource() 'アニメーション停止発注
    Dim wImg(2) As Image    '{0:Left,1:Right,2:Center}
    Dim _animationStep As Integer      'アニメーション回数
    ''' <summary>
    ''' Indices 0 through 5 give six flags.
    ''' </summary>
    Dim MoveFlg(5) As Boolean '球が移動中の人(上の段だけ）
    Dim DadaCount(5) As Integer '正解数がカウントされている人
    Dim AnimationMoveFlg As Boolean 'アニメーションで球が移動が終わった人
    Dim ButtonKbn As Integer '1:再挑戦ボタン、2:次へボタンの区分
    Dim GroupIndex As Integer
    Dim ItemIndex As Integer
    Dim HomeHover As Boolean 'ホームポインターが乗っている場合はTrue、それ以外はFalse
    Dim _messageFlag As Boolean 'メッセージを表示している場合Trueそれ以外False
    Dim ResultScale As Integer 'ヘッダーに表示するグレード
    Dim wkMimg As Image 'ちょっと作業用のイメージ
    Public AniNextFlg As Boolean '次へボタンを押しているか？

    Dim MonValue As Integer 'そらぶん用：次の問題を解くときに問題文の初期値を代入
    Dim wkMonSoroban As String 'そらぶん用：次の問題を解くときに問題文の初期値を代入
    Dim alData As System.Collections.ArrayList 'データ格納用
    Dim alSorobanData As System.Collections.ArrayList '割り算データ用
    Dim alSorobanMovData As System.Collections.ArrayList '割り算データの移動記憶用
    Dim mondaicnt As Integer '表示問題数
    Dim alMondai As System.Collections.ArrayList '表示用データ

    Dim _questionNo As Integer '問題の適用番号
    Dim _currentQuestionNo As Integer
    Dim wkAnswer As Decimal '７問用（回答した数字）
    ''' <summary>
    ''' Six Object slots, indices 0 through 5.
    ''' </summary>
    Dim _pictures(5) As Object

    Dim EndStreamFlg As Boolean
    Dim MendFlg As Boolean

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes the base Dispose run even if disposing the container throws.
        Try
            ' Skipped when called with disposing False or when no container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

' Windows form whose partial class holds grid state arrays and a stopwatch, builds its controls in
' the constructor through InitializeComponent, and releases the designer container before base
' disposal.
Partial Public Class f演習九九ます計算
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Private _leftOperands(10) As Object 'タイトル用
    Private _bottomLabels(10) As Object '計算用
    ''' <summary>
    ''' An upper bound of 10 gives indices 0 through 10, so this is an 11 by 11 grid.
    ''' </summary>
    Private LAnswer(10, 10) As Object '解答の格納、計算判定用＋出題数
    Private _numbers(10) As Integer 'ワークテーブルの数最初のテーブルに保

    Private _stopwatch As New Stopwatch '制限時間の設定

    Public Sub New()
        InitializeComponent()
    End Sub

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
End Class

' Holds the form's shared state: an array of controls, two integer counters, a Boolean flag and an
' ArrayList of records.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f演習九九ます計算
    Inherits System.Windows.Forms.Form

    Private all() As Control '全てのコントロールをまとめるのに使う

    '描画用
    Private inCnt As Integer

    'タイム

    'ミスカウント
    Private Mcnt As Integer

    'クリア計画
    Private wClearFlg As Boolean

    '■記録（4マスで1組）
    Private alData As ArrayList

End Class

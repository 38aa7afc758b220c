' Declares the controls and working state of a Windows Forms practice screen, in a designer-marked
' partial class whose other parts share these fields. Most controls are GrapeCity labels and shape
' buttons declared WithEvents, so methods elsewhere in the class can attach to their events with
' Handles clauses. Answer and coin labels are numbered 1 to 9, one per question, alongside labels
' for problem text and timing. Plain fields hold the question count, the input order, a
' first-input flag, a page number and a copied data list.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f演習すうトレともだち
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。

    Friend WithEvents GcLAnswer9 As GrapeCity.Win.Buttons.GcLabel
    ''' <summary>
    ''' The numbered labels form one group per question, so a renamed field must also be renamed
    ''' wherever designer code or a Handles clause refers to it.
    ''' </summary>
    Friend WithEvents ProblemLabel81 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents CoinLabel9 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel8 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel73 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLAnswer8 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel71 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents CoinLabel8 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel63 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLAnswer7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel61 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents CoinLabel7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel53 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLAnswer6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel51 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents CoinLabel6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel5 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel43 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLAnswer5 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel41 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents CoinLabel5 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel33 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLAnswer4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel31 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents CoinLabel4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel23 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLAnswer3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel21 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents CoinLabel3 As GrapeCity.Win.Buttons.GcLabel
    ''' <summary>
    ''' Shape buttons are also declared WithEvents, which lets click handlers bind to them by name
    ''' rather than through AddHandler calls.
    ''' </summary>
    Friend WithEvents GcButtonAgainB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLTime As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel13 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLAnswer2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel11 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents CoinLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ProblemLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLAnswer1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents TimeLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents CoinLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonStartB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents TimeLabel3 As GrapeCity.Win.Buttons.GcLabel
    ''' <summary>
    ''' Lname is a standard Windows Forms Label rather than a GrapeCity control, so only the base
    ''' Label members are available on it.
    ''' </summary>
    Friend WithEvents Lname As Label

    ''' <summary>
    ''' The array is declared without a size, so it stays Nothing until the load step fills it, and
    ''' any earlier access would fail with a null reference.
    ''' </summary>
    Dim all() As Control    'すべてのコントロールのコレクション 読込時生成

    ''' <summary>
    ''' Integer fields start at 0, so the question count reads 0 until it is set.
    ''' </summary>
    Dim inCnt As Integer    '全ての設問数

    ''' <summary>
    ''' The input order also starts at 0 before any assignment.
    ''' </summary>
    Dim _inputCounter As Integer    '順番

    '一問ごとの2次元配列 9問×10行(ID,問題文,問題数値,入力数値,解答,M,順番,結果,速度,記入)
    'ID(問題ID),枠(M),順番(S),問題文(wTx1),問題数値(0),入力数値(1),解答(2),結果(3),秒数(4),設問数(5)

    Dim wStartFlg As Boolean    '最初に入力かどうかの判定
    ''' <summary>
    ''' wPage likewise starts at 0 until it is assigned.
    ''' </summary>
    Dim wPage As Integer

    ''' <summary>
    ''' ArrayList is untyped, so each element read from alData must be cast to its real type, and
    ''' the field is Nothing until a copy is assigned.
    ''' </summary>
    Dim alData As ArrayList   'DSからコピーしたデータ
End Class

' Declares the designer part of a Windows Forms form: GrapeCity shape buttons, labels, number
' editors and a shortcut component, two picture boxes and two Windows Forms timers. It also holds
' private working fields that keep state between events, such as counters, a decimal answer, an
' image, a DataTable, ArrayLists, a font and a clSQL reference. Dispose frees the designer
' container before the base form cleans up. The constructor must run InitializeComponent before
' any of the control fields can be used.
Imports GrapeCity.Win.Buttons
Imports GrapeCity.Win.Editors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f演習問題2
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the component container throws,
        ' so the form's own window resources are still released.
        Try
            ' disposing is False when the call comes from finalization, and managed objects must
            ' not be touched then; components stays Nothing if nothing was ever added to the
            ' container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means any handler declared with a Handles clause is detached from the old control
    ''' and attached to the new one each time a field is assigned, so reassigning a field moves its
    ''' event wiring too.
    ''' </summary>
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton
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
    Friend WithEvents GcButtonCalculatorDel As GrapeCity.Win.Buttons.GcShapeButton
    ''' <summary>
    ''' Timer and SOROTimer are separate timers, and each raises its own Tick on the UI thread.
    ''' </summary>
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents GcLabelBatu As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelMaru As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents ClearPicture As System.Windows.Forms.PictureBox
    Friend WithEvents GcLabelMsg2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelMsg1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelDebug As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonDecideB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents InputNumber As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents GcButtonAgainL As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonGrade As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonModel As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonneNextQ As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents PicSoroban As System.Windows.Forms.PictureBox
    Friend WithEvents GcLabelAnswer As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcNumAnswer As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcButtonneNext As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabelTMon As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelMon As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelEqual As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelLv As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelTitle As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents LabelMon2 As System.Windows.Forms.Label
    Friend WithEvents GcShapeHome As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonRestart As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonPause As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents SOROTimer As System.Windows.Forms.Timer

    ''' <summary>
    ''' Stays Nothing until assigned, so code that loops over it must first check that it has been
    ''' filled.
    ''' </summary>
    Private all() As Control
    Dim inCnt As Integer
    Dim _displayMode As Integer

    Private wRitu As Double
    Private _labelOffsetX As Double
    Private _labelOffsetY As Double
    Private _labelOffsetY2 As Double

    Private wki As Integer
    Private wkj As Integer
    Private _questionNo As Integer
    Private wkMno As Integer
    Private wkMcnt As Integer
    ''' <summary>
    ''' Decimal stores base-10 fractions exactly, so an answer like 0.1 + 0.2 compares equal to 0.3,
    ''' which Double would not guarantee.
    ''' </summary>
    Private wkAnswer As Decimal
    Private wkMimg As Image
    Private _decimalShift As Integer

    Private mSQL As clSQL

    'ソロバンタイマー用
    Private SOROrs As DataTable
    ''' <summary>
    ''' Like the other Integer fields here, it starts at 0 until code sets it.
    ''' </summary>
    Private SORRen As Integer
    Private SORMRen As Integer
    Private SORWait As Integer

    Private Mfont As Font
    Private wOtkbn As Integer

    Private alData As ArrayList         '問題データ用
    Private alMondaiiti As ArrayList    '問題取得用
    Private alMondai As ArrayList       '問題設定用
    ''' <summary>
    ''' Starts as False when the form is created.
    ''' </summary>
    Private EndStreamFlg As Boolean     '問題ファイル読込終了フラグ

    ''' <summary>
    ''' InitializeComponent creates and lays out the controls, so it must run before anything reads
    ''' the WithEvents fields.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class

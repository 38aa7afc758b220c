' Holds the designer-side portion of a Windows Forms form built from GrapeCity controls: trial and
' result labels, a number input editor, start, end, record and playback shape buttons, picture
' boxes, a shortcut component and a timer. It also keeps the form's working state: value arrays, a
' counter, a stopwatch and a mistake count. The constructor runs InitializeComponent, and until
' that call the control fields are Nothing.
Imports GrapeCity.Win.Editors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class f演習すうトレ十ます
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Dispose still runs when disposing the component
        ' container throws.
        Try
            ' When disposing is False, the call comes from finalization, so the managed container
            ' is left alone.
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
    ''' WithEvents lets Handles clauses bind to these controls, and assigning a new instance moves
    ''' those handlers to it.
    ''' </summary>
    Friend WithEvents _labelM4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _calcLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _calcLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _calcLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _labelM3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _pictureBox3 As PictureBox
    Friend WithEvents _pictureBox2 As PictureBox
    Friend WithEvents _pictureBox1 As PictureBox
    Friend WithEvents _labelM2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _labelM1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _wordLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _label20 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _trialLabel10 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _label19 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _label18 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _label17 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _label16 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _label15 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _trialLabel9 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _trialLabel8 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _trialLabel7 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _trialLabel6 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _trialLabel5 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _label14 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _label13 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _label12 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _label11 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _lastLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _trialLabel4 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _trialLabel3 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _trialLabel2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents _trialLabel1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonStartB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Lname As Label
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents _numberInput As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents GcLabelLv As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents GcLabel As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonPlayback As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcButtonRecord As GrapeCity.Win.Buttons.GcShapeButton

    ''' <summary>
    ''' Declared without a size, so it stays Nothing until an array is assigned.
    ''' </summary>
    Dim all() As System.Windows.Forms.Control
    Dim inCnt As Integer
    ''' <summary>
    ''' A VB bound of 10 gives 11 slots, indices 0 to 10. LAnswer is 11 by 11, so it has 121 Object
    ''' cells.
    ''' </summary>
    Dim _textValues(10), _labelValues(10), LAnswer(10, 10) As Object '文字テキストを抽出する配列,順番
    ''' <summary>
    ''' Also has 11 elements. They all start at 0.
    ''' </summary>
    Dim _numbers(10) As Integer
    ''' <summary>
    ''' Created along with the form but not running. It counts time only after Start is called.
    ''' </summary>
    Dim _stopwatch As New System.Diagnostics.Stopwatch
    Dim _mistakeCount As Integer
    ''' <summary>
    ''' Stays Nothing until an ArrayList is assigned, so using it earlier throws.
    ''' </summary>
    Dim alData As ArrayList

    Public Sub New()
        InitializeComponent()
    End Sub

End Class

' Declares one part of a Windows Forms form: its GrapeCity and standard controls, plus integer,
' decimal, flag, SQL and DataTable fields that hold the form's running state. The constructor
' builds the controls through InitializeComponent. The Dispose override releases the shared
' components container and then the base form.
Imports GrapeCity.Win.Buttons
Imports GrapeCity.Win.Editors
Imports System.Math
Imports System.Data.SqlClient
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class f演習問題1
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the class bind to these controls' events, and
    ''' assigning a new control to a field moves its handlers to that control.
    ''' </summary>
    Friend WithEvents GcButtonEnd As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents _circlePicture As System.Windows.Forms.PictureBox
    Friend WithEvents GcLabelMsg2 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelMsg1 As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelDebug As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcButtonDecideB As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShortcut1 As GrapeCity.Win.Editors.GcShortcut
    Friend WithEvents GcLabelAnswer As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcNumAnswer As GrapeCity.Win.Editors.GcNumber
    Friend WithEvents GcButtonneNext As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcLabelLv As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcLabelTitle As GrapeCity.Win.Buttons.GcLabel
    Friend WithEvents GcShapeHome As GrapeCity.Win.Buttons.GcShapeButton
    Friend WithEvents GcShapeButton1 As GrapeCity.Win.Buttons.GcShapeButton

    Dim _displayMode As Integer

    Dim _currentProblemIndex As Integer
    Dim _lastProblemIndex As Integer
    Dim wkMcnt As Integer
    Dim wkAnswer As Decimal

    Dim _queueMoves As Boolean
    Dim wOflg As Boolean
    Dim wStop As Boolean

    Dim mSQL As clSQL
    Dim SOROrs As DataTable
    Dim SORRen As Integer
    Dim SORMRen As Integer


    ''Asyncメソッドがキャンセルされたかを取得する。
    ''CancellationTokenのIsCancellationRequestedでチェック
    Private ctsAnimation As Object = New System.Threading.CancellationTokenSource()
    ''' <summary>
    ''' Typed As Object, so calls on these token sources need late binding. Each source is created
    ''' when the form instance is constructed.
    ''' </summary>
    Private ctsOte As Object = New System.Threading.CancellationTokenSource()

    Private alMondaiiti As ArrayList

    Private EndStreamFlg As Boolean

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because it creates and
    ''' assigns those controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the container throws. The
        ' container is released only on the disposing path and only when it exists.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

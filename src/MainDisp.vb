' Declares part of the main window form: its controls, held as WithEvents fields, a serial port,
' and the form-level state and numeric codes that its methods share. Option Strict Off allows late
' binding and implicit narrowing conversions throughout the class. Two separate constant sets are
' defined: request codes 0 to 11 and column codes 5 to 18. Their values overlap, so a number's
' meaning depends on which set it is compared against. The flags, strings and bar graph array
' start at their defaults (False, Nothing) until assigned.
Option Strict Off
Imports System.Runtime.InteropServices
Imports System.IO.Ports
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainDisp
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets methods of this class bind to their events through
    ''' Handles clauses, and assigning a new control to a field moves those handlers from the old
    ''' control to the new one.
    ''' </summary>
    Friend WithEvents Lbl_WAIT As System.Windows.Forms.Label
    Friend WithEvents UserUnitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Lbl_EI4 As System.Windows.Forms.Label
    Friend WithEvents Lbl_EI3 As System.Windows.Forms.Label
    Friend WithEvents Lbl_EI2 As System.Windows.Forms.Label
    Friend WithEvents Lbl_EI1 As System.Windows.Forms.Label
    Friend WithEvents MVScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents BtnAUTO As System.Windows.Forms.Button
    Friend WithEvents BtnAT As System.Windows.Forms.Button
    Friend WithEvents BtnPROG As System.Windows.Forms.Button
    Friend WithEvents LblAUTO As System.Windows.Forms.Label
    Friend WithEvents LblAT As System.Windows.Forms.Label
    Friend WithEvents LblRUN As System.Windows.Forms.Label
    Friend WithEvents LblPROG As System.Windows.Forms.Label
    Friend WithEvents BtnRUN As System.Windows.Forms.Button
    Friend WithEvents LblREM As System.Windows.Forms.Label
    Friend WithEvents BtnREM As System.Windows.Forms.Button
    Friend WithEvents MVScrollBar3 As System.Windows.Forms.VScrollBar
    Friend WithEvents MVScrollBar2 As System.Windows.Forms.VScrollBar
    Friend WithEvents TimerChart As System.Windows.Forms.Timer
    Friend WithEvents Channelname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSTEP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnPV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnSV As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnTime As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOUT1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnOUT2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnAT As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnEVT1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnEVT2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnEVT3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnEVT4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnEVT5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnUP As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnDown As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnEI1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnEI2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnEI3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColumnEI4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CkbSynchro2 As System.Windows.Forms.CheckBox
    Friend WithEvents CkbSynchro As System.Windows.Forms.CheckBox
    Friend WithEvents LblLogMsg As System.Windows.Forms.Label
    Friend WithEvents Lbl_Set358 As System.Windows.Forms.Label
    Friend WithEvents Lbl_358 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents ProgressBar4 As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' SerialPort raises DataReceived on a secondary thread, so a handler for it that updates these
    ''' controls must marshal the call back to the UI thread.
    ''' </summary>
    Friend WithEvents SerialPort1 As System.IO.Ports.SerialPort

    Dim _tabPageManager As TabPageManager
    '通信用コマンド
    Dim wtime As Short

    ''' <summary>
    ''' Both command strings are Nothing until assigned.
    ''' </summary>
    Dim RCmdType As String
    Dim WCmdType As String
    Dim tabNo1 As Integer
    Dim tabNo2 As Integer

    'データ取得方向 非同期でのデータ受信を行うためイベント
    Const Com_pv As Integer = &H0&           'PV取得
    ''' <summary>
    ''' These request codes run from 0 to 11 (&amp;H0 to &amp;HB) and are distinct from one another.
    ''' They share values with the column codes below, for example Com_mv2 and OUT1 are both 5, so
    ''' the two sets must not be compared with each other.
    ''' </summary>
    Const Com_status1 As Integer = &H1&      'DI状態
    Const Com_status2 As Integer = &H2&      'DI状態
    Const Com_svnow As Integer = &H3&        'SV（変更後）の取得
    Const Com_mv1 As Integer = &H4&          'MV値
    Const Com_mv2 As Integer = &H5&          'MV値
    Const Com_ct1 As Integer = &H6&          'CT値
    Const Com_ct2 As Integer = &H7&          'CT値
    Const Com_pro As Integer = &H8&          'プログラム値
    Const Com_step As Integer = &H9&         'ステップ
    Const Com_manu As Integer = &HA&         'マニュアルに関わるコマンド
    Const Com_bargraph As Integer = &HB&     '棒グラフ表示用パラメータ

    ''' <summary>
    ''' Values 5 through 18 follow the same sequence in which ColumnOUT1 through ColumnEI4 are
    ''' declared, after the five columns Channelname to ColumnTime. For example, OUT1 is 5, AT is 7
    ''' and EVT3 is 10.
    ''' </summary>
    Const OUT1 As Integer = &H5&              '接点出力OUT1
    Const OUT2 As Integer = &H6&              '接点出力OUT2
    Const AT As Integer = &H7&              'AT
    Const EVT1 As Integer = &H8&              'EVT1
    Const EVT2 As Integer = &H9&              'EVT2
    Const EVT3 As Integer = &HA&              'EVT3
    Const EVT4 As Integer = &HB&              'EVT4
    Const EVT5 As Integer = &HC&              'EVT5
    Const UP As Integer = &HD&                'UP
    Const DOWN As Integer = &HE&              'DOWN
    Const EI1 As Integer = &HF&               'EI1
    Const EI2 As Integer = &H10&              'EI2
    Const EI3 As Integer = &H11&              'EI3
    Const EI4 As Integer = &H12&              'EI4

    Dim Tabmsg As String
    Dim Tabmsg2 As String

    ''' <summary>
    ''' Declared without bounds, so it is Nothing until sized or assigned, and indexing it before
    ''' then throws NullReferenceException.
    ''' </summary>
    Dim BarGraphArray() As BarGraph

    ''' <summary>
    ''' Both flags start as False.
    ''' </summary>
    Dim TraceBtnflg As Boolean
    Dim LogBtnflg As Boolean

End Class

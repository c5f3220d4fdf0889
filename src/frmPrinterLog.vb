' Holds part of the printer log form: disposal of its designer component container, two labels,
' constants and public fields for log reading state, and private settings for a monitoring run
' (interval, repeat type and time, file path and name, count, stopwatch) beside a CSV file helper.
Imports System.Runtime.InteropServices
Imports System.IO                          ' For File I/O
Imports System.Threading
Imports DS2Control

Imports System.Windows.Forms.DataVisualization.Charting


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPrinterLog
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block means base disposal still runs if disposing the components throws.
        Try
            ' Components are released only on explicit disposal, never on the finalizer path where
            ' disposing is False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label

#Region "Constant/Variable Declarations"

    Const REQ_CURRENT_LOG As Integer = -1
    Const BUFFER_SIZE As Integer = 512
    Const LOG_MSG_HEAD_SIZE As Integer = 32

    Public stLogInfoData As CX2Protocol.LogInfoStruct = New CX2Protocol.LogInfoStruct()
    Public sCurRecPos As Integer = 0
    Public sbErrLogMode As Boolean = True

#End Region

#Region "Form procedures"

    ' for monitoring
    Dim csvMonLogFile As New CSVFileIO
    Private sMonPrmInterval As Integer
    Private sMonPrmRepeatType As DlgMonitorConfig.MonRepeatType
    Private sMonPrmRepeatTime As Integer
    Private sMonPrmFilepath As String
    Private sMonPrmFilename As String
    Private sMonMeasCount As Integer
    Private sMonStopWatch As Stopwatch

    ''' <summary>
    ''' Any further setup belongs after InitializeComponent, once the controls exist.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#End Region

End Class

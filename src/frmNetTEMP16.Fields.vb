' Declares the form's constructor, its disposal override and the state it keeps for each channel,
' held as parallel arrays for an A group and a B group. Every array declared with upper bound 7
' holds eight elements, indices 0 to 7, so one index names the same channel across all A or all B
' arrays.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports System.Drawing.Printing
Imports System.Data.OleDb
Imports EC.Plugins.TCPProtocol
Imports System.Security.Cryptography
Partial Public Class frmNetTEMP16
    Inherits System.Windows.Forms.Form

#Region "Windows 窗体设计器生成的代码 "

    Public Sub New()
        MyBase.New()
        '该调用是 Windows 窗体设计器所必需的。
        InitializeComponent()
    End Sub

    '窗体重写 dispose 以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        Try
            If Disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' MyBase.Dispose sits in Finally so the base form is still released when disposing the
            ' components throws.
            MyBase.Dispose(Disposing)
        End Try
    End Sub

#End Region
    Private turnNO As Integer = 1
    Private AFirstData(7) As Boolean
    Private AMaxTemp(7), AAvgTemp(7), AMinTemp(7) As Double      ''''实时数据用到的变量

    Private BFirstData(7), BMaxTemp(7), BMinTemp(7), BAvgTemp(7) As Double      ''''B串口最高最低温度的临时计算变量

    Dim threadFlag As Boolean = False
    Private AUperLimit(7), ALowerLimit(7), BUperLimit(7), BLowerLimit(7) As Double
    Private saveFileDirectroy As String = "c:\NetTEMP 16"
    Private saveFileInterval As Integer = 1
    Private saveFileTimeCount As Integer = 1
    Private sendMailCount As Integer = 0

    Private ARealTemp(7), BRealTemp(7) As String
    ''' <summary>The last reading of channel turnNO: index 0 for group A, 1 for group B.</summary>
    Private readTemp(1) As Double
    Dim MailSueecss As Integer = 0                               '''0为ok

    Private AError(7), Berror(7) As Double
    Private AOldTemp(7) As Double
    ''' <summary>
    ''' The counters start at zero and the first-read flags start True for each of the eight
    ''' channels; these initializer lists need exactly eight entries to match the other arrays.
    ''' </summary>
    Private AExceptionCount() As Integer = {0, 0, 0, 0, 0, 0, 0, 0}
    Private AIsFirstRead() As Boolean = {True, True, True, True, True, True, True, True}
    Private BOldTemp(7) As Double
    Private BExceptionCount() As Integer = {0, 0, 0, 0, 0, 0, 0, 0}
    Private BIsFirstRead() As Boolean = {True, True, True, True, True, True, True, True}
    Private readTimeCount As Integer = 1


    Private ChartxA As Long = 0




    ''' <summary>
    ''' The table is created at declaration, so it is never Nothing on first use.
    ''' </summary>
    Dim htShowText As Hashtable = New Hashtable
    Dim isFormLoadOver As Boolean = False
    Dim isUserCheckedA(7) As Boolean
    Dim isUserCheckedB(7) As Boolean
End Class

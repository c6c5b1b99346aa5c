Option Strict Off
Option Explicit On

Imports microsoft.visualbasic

Imports System.Object
Imports System.Collections

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmNetTEMP16
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Class-level Dim fields are private and start as False until code sets them.
    ''' </summary>
    Dim hasReadingA As Boolean
    Dim hasReadingB As Boolean
    ''' <summary>
    ''' A VB.NET Long is 64-bit and starts at 0 when the form is created.
    ''' </summary>
    Dim ListNo As Long '设置实时数据里面的列表项的序号记录保存文件时的列表的序号没有提前为0

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods handle these controls' events through Handles clauses, and Friend
    ''' makes the controls reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents plHelpMain As System.Windows.Forms.Panel
    Friend WithEvents plAboutMain As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents labVision As System.Windows.Forms.Label
    Friend WithEvents lblTest As System.Windows.Forms.Label

End Class

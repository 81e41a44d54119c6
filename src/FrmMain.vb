' Declares the controls of the main window: a menu strip, tool strip, status strip, tree view,
' panels, labels, buttons and a timer. It also holds a few private fields for integer indexes and
' printing state, and overrides Dispose to release the form's component container. Every control
' field is WithEvents, so methods of the class can attach to its events with Handles clauses. The
' base Form disposal must run last, whatever happens before it.
Imports System.IO.Ports
Imports System.IO
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields rebind any Handles-bound handlers whenever a new control instance is
    ''' assigned. Code that replaces one of these items therefore keeps its event wiring without
    ''' calling AddHandler.
    ''' </summary>
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Splitter2 As System.Windows.Forms.Splitter
    Friend WithEvents 连接EToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 端口UToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 读取配置RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 写入配置WToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 选项TToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 模块MToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TALDAVEX6DGMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 语言ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 中文ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 英文ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so a Tick handler can read and update
    ''' the controls declared here without marshalling.
    ''' </summary>
    Friend WithEvents TmrMain As System.Windows.Forms.Timer
    Friend WithEvents 操作权限ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents 在线更新ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 另存为ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打印PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' TreeView1 is the only tree control in the form. It sits beside the private index fields
    ''' below, which are plain integers and are not tied to it by anything in this class.
    ''' </summary>
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents BRToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TALDAVEX6DGMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSplitButton2 As System.Windows.Forms.ToolStripSplitButton
    Friend WithEvents TALDAVEX6DGMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel3 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' Despite its name, ToolStripTextBox3 is declared as a ToolStripComboBox. Code touching it
    ''' must use combo-box members such as Items and SelectedIndex, not text-box-only ones.
    ''' </summary>
    Friend WithEvents ToolStripTextBox3 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripLabel5 As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' ToolStripSplitButton1 is likewise declared as a ToolStripComboBox, not a split button, so it
    ''' has no DropDownItems or ButtonClick of a split button.
    ''' </summary>
    Friend WithEvents ToolStripSplitButton1 As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel4 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents ToolStripTextBox4 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel5 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' The progress bar lives in the status strip. Its Value must stay between Minimum and Maximum,
    ''' or setting it throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel6 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents 语言LanguageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 简体中文ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 英文EnglishToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TALDAVEX6BTBMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TALDAVEX6BTBMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TALDAVEX6BTBMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HMCEDGMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TALDAVEX6EDGMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TALDAVEX6EDGMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PlcToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' PNodeIndex and ChildIndex are Integer fields and start at 0 until some method assigns them,
    ''' so 0 is indistinguishable from a real first index.
    ''' </summary>
    Private PNodeIndex As Integer
    Private ChildIndex As Integer
    ''' <summary>
    ''' The print-related fields are reference types and stay Nothing until assigned. Any code that
    ''' reads them must first check they were set.
    ''' </summary>
    Private printFont As System.Drawing.Font
    ''' <summary>
    ''' Two StreamReader fields keep open readers across calls. A reader left assigned keeps its
    ''' underlying file open until it is closed or disposed.
    ''' </summary>
    Private streamToPrintTemp As System.IO.StreamReader
    Private streamToPrint As System.IO.StreamReader
    ''' <summary>
    ''' PageNum is an Integer and starts at 0 on each new form instance.
    ''' </summary>
    Private PageNum As Integer

    'Form 覆写 Dispose 以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block guarantees the base Form disposal runs even if components.Dispose
        ' throws. As a result, the window handle and base resources are still released.
        Try
            ' When disposing is False, the call comes from the finalizer, where other managed
            ' objects must not be touched. components is Nothing when no container-owned component
            ' was created, so both checks prevent a NullReferenceException and finalizer-time
            ' access.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The same disposing flag is passed on, so the base class distinguishes an explicit
            ' Dispose from finalization exactly as this override did.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

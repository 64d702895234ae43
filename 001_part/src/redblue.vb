Imports System.IO 'file imports
Imports System.Runtime.InteropServices
Imports System
Imports System.Math
Imports System.Text
Imports System.Threading
Imports System.ComponentModel
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class redblue
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for the non-visual components the designer creates, such as the ImageList,
    ''' ToolTip, timers and context menus.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ToolStripButton_智能投注 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' This is also a Forms Timer, so Tick runs on the UI thread with the same limits as the clock
    ''' timer above.
    ''' </summary>
    Friend WithEvents Timer_update As System.Windows.Forms.Timer

    Private class_selectno As SelectNo
#Region "变量定义"
    ''' <summary>
    ''' Shared, so this one connection object serves every redblue instance at once; opening,
    ''' closing or replacing it from one form changes it for all of them, and the field keeps its
    ''' value after any single form is closed.
    ''' </summary>
    Public Shared conn As OleDbConnection

    Private pageIndex As Integer '当前页
    Private pageCount As Integer '总页数

    Private int_get_zhu As Integer

    ''' <summary>
    ''' These lists are Public, so other forms can replace or change them. They hold Object and stay
    ''' Nothing until assigned.
    ''' </summary>
    Public blue_ary As ArrayList
    Public red_ary As ArrayList



    ''' <summary>
    ''' These counters are form-level, not local, so every method and thread that uses them sees one
    ''' shared value. A method that loops on i and calls another method that also sets i gets it
    ''' back changed.
    ''' </summary>
    Private i As Integer
    Private j As Integer
    Private star_int As Integer
    Private end_int As Integer

    ''' <summary>
    ''' Long is wider than the Integer row indexes a DataGridView uses, so converting this to a row
    ''' index throws OverflowException above 2147483647.
    ''' </summary>
    Private del_row As Long
    ''' <summary>
    ''' Typed as the untyped Array base, so elements come back as Object through GetValue or late
    ''' binding, and its rank and bounds depend on the array assigned.
    ''' </summary>
    Private rb As Array

    ''' <summary>
    ''' Byte holds only 0 to 255. Converting a value outside that range, for example -1 or 256 from
    ''' a ComboBox, throws OverflowException instead of wrapping.
    ''' </summary>
    Private error_min As Byte
    Private error_max As Byte
    Private guolv_error_yesno As Boolean

    Private th_gl As Threading.Thread
    Private progress As progress
    ''' <summary>
    ''' A Forms Timer raises Tick on the UI thread. The handler can touch controls directly, but
    ''' while it runs the form cannot repaint or respond.
    ''' </summary>
    Private timer As System.Windows.Forms.Timer

    '<miss  yilou>
    ''' <summary>
    ''' Typed as the untyped Array base, so elements come back as Object through GetValue or late
    ''' binding. Its rank and lower bound depend on whatever array is assigned to it.
    ''' </summary>
    Private red_kjhm As Array

#End Region
End Class

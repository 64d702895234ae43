' Holds the form's state as fields: helper-class instances, working ArrayLists, a StringBuilder, a
' one-slot thread array and fixed lists of two-digit strings; the constructor builds the designer
' controls and Dispose releases them.
Imports System.Threading
Imports System.Threading.Thread
Imports System.ComponentModel.BackgroundWorker
Imports System.Text
Partial Public Class redblue
    Inherits System.Windows.Forms.Form

    Public s_c As New search_controls                                              '实例化用户控件
    Dim classTouzhu As New Class_TouZhu
    Dim arrList As New ArrayList
    Dim classfenye As New Class_FenYe
    Dim classzhushui As New Class_ZhuShui
    Dim pagesize As Integer = 100
    Dim blueball_count As Int16 = 1
    Dim classputongdantuo As New Class_PuTongDanTuo
    Public first_tz As Boolean = False, fushi_tz As Boolean = False
    Dim tiaojian_blue_not_Enabled() As String = {"02", "05", "10", "11", "12", "13", "14", "16", "17", "18", "19", "20", "21", "22", "23", "29", "30"}
    Dim other As New other

    ''' <summary>
    ''' In VB, a(5) has six slots, indices 0 through 5.
    ''' </summary>
    Dim a(5) As String, blue_str As String = ""
    Dim str As String = ""
    Dim sb As New StringBuilder
    Dim guolv_end As New ArrayList
    ''' <summary>
    ''' With As New in a multi-name Dim, each of the five names gets its own separate ArrayList.
    ''' </summary>
    Dim guolv_select, guolv_min, guolv_max, guolv_blue, guolv_error As New ArrayList  '过滤前，保存选择的数据,定义过滤最小值的数据,定义过滤最大值的数据
    ''' <summary>
    ''' th(0) holds exactly one Thread slot.
    ''' </summary>
    Dim th(0) As Thread

    Dim zhongzhushuo As Integer = 0
    Dim zhishuo_number As String = "01,02,03,05,07,11,13,17,19,23,29,31"               '必选的质数
    ''' <summary>
    ''' red_yilou(34) has 35 slots, indices 0 through 34.
    ''' </summary>
    Dim red_yilou(34) As Integer
    Dim classFangAn As New Class_FangAn

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally runs the base disposal even when components.Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class

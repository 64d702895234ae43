''' <summary>
''' Previews and prints a list of text lines in one column or several. set_arr splits the caller's
''' entries into arrList. It needs to run before the form loads, because Load starts the preview and
''' the page handler reads arrList. start_print builds a fresh PrintDocument that the preview, the
''' print dialog and the page setup share, then asks the preview to render again. pd_BeginPrint
''' resets the position state at the start of each render. pd_Printpage then draws one page per call
''' and carries arrIndex over to the next call. With more than one column, the first page call lays
''' every item into fixed-width rows in arr_out, and the later pages draw those rows. Changing the
''' font, the page setup or the column count rebuilds the document through start_print.
''' </summary>
Public Class Form_Print
    ''' <summary>
    ''' Split lines from set_arr; the single-column layout draws them directly, and the multi-column
    ''' layout builds its rows from them.
    ''' </summary>
    Private arrList As ArrayList
    ''' <summary>
    ''' Rows for the multi-column layout. They are built on the first page, and cleared when a
    ''' render begins and after its last page.
    ''' </summary>
    Private arr_out As ArrayList = New ArrayList
    ''' <summary>
    ''' Index of the next item to draw, in arrList or arr_out depending on the column count. It
    ''' persists between page calls, so each page continues where the previous one stopped.
    ''' </summary>
    Private arrIndex As Integer = 0
    Private pageCount As Integer = 0
    ''' <summary>
    ''' Column count. start_print raises values below 1 to 1.
    ''' </summary>
    Private column As Short = 3
    ''' <summary>
    ''' Tells the page handler to build arr_out only on the first page of a render.
    ''' </summary>
    Private isFirstPage As Boolean = False
    Private Sub Form_Print_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        start_print()
    End Sub

    Private Sub 字体ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 字体ToolStripMenuItem.Click
        If FontDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            start_print()
        End If
    End Sub
    ''' <summary>
    ''' 打印机参数设置
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 打印ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 打印ToolStripMenuItem.Click
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The preview may leave its own controller on the document; this one sends it to the printer.
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
            PrintDocument1.Print()

        End If

    End Sub
    ''' <summary>
    ''' 开始打印
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub start_print()
        ' Resets the position so a rebuilt document starts from the first item.
        arrIndex = 0
        pageCount = 0
        If Not (column > 0) Then
            column = 1
        End If
        isFirstPage = True
        ' A new document each time means the two handlers below are attached once to it. Attaching
        ' them again to the same document would run each page handler twice per page and advance
        ' arrIndex twice.
        PrintDocument1.Dispose()
        PrintDocument1 = New System.Drawing.Printing.PrintDocument
        PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
        PrintDocument1.PrinterSettings = PageSetupDialog1.PrinterSettings
        ' The dialog and the preview share this document, so printing uses the same settings and
        ' handlers the preview shows.
        PrintDialog1.Document = PrintDocument1
        PrintPreviewControl1.Document = PrintDocument1
        AddHandler PrintDocument1.BeginPrint, AddressOf pd_BeginPrint
        AddHandler PrintDocument1.PrintPage, AddressOf pd_Printpage
        ' Makes the preview run BeginPrint and PrintPage again over the whole document.
        PrintPreviewControl1.InvalidatePreview()
    End Sub
    ''' <summary>
    ''' 每次生成页面前重置位置
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="ev"></param>
    ''' <remarks></remarks>
    Private Sub pd_BeginPrint(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintEventArgs)
        ' Preview and printing each run through the document from the start. Without this reset, a
        ' second run would begin at the end of the list and draw nothing.
        arrIndex = 0
        pageCount = 0
        isFirstPage = True
        arr_out.Clear()
    End Sub
    ''' <summary>
    ''' 在打印页面中生成文本
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="ev"></param>
    ''' <remarks></remarks>
    Private Sub pd_Printpage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim x As Single = 0
        Dim y As Single = 0.0
        x = ev.MarginBounds.Left
        y = ev.MarginBounds.Top
        ' Lines per page is the margin height divided by the line height, rounded down, less the
        ' line left free above the first, so the last line ends above the bottom margin: 900 / 20
        ' and 910 / 20 both give 44. A margin lower than two lines still takes one line a page.
        Dim pageSiz As Single = Math.Floor(ev.MarginBounds.Height / FontDialog1.Font.GetHeight(ev.Graphics)) - 1
        If pageSiz < 1 Then
            pageSiz = 1
        End If
        Dim yAxis As Single = 0
        Dim n As Integer = 0
        Dim i, j, k, m As Integer
        Dim outStr As String
        Dim ll As Byte
        yAxis = y
        n = 0
        ' Single column: each arrList item is drawn on its own line, up to pageSiz lines per page.
        If column = 1 Then
            While (arrIndex < arrList.Count) And (n < pageSiz)
                yAxis = yAxis + FontDialog1.Font.GetHeight(ev.Graphics)
                Using brush As New SolidBrush(FontDialog1.Color), format As New StringFormat()
                    ev.Graphics.DrawString(arrList.Item(arrIndex).ToString.Trim(), _
                   FontDialog1.Font, brush, x, yAxis, format)
                End Using
                arrIndex = arrIndex + 1
                n = n + 1
            End While
            pageCount = pageCount + 1
            isFirstPage = False

            ' After the last item, the page selector is refilled with one "第n页" entry per page
            ' drawn in this render.
            If arrIndex >= arrList.Count Then

                ToolStripComboBox_pageIndex.Items.Clear()
                For aa As Integer = 1 To pageCount
                    ToolStripComboBox_pageIndex.Items.Add(String.Format("第{0}页", aa))
                Next
                ToolStripComboBox_pageIndex.SelectedIndex = 0

                ev.HasMorePages = False
            Else
                ev.HasMorePages = True
            End If
        Else
            ' Multi-column rows are built once per render, so later pages only draw from arr_out.
            If isFirstPage Then
                ' m is the number of items per page. Row k of page i starts at item m*i+k, and
                ' each next column is pageSiz further on, so items run down a column first. For
                ' example, with pageSiz 44 and 3 columns, m is 132, and row 0 of page 1 holds
                ' items 132, 176 and 220.
                m = pageSiz * column
                j = 0
                i = 0
                ' Pages are laid out until a row comes out empty.
                While True
                    j = arr_out.Count
                    For k = 0 To pageSiz - 1
                        outStr = ""
                        j = m * i + k
                        For ll = 0 To column - 1
                            ' Past the end of the list a row ends early and may hold fewer than
                            ' column fields.
                            If j >= arrList.Count Then
                                Exit For
                            End If
                            ' Each item is left-aligned in a 30-character field, so each column
                            ' starts at the same place on every row.
                            outStr &= String.Format("{0,-30:G}", arrList(j))
                            j += pageSiz
                        Next
                        ' An empty row means the list is used up, so building stops even in the
                        ' middle of a page.
                        If outStr.Trim = "" Then
                            Exit While
                        End If
                        arr_out.Add(outStr)
                    Next
                    i = i + 1
                End While

            End If

            ' Draws up to pageSiz prebuilt rows, continuing from arrIndex.
            While (arrIndex < arr_out.Count) And (n < pageSiz)
                yAxis = yAxis + FontDialog1.Font.GetHeight(ev.Graphics)
                ev.Graphics.DrawString(arr_out.Item(arrIndex).ToString.Trim(), _
               FontDialog1.Font, Brushes.Black, x, yAxis, New StringFormat())
                arrIndex = arrIndex + 1
                n = n + 1
            End While
            pageCount = pageCount + 1
            isFirstPage = False

            ' On the last page the selector gets plain page numbers, the preview returns to the
            ' first page, and arr_out is cleared so the next render rebuilds it.
            If arrIndex >= arr_out.Count Then

                ToolStripComboBox_pageIndex.Items.Clear()
                For aa As Integer = 1 To pageCount
                    ToolStripComboBox_pageIndex.Items.Add(aa.ToString)
                Next
                ToolStripComboBox_pageIndex.Text = 1
                PrintPreviewControl1.StartPage = 0
                arr_out.Clear()
                ev.HasMorePages = False
            Else
                ev.HasMorePages = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' 设置页面
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub 页面设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 页面设置ToolStripMenuItem.Click
        If PageSetupDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            start_print()
        End If
    End Sub
    ''' <summary>
    ''' 设置内容数组
    ''' </summary>
    ''' <param name="arr1"></param>
    ''' <remarks></remarks>
    Public Sub set_arr(ByRef arr1 As ArrayList)
        Dim tem As String = ""
        Dim tarr As Array
        arrList = New ArrayList
        Dim i As Int16 = 0
        ' An entry such as "A|1 2,1 3" becomes "A|1 2" and "A|1 3", one line per back pair.
        ' Entries without "|" are kept as they are.
        For Each st As Object In arr1
            ' Each entry is converted to a String. arr1 itself is not changed, and arrList is
            ' replaced on every call.
            tem = st
            tarr = tem.Split(New Char() {"|"c})
            If tarr.Length > 1 Then
                ' Only the part between the first and second "|" is split on commas; text after a
                ' second "|" is not carried over.
                Dim z As Array = tarr(1).ToString.Split(New Char() {","c})
                For i = 0 To z.Length - 1
                    arrList.Add(tarr(0) & "|" & z(i))
                Next
            Else
                arrList.Add(tarr(0))
            End If
        Next
    End Sub

    Public Sub New()


        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub ToolStripComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox1.SelectedIndexChanged
        ' Zoom comes from text such as "150%", which gives 1.5.
        PrintPreviewControl1.Zoom = ToolStripComboBox1.Text.Replace("%", "") / 100
    End Sub

    Private Sub ToolStripComboBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ToolStripComboBox1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' A typed number without "%" gets one appended. Text that does not convert leaves the
            ' zoom unchanged through the empty Catch.
            If ToolStripComboBox1.Text.IndexOf("%") < 0 Then
                ToolStripComboBox1.Text &= "%"
            End If
            Try
                PrintPreviewControl1.Zoom = ToolStripComboBox1.Text.Replace("%", "") / 100
            Catch ex As Exception

            End Try
            PrintPreviewControl1.InvalidatePreview()
        End If
    End Sub

    Private Sub ToolStripComboBox_pageIndex_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripComboBox_pageIndex.SelectedIndexChanged
        ' Selector text such as "第3页" gives 3 through get_no, and StartPage is zero-based, so the
        ' preview shows page index 2.
        PrintPreviewControl1.StartPage = get_no(ToolStripComboBox_pageIndex.Text) - 1
    End Sub

    Private Sub 每页列数ToolStripMenuItem_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles 每页列数ToolStripMenuItem.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The column count is taken from the digits in the typed text, and the label is
            ' rewritten as, for example, "每页4列".
            column = get_no(每页列数ToolStripMenuItem.Text)
            每页列数ToolStripMenuItem.Text = "每页" & column & "列"
            start_print()
        End If
    End Sub

    Private Sub 每页列数ToolStripMenuItem_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 每页列数ToolStripMenuItem.SelectedIndexChanged
        ' Choosing a preset column count rebuilds the document the same way.
        column = get_no(每页列数ToolStripMenuItem.Text)
        start_print()
    End Sub
    ''' <summary>
    ''' Joins every digit in the text, in order, after a leading "0". "第12页" gives "012", which is
    ''' 12, and "a1b2" gives 12. Text without digits gives 0, and more digits than Int16 holds make
    ''' Parse throw.
    ''' </summary>
    Private Function get_no(ByVal str1 As String) As Int16
        Dim tempNo As String = "0"
        For Each aa As String In str1
            If IsNumeric(aa) Then
                tempNo &= aa
            End If
        Next
        Return Int16.Parse(tempNo)
    End Function
End Class

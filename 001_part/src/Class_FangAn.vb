' Saves and restores the redblue form's number-selection, betting and filter settings as XML.
' Settings go either to a fixed cofig.cfg beside the executable (set_config and get_config) or to
' a .fan file chosen in a dialog. Each public entry point builds or loads one XmlDocument and
' passes it with the form to the private save_* or load_* routines, which read or write the
' controls directly. Saving appends sections under the root made by creat_xmldoc, and loading
' finds them by element name under xmldoc.LastChild, so the order the two sections are written in
' does not matter. A file holding only one section loads without touching the other section's
' controls. Controls addressed by computed names are fetched through selectcontrol.findcontrol.
Imports System.Xml

Public Class Class_FangAn
    Private savedialog As New SaveFileDialog
    Private opendialog As New OpenFileDialog
    Private selectcontrol As New search_controls
    ''' <summary>
    ''' Settings file in the startup folder, overwritten by set_config and read by get_config; the
    ''' file name is used exactly as spelled here.
    ''' </summary>
    Private config_path As String = Application.StartupPath & "\cofig.cfg"
    Public Sub New()
        ' Display text and pattern are both *.fan, so the dialogs offer only that extension.
        savedialog.Filter = "*.fan|*.fan"
        opendialog.Filter = "*.fan|*.fan"
    End Sub
    ''' <summary>
    ''' Writes both sections into a fresh document and overwrites config_path with no dialog and no
    ''' prompt.
    ''' </summary>
    Public Sub set_config(ByRef form1 As redblue)
        Dim xmldoc As XmlDocument = creat_xmldoc(Nothing)
        save_guoLvFangAn(form1, xmldoc)
        save_touZhuFangAn(form1, xmldoc)
        xmldoc.Save(config_path)
    End Sub
    Public Sub get_config(ByRef form1 As redblue)
        ' When the file is absent nothing is loaded and the controls keep their designer values; a
        ' present but malformed file makes Load throw to the caller.
        If IO.File.Exists(config_path) = True Then
            Dim xmldoc As New XmlDocument
            xmldoc.Load(config_path)
            load_guoLvFangAn(form1, xmldoc)
            load_touZhuFangAn(form1, xmldoc)
        End If
    End Sub

    ''' <summary>
    ''' With Nothing, returns a new document whose only element is &lt;root/&gt;; the declaration is
    ''' the first child, so LastChild is the root that every save routine appends to. A non-Nothing
    ''' document is returned unchanged.
    ''' </summary>
    Private Function creat_xmldoc(ByVal xmldoc As XmlDocument) As XmlDocument
        If xmldoc Is Nothing = True Then
            xmldoc = New XmlDocument
            xmldoc.LoadXml("<?xml version=""1.0"" encoding=""utf-8""?><root/>")
        End If
        Return xmldoc
    End Function
    Public Sub saveAll(ByRef form1 As redblue)
        ' Title and FileName are reset on every call because one dialog object is shared by all
        ' three save methods.
        savedialog.Title = "超级大乐透投注、过滤方案"
        savedialog.FileName = "超级大乐透投注、过滤方案"
        ' Cancelling writes nothing.
        If savedialog.ShowDialog = DialogResult.OK Then
            Dim xmldoc As XmlDocument = creat_xmldoc(Nothing)
            save_touZhuFangAn(form1, xmldoc)
            save_guoLvFangAn(form1, xmldoc)
            xmldoc.Save(savedialog.FileName)
        End If
    End Sub
    Public Sub saveTouZhu(ByRef form1 As redblue)
        savedialog.Title = "超级大乐透投注方案"
        savedialog.FileName = "超级大乐透投注方案"
        If savedialog.ShowDialog = DialogResult.OK Then
            Dim xmldoc As XmlDocument = creat_xmldoc(Nothing)
            save_touZhuFangAn(form1, xmldoc)
            xmldoc.Save(savedialog.FileName)
        End If
    End Sub
    Public Sub saveGuoLv(ByRef form1 As redblue)
        savedialog.Title = "超级大乐透过滤方案"
        savedialog.FileName = "超级大乐透过滤方案"
        If savedialog.ShowDialog = DialogResult.OK Then
            Dim xmldoc As XmlDocument = creat_xmldoc(Nothing)
            save_guoLvFangAn(form1, xmldoc)
            xmldoc.Save(savedialog.FileName)
        End If
    End Sub
    Public Sub loadAll(ByRef form1 As redblue)
        opendialog.Title = "超级大乐透投注、过滤方案"
        ' The chosen file's last top-level node must be the root element, since the load routines
        ' search under xmldoc.LastChild; a trailing comment there would hide both sections.
        If opendialog.ShowDialog = DialogResult.OK Then
            Dim xmldoc As New XmlDocument
            xmldoc.Load(opendialog.FileName)
            load_touZhuFangAn(form1, xmldoc)
            load_guoLvFangAn(form1, xmldoc)
        End If
    End Sub
    Public Sub loadTouZhu(ByRef form1 As redblue)
        opendialog.Title = "超级大乐透投注方案"
        If opendialog.ShowDialog = DialogResult.OK Then
            Dim xmldoc As New XmlDocument
            xmldoc.Load(opendialog.FileName)
            load_touZhuFangAn(form1, xmldoc)
        End If
    End Sub
    Public Sub loadGuoLv(ByRef form1 As redblue)
        opendialog.Title = "超级大乐透过滤方案"
        If opendialog.ShowDialog = DialogResult.OK Then
            Dim xmldoc As New XmlDocument
            xmldoc.Load(opendialog.FileName)
            load_guoLvFangAn(form1, xmldoc)
        End If
    End Sub
    ''' <summary>
    ''' Reads the 选号 and 投注 sections independently; a missing section leaves its controls as they
    ''' are.
    ''' </summary>
    Private Sub load_touZhuFangAn(ByRef form1 As redblue, ByRef xmldoc As XmlDocument)
        '选择选号
        Dim 选号 As XmlNode = xmldoc.LastChild.SelectSingleNode("选号")
        If 选号 Is Nothing = False Then
            Dim 选号类型 As String = readArrtribute(选号, "选号类型")
            ' The saved 号码 lists are comma-separated with a trailing comma, e.g. "3,15,22,", and
            ' each box is checked only when its trimmed text followed by a comma occurs in the
            ' list, so 3, 15 and 22 become checked and the rest unchecked.
            If 选号类型 = "标准" Then
                form1.TabControl_xuanhao.SelectedIndex = 0
                Dim 红球 As XmlNode = 选号.SelectSingleNode("红球")
                Dim 蓝球 As XmlNode = 选号.SelectSingleNode("蓝球")
                Dim 红球str As String = readArrtribute(红球, "号码")
                Dim 蓝球str As String = readArrtribute(蓝球, "号码")
                If 红球 Is Nothing = False Then
                    ' Every control in the panel must be a CheckBox, or the For Each cast throws.
                    For Each 每个红球 As CheckBox In form1.Panel_redball.Controls
                        If 红球str.IndexOf(每个红球.Text.Trim() + ",") >= 0 Then
                            每个红球.Checked = True
                        Else
                            每个红球.Checked = False
                        End If
                    Next
                End If
                If 蓝球 Is Nothing = False Then
                    For Each 每个蓝球 As CheckBox In form1.Panel_blueball.Controls
                        If 蓝球str.IndexOf(每个蓝球.Text.Trim() + ",") >= 0 Then
                            每个蓝球.Checked = True
                        Else
                            每个蓝球.Checked = False
                        End If
                    Next
                End If
            ElseIf 选号类型 = "位势" Then
                ' The save routine writes a 投注 section only for standard selection, so a 位势 file
                ' usually has none and the label keeps this text.
                form1.Label_投注方式.Text = "位势选号"
                form1.TabControl_xuanhao.SelectedIndex = 1
                For 每一位红球 As Int16 = 1 To 6
                    Dim 红球选框 As CheckBox = selectcontrol.findcontrol("CheckBox_redball_" + 每一位红球.ToString(), form1.TabControl_xuanhao)
                    ' Save writes 红球一 to 红球六; the checkbox text reads 前区一 to 前区六.
                    Dim 位势位数 As XmlNode = 选号.SelectSingleNode(红球选框.Text.Trim().Replace("前区", "红球"))

                    ' A present position is checked and gets its number text; an absent one is
                    ' unchecked and cleared, because the save routine omits positions that were
                    ' unchecked.
                    If 位势位数 Is Nothing = False Then
                        红球选框.Checked = True
                        selectcontrol.findcontrol("TextBox_redball_" + 每一位红球.ToString(), form1.TabControl_xuanhao).Text = readArrtribute(位势位数, "号码")
                    Else
                        红球选框.Checked = False
                        selectcontrol.findcontrol("TextBox_redball_" + 每一位红球.ToString(), form1.TabControl_xuanhao).Text = ""
                    End If
                Next
                Dim 蓝球 As XmlNode = 选号.SelectSingleNode("蓝球")
                If 蓝球 Is Nothing = False Then
                    form1.CheckBox_blueball_1.Checked = True
                    form1.TextBox_blueball_1.Text = readArrtribute(蓝球, "号码")
                Else
                    form1.CheckBox_blueball_1.Checked = False
                    form1.TextBox_blueball_1.Text = ""
                End If
            End If
        End If
        '投注方式
        Dim 投注 As XmlNode = xmldoc.LastChild.SelectSingleNode("投注")
        If 投注 Is Nothing = False Then
            Dim 投注类型 As String = readArrtribute(投注, "类型")
            ' Tab indices 0 to 3 correspond to 缩水, 注水, 胆拖 and 全排, the tab texts that
            ' save_touZhuFangAn writes into 类型.
            If 投注类型 = "缩水" Then
                form1.TabControl2.SelectedIndex = 0
                Dim 缩水类型 As String = readArrtribute(投注, "缩水类型")
                ' 缩水类型 is saved from the radio buttons' own text, so these branches match only
                ' while those radios read exactly 标准缩水 and 复式缩水.
                If 缩水类型 = "标准缩水" Then
                    form1.Label_投注方式.Text = "标准缩水"
                    form1.RadioButton_base_suoshui.Checked = True
                    form1.ComboBox_base_suoshui.Text = readArrtribute(投注, "type1")
                ElseIf 缩水类型 = "复式缩水" Then
                    form1.Label_投注方式.Text = "复式缩水"
                    form1.RadioButton_fushi_suoshui.Checked = True
                    form1.ComboBox_fushi_suoshui.Text = readArrtribute(投注, "type1")
                    form1.ComboBox_fushi.Text = readArrtribute(投注, "type2")
                End If
                Dim 加胆 As XmlAttribute = 投注.Attributes.GetNamedItem("加胆")
                ' Whether the 加胆 attribute exists decides the checkbox, even when its value is
                ' empty; it is written only when the checkbox was checked.
                If 加胆 Is Nothing Then
                    form1.CheckBox_add_danma.Checked = False
                    form1.TextBox_add_danma.Text = ""
                Else
                    form1.CheckBox_add_danma.Checked = True
                    form1.TextBox_add_danma.Text = 加胆.Value.Trim()
                End If
            ElseIf 投注类型 = "注水" Then
                form1.TabControl2.SelectedIndex = 1
                Dim 注水类型 As String = readArrtribute(投注, "注水类型")
                If 注水类型 = "标准" Then
                    form1.Label_投注方式.Text = "标准注水"
                    form1.RadioButton_biaozhun_zhushui.Checked = True
                    form1.ComboBox_biaozhun_min.Text = readArrtribute(投注, "min").Trim()
                    form1.ComboBox_biaozhun_max.Text = readArrtribute(投注, "max").Trim()
                ElseIf 注水类型 = "冷号" Then
                    form1.Label_投注方式.Text = "冷号注水"
                    form1.RadioButton_lenghao_zhushui.Checked = True
                    form1.TextBox_linghao_zhushui.Text = readArrtribute(投注, "号码").Trim()
                End If
            ElseIf 投注类型 = "胆拖" Then
                form1.TabControl2.SelectedIndex = 2
                ' The label takes the raw 胆拖类型 value; if no 胆拖 radio was checked on save the
                ' attribute is missing, so the label is cleared and no radio changes.
                form1.Label_投注方式.Text = readArrtribute(投注, "胆拖类型")
                Dim 胆拖类型 As String = readArrtribute(投注, "胆拖类型")
                If 胆拖类型 = "普通胆拖" Then
                    form1.RadioButton_putong_dantuo.Checked = True
                    form1.TextBox_putong_dantuo.Text = readArrtribute(投注, "号码").Trim()
                ElseIf 胆拖类型 = "分组叠加" Then
                    form1.RadioButton_fenzhu_diejia.Checked = True
                    form1.TextBox_fengzhu_diejia.Text = readArrtribute(投注, "号码").Trim()
                ElseIf 胆拖类型 = "尾号叠加" Then
                    form1.RadioButton_weihao_diejia.Checked = True
                    form1.TextBox_weihao_diejia.Text = readArrtribute(投注, "号码").Trim()
                End If
            ElseIf 投注类型 = "全排" Then
                ' 全排 carries no extra attributes, so only the tab and label are set.
                form1.Label_投注方式.Text = "全排投注"
                form1.TabControl2.SelectedIndex = 3

            End If
        End If
    End Sub
    ''' <summary>
    ''' Conditions are matched by name, not by the saved index attribute. Any of the 30 conditions
    ''' missing from the file are unchecked, and only present ones get min, max, blue and error.
    ''' </summary>
    Private Sub load_guoLvFangAn(ByVal form1 As redblue, ByVal xmldoc As XmlDocument)
        ' Each condition's element name comes from its tiaojianname_ label with ≤ removed and
        ' trimmed, the same derivation save_guoLvFangAn uses; with duplicate label names
        ' SelectSingleNode returns the first match.
        Dim 过滤 As XmlNode = xmldoc.LastChild.SelectSingleNode("过滤")
        If 过滤 Is Nothing = False Then
            For 每一个过滤条件 As Int16 = 1 To 30 Step 1
                Dim 条件 As XmlNode = 过滤.SelectSingleNode(selectcontrol.findcontrol("tiaojianname_" + 每一个过滤条件.ToString(), form1.TabControl3).Text.Replace("≤", "").Trim())
                If 条件 Is Nothing Then
                    CType(selectcontrol.findcontrol("CheckBox_select_" + 每一个过滤条件.ToString(), form1.TabControl3), CheckBox).Checked = False
                Else
                    CType(selectcontrol.findcontrol("CheckBox_select_" + 每一个过滤条件.ToString(), form1.TabControl3), CheckBox).Checked = True
                    selectcontrol.findcontrol("ComboBox_min_" + 每一个过滤条件.ToString(), form1.TabControl3).Text = readArrtribute(条件, "min").Trim()
                    selectcontrol.findcontrol("ComboBox_max_" + 每一个过滤条件.ToString(), form1.TabControl3).Text = readArrtribute(条件, "max").Trim()
                    ' blue and error are written only when true; a missing attribute reads back as
                    ' "" and unchecks the box.
                    CType(selectcontrol.findcontrol("CheckBox_blue" + 每一个过滤条件.ToString(), form1.TabControl3), CheckBox).Checked = (readArrtribute(条件, "blue").Trim() = "true")
                    CType(selectcontrol.findcontrol("CheckBox_error" + 每一个过滤条件.ToString(), form1.TabControl3), CheckBox).Checked = (readArrtribute(条件, "error").Trim() = "true")
                End If

            Next
        End If
    End Sub
    ''' <summary>
    ''' Any selection tab other than 标准选号 is saved as 位势, and only the standard branch records a 投注
    ''' section.
    ''' </summary>
    Private Sub save_touZhuFangAn(ByRef form1 As redblue, ByRef xmldoc As XmlDocument)
        '选号方式
        If form1.TabControl_xuanhao.SelectedTab.Text = "标准选号" Then
            '红球选号
            Dim 选号 As XmlNode = addnode(xmldoc, "选号", xmldoc.LastChild, "选号类型", "标准")
            Dim str As New System.Text.StringBuilder
            For Each 每个红球 As CheckBox In form1.Panel_redball.Controls
                ' Disabled boxes are skipped even when checked; every number gets a trailing
                ' comma, which the load routine's IndexOf match depends on.
                If 每个红球.Enabled And 每个红球.Checked Then
                    str.Append(每个红球.Text.Trim + ",")
                End If
            Next
            addnode(xmldoc, "红球", 选号, "号码", str.ToString())
            '蓝球选号
            str.Length = 0
            For Each 每个蓝球 As CheckBox In form1.Panel_blueball.Controls
                If 每个蓝球.Enabled And 每个蓝球.Checked Then
                    str.Append(每个蓝球.Text.Trim + ",")
                End If
            Next
            addnode(xmldoc, "蓝球", 选号, "号码", str.ToString())
            '投注选择
            Dim 投注方式 As XmlNode = addnode(xmldoc, "投注", xmldoc.LastChild, "类型", form1.TabControl2.SelectedTab.Text.Trim())
            Select Case form1.TabControl2.SelectedTab.Text.Trim()
                Case "缩水"
                    ' Any state where the standard radio is unchecked is recorded as the compound
                    ' variant.
                    If form1.RadioButton_base_suoshui.Checked Then
                        addAttribute(xmldoc, 投注方式, "缩水类型", form1.RadioButton_base_suoshui.Text.Trim())
                        addAttribute(xmldoc, 投注方式, "type1", form1.ComboBox_base_suoshui.Text.Trim())
                    Else
                        addAttribute(xmldoc, 投注方式, "缩水类型", form1.RadioButton_fushi_suoshui.Text.Trim())
                        addAttribute(xmldoc, 投注方式, "type1", form1.ComboBox_fushi_suoshui.Text.Trim())
                        addAttribute(xmldoc, 投注方式, "type2", form1.ComboBox_fushi.Text.Trim())
                    End If
                    If form1.CheckBox_add_danma.Checked Then
                        addAttribute(xmldoc, 投注方式, "加胆", form1.TextBox_add_danma.Text.Trim())
                    End If
                Case "注水"
                    If form1.RadioButton_biaozhun_zhushui.Checked Then
                        addAttribute(xmldoc, 投注方式, "注水类型", "标准")
                        addAttribute(xmldoc, 投注方式, "min", form1.ComboBox_biaozhun_min.Text.Trim())
                        addAttribute(xmldoc, 投注方式, "max", form1.ComboBox_biaozhun_max.Text.Trim())
                    Else
                        addAttribute(xmldoc, 投注方式, "注水类型", "冷号")
                        addAttribute(xmldoc, 投注方式, "号码", form1.TextBox_linghao_zhushui.Text.Trim())
                    End If
                Case "胆拖"
                    ' If none of the three radios is checked, the node keeps only its 类型
                    ' attribute.
                    If form1.RadioButton_putong_dantuo.Checked Then
                        addAttribute(xmldoc, 投注方式, "胆拖类型", "普通胆拖")
                        addAttribute(xmldoc, 投注方式, "号码", form1.TextBox_putong_dantuo.Text.Trim())
                    ElseIf form1.RadioButton_fenzhu_diejia.Checked Then
                        addAttribute(xmldoc, 投注方式, "胆拖类型", "分组叠加")
                        addAttribute(xmldoc, 投注方式, "号码", form1.TextBox_fengzhu_diejia.Text.Trim())
                    ElseIf form1.RadioButton_weihao_diejia.Checked Then
                        addAttribute(xmldoc, 投注方式, "胆拖类型", "尾号叠加")
                        addAttribute(xmldoc, 投注方式, "号码", form1.TextBox_weihao_diejia.Text.Trim())
                    End If
                Case "全排"

            End Select
        Else
            ' One child per checked position, named 红球一 to 红球六 to match the renamed checkbox text
            ' on load; unchecked positions and an unchecked blue box are omitted.
            Dim 选号 As XmlNode = addnode(xmldoc, "选号", xmldoc.LastChild, "选号类型", "位势")
            If form1.CheckBox_redball_1.Checked Then
                addnode(xmldoc, "红球一", 选号, "号码", form1.TextBox_redball_1.Text.Trim())
            End If
            If form1.CheckBox_redball_2.Checked Then
                addnode(xmldoc, "红球二", 选号, "号码", form1.TextBox_redball_2.Text.Trim())
            End If
            If form1.CheckBox_redball_3.Checked Then
                addnode(xmldoc, "红球三", 选号, "号码", form1.TextBox_redball_3.Text.Trim())
            End If
            If form1.CheckBox_redball_4.Checked Then
                addnode(xmldoc, "红球四", 选号, "号码", form1.TextBox_redball_4.Text.Trim())
            End If
            If form1.CheckBox_redball_5.Checked Then
                addnode(xmldoc, "红球五", 选号, "号码", form1.TextBox_redball_5.Text.Trim())
            End If
            If form1.CheckBox_redball_6.Checked Then
                addnode(xmldoc, "红球六", 选号, "号码", form1.TextBox_redball_6.Text.Trim())
            End If
            If form1.CheckBox_blueball_1.Checked Then
                addnode(xmldoc, "蓝球", 选号, "号码", form1.TextBox_blueball_1.Text.Trim())
            End If
        End If
    End Sub
    Private Sub save_guoLvFangAn(ByRef form1 As redblue, ByRef xmldoc As XmlDocument)
        ' A blank attribute name makes addAttribute add nothing, so 过滤 is a bare container.
        Dim 过滤 As XmlNode = addnode(xmldoc, "过滤", xmldoc.LastChild, "", "")
        For 每一个过滤条件 As Int16 = 1 To 30 Step 1
            ' & turns the Int16 counter into the same digits that ToString gives on load, so the
            ' control names match in both directions.
            If CType(selectcontrol.findcontrol("CheckBox_select_" & 每一个过滤条件, form1.TabControl3), CheckBox).Checked Then
                ' The trimmed label text without ≤ becomes the element name, so it must be a valid
                ' XML name; the index attribute is written but never read back.
                Dim 数值过滤 As XmlNode = addnode(xmldoc, selectcontrol.findcontrol("tiaojianname_" & 每一个过滤条件, form1.TabControl3).Text.Trim().Replace("≤", "").Trim(), 过滤, "index", 每一个过滤条件.ToString())
                addAttribute(xmldoc, 数值过滤, "min", selectcontrol.findcontrol("ComboBox_min_" & 每一个过滤条件, form1.TabControl3).Text.Trim())
                addAttribute(xmldoc, 数值过滤, "max", selectcontrol.findcontrol("ComboBox_max_" & 每一个过滤条件, form1.TabControl3).Text.Trim())
                If CType(selectcontrol.findcontrol("CheckBox_blue" & 每一个过滤条件, form1.TabControl3), CheckBox).Checked Then
                    addAttribute(xmldoc, 数值过滤, "blue", "true")
                End If
                If CType(selectcontrol.findcontrol("CheckBox_error" & 每一个过滤条件, form1.TabControl3), CheckBox).Checked Then
                    addAttribute(xmldoc, 数值过滤, "error", "true")
                End If
            End If
        Next
    End Sub
    Private Sub addAttribute(ByRef xmldoc As XmlDocument, ByRef xmlnode As XmlNode, ByVal value_name As String, ByVal value As String)
        '添加节点的属性
        If Not (value_name.Trim = "") Then
            Dim xmlattr As XmlAttribute = xmldoc.CreateAttribute(value_name)
            xmlattr.Value = value '属性值
            xmlnode.Attributes.SetNamedItem(xmlattr)
        End If
    End Sub
    ''' <summary>
    ''' Creates the element, adds at most one attribute, appends it to parentnode and returns it so
    ''' callers can add more attributes or children.
    ''' </summary>
    Private Function addnode(ByRef xmldoc As XmlDocument, ByVal title As String, ByRef parentnode As XmlNode, ByVal value_name As String, ByVal value As String) As XmlNode
        Dim xmlnode As XmlNode = xmldoc.CreateElement(title)
        Call addAttribute(xmldoc, xmlnode, value_name, value)
        parentnode.AppendChild(xmlnode)
        Return xmlnode
    End Function
    ''' <summary>
    ''' Returns the trimmed value, or "" when the attribute is absent, so an empty value and a
    ''' missing attribute look the same; xmlnode must not be Nothing.
    ''' </summary>
    Private Function readArrtribute(ByRef xmlnode As XmlNode, ByVal value_name As String) As String
        '读节点属性
        Dim xmlattr As XmlAttribute = xmlnode.Attributes.GetNamedItem(value_name.Trim)
        If Not (xmlattr Is Nothing) Then
            readArrtribute = xmlattr.Value.Trim
        Else
            readArrtribute = ""
        End If
    End Function
End Class

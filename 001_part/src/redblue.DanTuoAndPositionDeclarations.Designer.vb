Partial Class redblue
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_putong_dantuo As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_fengzhu_diejia As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_fenzhu_diejia As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox_weihao_diejia As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton_weihao_diejia As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents Button_add_danma As System.Windows.Forms.Button
    Friend WithEvents Button_lenghaozhushui As System.Windows.Forms.Button
    Friend WithEvents Button_weihao_diejia As System.Windows.Forms.Button
    Friend WithEvents Button_fengzhu_diejia As System.Windows.Forms.Button
    Friend WithEvents Button_putong_dantuo As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel

    Friend WithEvents CheckBox_redball_2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_redball_1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox_redball_3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_redball_2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_redball_1 As System.Windows.Forms.TextBox

    Friend WithEvents CheckBox_blueball_1 As System.Windows.Forms.CheckBox


    Friend WithEvents CheckBox_redball_6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_redball_5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_redball_4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_redball_3 As System.Windows.Forms.CheckBox
    Friend WithEvents Button_blueball_1 As System.Windows.Forms.Button
    Friend WithEvents Button_redball_6 As System.Windows.Forms.Button
    Friend WithEvents Button_redball_5 As System.Windows.Forms.Button
    Friend WithEvents Button_redball_4 As System.Windows.Forms.Button

    Friend WithEvents Button_redball_3 As System.Windows.Forms.Button
    Friend WithEvents Button_redball_2 As System.Windows.Forms.Button

    Friend WithEvents Button_redball_1 As System.Windows.Forms.Button
    Friend WithEvents TextBox_blueball_1 As System.Windows.Forms.TextBox


    Friend WithEvents TextBox_redball_6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_redball_5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_redball_4 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents Button_cga_blueball As System.Windows.Forms.Button
    Friend WithEvents CheckBox_error15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_blue15 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_max_15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_min_15 As System.Windows.Forms.ComboBox
    Friend WithEvents tiaojianname_15 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_select_15 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_error14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_blue14 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_max_14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_min_14 As System.Windows.Forms.ComboBox
    Friend WithEvents tiaojianname_14 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_select_14 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_error13 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox_blue13 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox_max_13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox_min_13 As System.Windows.Forms.ComboBox
End Class

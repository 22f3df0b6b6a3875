Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.文件FToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.编辑PToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.帮助HToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.新建NToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.打开OToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.保存SToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.退出XToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.读频RToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.写频WToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.关于TCToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.通信端口CToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COMToolStripMenuItem = New System.Windows.Forms.ToolStripComboBox()
        Me.SerialPort1 = New MonoSerialPort(Me.components)
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripStatusLabel端口 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripButton()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox密码 = New System.Windows.Forms.TextBox()
        Me.Label密码 = New System.Windows.Forms.Label()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ComboBox差频方向 = New System.Windows.Forms.ComboBox()
        Me.Label差频方向 = New System.Windows.Forms.Label()
        Me.Label差频值 = New System.Windows.Forms.Label()
        Me.TextBox差频值 = New System.Windows.Forms.TextBox()
        Me.ComboBox扫描添加 = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.ComboBox繁忙禁发 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ComboBox发射功率 = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ComboBox宽窄带 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ComboBox亚音频编码 = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ComboBox亚音频解码 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Column信道别名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CheckBox_FRShield = New System.Windows.Forms.CheckBox()
        Me.TextBox接收频率 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox发射频率 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ComboBox紧急信道 = New System.Windows.Forms.ComboBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.ComboBoxCall铃 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.CheckBox扩频 = New System.Windows.Forms.CheckBox()
        Me.TextBox电子串号 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CheckBox显示功率菜单 = New System.Windows.Forms.CheckBox()
        Me.CheckBox启用收音机 = New System.Windows.Forms.CheckBox()
        Me.CheckBox屏蔽菜单 = New System.Windows.Forms.CheckBox()
        Me.TextBox开机密码 = New System.Windows.Forms.TextBox()
        Me.ComboBox优先信道 = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ComboBox自动关机 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ComboBox声控延时 = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CheckBox频率模式开 = New System.Windows.Forms.CheckBox()
        Me.CheckBox开机密码 = New System.Windows.Forms.CheckBox()
        Me.CheckBox倒频 = New System.Windows.Forms.CheckBox()
        Me.ComboBox消除尾音 = New System.Windows.Forms.ComboBox()
        Me.Label消除尾音 = New System.Windows.Forms.Label()
        Me.CheckBox键锁定 = New System.Windows.Forms.CheckBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBox宽窄带总设 = New System.Windows.Forms.ComboBox()
        Me.TextBox开机显示1 = New System.Windows.Forms.TextBox()
        Me.CheckBox显示信道别名 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox开机显示2 = New System.Windows.Forms.TextBox()
        Me.ComboBox接收时间 = New System.Windows.Forms.ComboBox()
        Me.CheckBox收音机自动切换 = New System.Windows.Forms.CheckBox()
        Me.ComboBox步进频率 = New System.Windows.Forms.ComboBox()
        Me.CheckBox省电 = New System.Windows.Forms.CheckBox()
        Me.Label接收时间 = New System.Windows.Forms.Label()
        Me.CheckBox按键音 = New System.Windows.Forms.CheckBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ComboBox发射时间 = New System.Windows.Forms.ComboBox()
        Me.ComboBox键盘锁 = New System.Windows.Forms.ComboBox()
        Me.Label发射时间 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ComboBox紧急呼叫开关 = New System.Windows.Forms.ComboBox()
        Me.ComboBox扫描模式 = New System.Windows.Forms.ComboBox()
        Me.Label紧急呼叫开关 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ComboBox工作模式 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ComboBox发射结束音 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ComboBox超时禁发 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ComboBox背光灯 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ComboBox声控增益 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ComboBox静噪等级 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.CheckBox侧音 = New System.Windows.Forms.CheckBox()
        Me.CheckBox显示PTTID = New System.Windows.Forms.CheckBox()
        Me.TextBoxPTTID = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ComboBoxPTTID发射 = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.ComboBox数码延时时间 = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ComboBox首位DTMF码延时 = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.ComboBox数码间隔时间 = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.ComboBox特殊码延时 = New System.Windows.Forms.ComboBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ComboBox预载波时间 = New System.Windows.Forms.ComboBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.ComboBoxDTMF = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.ComboBox倒频 = New System.Windows.Forms.ComboBox()
        Me.GroupBox调试窄带 = New System.Windows.Forms.GroupBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.TextBox窄1750幅度 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TextBox窄DTMF幅度 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox窄DCS频偏 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.TextBox窄CTC频偏 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox调试宽带 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.TextBox宽1750幅度 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.TextBox宽DTMF幅度 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox宽DCS频偏 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox宽CTC频偏 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.TextBoxVOX关闭阀值 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TextBox发射最高电压 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.TextBox晶体偏差 = New System.Windows.Forms.TextBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.TextBox发射2级 = New System.Windows.Forms.TextBox()
        Me.TextBox发射1级 = New System.Windows.Forms.TextBox()
        Me.TextBox发射低压 = New System.Windows.Forms.TextBox()
        Me.TextBox待机2级 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.TextBox待机1级 = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.TextBox待机低压 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.TextBox调试VOX等级9级 = New System.Windows.Forms.TextBox()
        Me.TextBox调试VOX等级1级 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label调试静噪等级9级 = New System.Windows.Forms.Label()
        Me.Label调试静噪等级1级 = New System.Windows.Forms.Label()
        Me.GroupBox功率调试 = New System.Windows.Forms.GroupBox()
        Me.TextBox高频率低功率 = New System.Windows.Forms.TextBox()
        Me.TextBox高频率中功率 = New System.Windows.Forms.TextBox()
        Me.TextBox高频率高功率 = New System.Windows.Forms.TextBox()
        Me.TextBox高频率 = New System.Windows.Forms.TextBox()
        Me.TextBox中频率低功率 = New System.Windows.Forms.TextBox()
        Me.TextBox中频率中功率 = New System.Windows.Forms.TextBox()
        Me.TextBox中频率高功率 = New System.Windows.Forms.TextBox()
        Me.TextBox中频率 = New System.Windows.Forms.TextBox()
        Me.TextBox低频率低功率 = New System.Windows.Forms.TextBox()
        Me.Label低功率 = New System.Windows.Forms.Label()
        Me.TextBox低频率中功率 = New System.Windows.Forms.TextBox()
        Me.Label中功率 = New System.Windows.Forms.Label()
        Me.TextBox低频率高功率 = New System.Windows.Forms.TextBox()
        Me.TextBox低频率 = New System.Windows.Forms.TextBox()
        Me.Label高功率 = New System.Windows.Forms.Label()
        Me.Label功率调整频率 = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.TextBox写频密码 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TextBox确认新密码 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox显示写频密码 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Button密码修改 = New System.Windows.Forms.Button()
        Me.Button读密码 = New System.Windows.Forms.Button()
        Me.TextBoxMinFreqRang = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.TextBoxMaxFreqRang = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.NumericUpDown_pga_gain = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_voice_gain_tx = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_gain_tx = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_pow_gain = New System.Windows.Forms.NumericUpDown()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.NumericUpDown_40H = New System.Windows.Forms.NumericUpDown()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.CheckBox_41H_14BIT = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_voice_gain_rx = New System.Windows.Forms.NumericUpDown()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.TextBox频段1密码 = New System.Windows.Forms.TextBox()
        Me.Label频段1密码 = New System.Windows.Forms.Label()
        Me.CheckBoxChangeSTEPEn = New System.Windows.Forms.CheckBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.ComboBoxSpread_Type_Mode = New System.Windows.Forms.ComboBox()
        Me.TextBoxSpread_MinBrand_2 = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.TextBoxSpread_MaxBrand_2 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.TextBoxSpread_MinBrand_1 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.TextBoxSpread_MaxBrand_1 = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.CheckBox写频快捷键Alt = New System.Windows.Forms.CheckBox()
        Me.CheckBox整机快捷键 = New System.Windows.Forms.CheckBox()
        Me.恢复出厂设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.TextBox频段2频率 = New System.Windows.Forms.TextBox()
        Me.ComboBox频段号 = New System.Windows.Forms.ComboBox()
        Me.TextBox频段2密码 = New System.Windows.Forms.TextBox()
        Me.Label频段2频率 = New System.Windows.Forms.Label()
        Me.Label频段号 = New System.Windows.Forms.Label()
        Me.TextBox频段频率1 = New System.Windows.Forms.TextBox()
        Me.Label频段1频率 = New System.Windows.Forms.Label()
        Me.ComboBox频段数 = New System.Windows.Forms.ComboBox()
        Me.Label频段数 = New System.Windows.Forms.Label()
        Me.Label频段2密码 = New System.Windows.Forms.Label()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TextBox窄带关闭阀值 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBox窄带开启阀值 = New System.Windows.Forms.TextBox()
        Me.TextBox宽带关闭阀值 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox宽带噪声开启阀值 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.TextBox调试静噪等级9级 = New System.Windows.Forms.TextBox()
        Me.TextBox调试静噪等级1级 = New System.Windows.Forms.TextBox()
        Me.Label调试静噪等级 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.NumericUpDownwnmodu_th_l_n = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownmodu_th_h_n = New System.Windows.Forms.NumericUpDown()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.NumericUpDownnnoise2_th_l_n = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownnoise2_th_h_n = New System.Windows.Forms.NumericUpDown()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.NumericUpDownrssi3_th_l_n = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownrssi3_th_h_n = New System.Windows.Forms.NumericUpDown()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.NumericUpDownpkdet_th_l_n = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownpkdet_th_h_n = New System.Windows.Forms.NumericUpDown()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.NumericUpDownwnmodu_th_l_w = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownmodu_th_h_w = New System.Windows.Forms.NumericUpDown()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.NumericUpDownnnoise2_th_l_w = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownnoise2_th_h_w = New System.Windows.Forms.NumericUpDown()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.NumericUpDownrssi3_th_l_w = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownrssi3_th_h_w = New System.Windows.Forms.NumericUpDown()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.NumericUpDownpkdet_th_l_w = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownpkdet_th_h_w = New System.Windows.Forms.NumericUpDown()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.CheckBoxsq_pkdet_n = New System.Windows.Forms.CheckBox()
        Me.CheckBoxsq_fm_modu_n = New System.Windows.Forms.CheckBox()
        Me.CheckBoxsq_pkdet_w = New System.Windows.Forms.CheckBox()
        Me.CheckBoxsq_fm_modu_w = New System.Windows.Forms.CheckBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column1_Freq = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1_W_RSSI = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column1_W_NOISE = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column1_N_RSSI = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column1_N_NOISE = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.NumericUpDown_SQL9_NOISE_SHUT_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SQL9_NOISE_OPEN_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SQL9_49H_SHUT_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SQL9_49H_OPEN_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SQL1_NOISE_SHUT_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SQL1_NOISE_OPEN_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SQL1_49H_SHUT_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SQL1_49H_OPEN_N = New System.Windows.Forms.NumericUpDown()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.NumericUpDown_SQL9_NOISE_SHUT = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SQL9_NOISE_OPEN = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SQL9_49H_SHUT = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SQL9_49H_OPEN = New System.Windows.Forms.NumericUpDown()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.NumericUpDown_SQL1_NOISE_SHUT = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SQL1_NOISE_OPEN = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SQL1_49H_SHUT = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_SQL1_49H_OPEN = New System.Windows.Forms.NumericUpDown()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.CheckBox_Write_Range = New System.Windows.Forms.CheckBox()
        Me.NumericUpDown_n_agc_thd = New System.Windows.Forms.NumericUpDown()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.NumericUpDown_n_agc_target_pwr = New System.Windows.Forms.NumericUpDown()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.NumericUpDown_w_agc_thd = New System.Windows.Forms.NumericUpDown()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.NumericUpDown_w_agc_target_pwr = New System.Windows.Forms.NumericUpDown()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.NumericUpDown_特2_DEV_5_W = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特2_DEV_4_W = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特2_DEV_3_W = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特2_DEV_1_W = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特2_DEV_2_W = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特1_DEV_5_W = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特1_DEV_4_W = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特1_DEV_1_W = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特1_DEV_3_W = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特1_DEV_2_W = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_正常_DEV_5_W = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_正常_DEV_4_W = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_正常_DEV_1_W = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_正常_DEV_3_W = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_正常_DEV_2_W = New System.Windows.Forms.NumericUpDown()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.TextBox窄4550MHZ频偏 = New System.Windows.Forms.TextBox()
        Me.TextBox窄4095MHZ频偏 = New System.Windows.Forms.TextBox()
        Me.TextBox窄频偏 = New System.Windows.Forms.TextBox()
        Me.TextBox宽4550MHZ频偏 = New System.Windows.Forms.TextBox()
        Me.TextBox宽4095MHZ频偏 = New System.Windows.Forms.TextBox()
        Me.TextBox宽频偏 = New System.Windows.Forms.TextBox()
        Me.NumericUpDown_特2_DEV_5_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特2_DEV_4_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特2_DEV_3_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特2_DEV_1_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特2_DEV_2_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特1_DEV_5_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特1_DEV_4_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特1_DEV_1_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特1_DEV_3_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_特1_DEV_2_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_正常_DEV_5_N = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown_正常_DEV_4_N = New System.Windows.Forms.NumericUpDown()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.NumericUpDown_正常_DEV_1_N = New System.Windows.Forms.NumericUpDown()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.NumericUpDown_正常_DEV_3_N = New System.Windows.Forms.NumericUpDown()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.NumericUpDown_正常_DEV_2_N = New System.Windows.Forms.NumericUpDown()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.ComboBox背光灯模式 = New System.Windows.Forms.ComboBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Column接收频率 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column发射频率 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column亚音频解码 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column亚音频编码 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column发射功率 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column宽窄带 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column繁忙禁发 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column扫描添加 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Column倒频 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.ColumnDTMF = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.MenuStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox功率调试.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox调试宽带.SuspendLayout()
        Me.GroupBox调试窄带.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.文件FToolStripMenuItem, Me.编辑PToolStripMenuItem, Me.通信端口CToolStripMenuItem, Me.帮助HToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(950, 25)
        Me.文件FToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.新建NToolStripMenuItem, Me.打开OToolStripMenuItem, Me.保存SToolStripMenuItem, Me.ToolStripSeparator1, Me.退出XToolStripMenuItem})
        Me.文件FToolStripMenuItem.Name = "文件FToolStripMenuItem"
        resources.ApplyResources(Me.文件FToolStripMenuItem, "文件FToolStripMenuItem")
        Me.新建NToolStripMenuItem.Name = "新建NToolStripMenuItem"
        resources.ApplyResources(Me.新建NToolStripMenuItem, "新建NToolStripMenuItem")
        Me.打开OToolStripMenuItem.Name = "打开OToolStripMenuItem"
        resources.ApplyResources(Me.打开OToolStripMenuItem, "打开OToolStripMenuItem")
        Me.保存SToolStripMenuItem.Name = "保存SToolStripMenuItem"
        resources.ApplyResources(Me.保存SToolStripMenuItem, "保存SToolStripMenuItem")
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.退出XToolStripMenuItem.Name = "退出XToolStripMenuItem"
        resources.ApplyResources(Me.退出XToolStripMenuItem, "退出XToolStripMenuItem")
        Me.编辑PToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.读频RToolStripMenuItem, Me.写频WToolStripMenuItem, Me.恢复出厂设置ToolStripMenuItem})
        Me.编辑PToolStripMenuItem.Name = "编辑PToolStripMenuItem"
        resources.ApplyResources(Me.编辑PToolStripMenuItem, "编辑PToolStripMenuItem")
        Me.读频RToolStripMenuItem.Name = "读频RToolStripMenuItem"
        resources.ApplyResources(Me.读频RToolStripMenuItem, "读频RToolStripMenuItem")
        Me.写频WToolStripMenuItem.Name = "写频WToolStripMenuItem"
        resources.ApplyResources(Me.写频WToolStripMenuItem, "写频WToolStripMenuItem")
        Me.恢复出厂设置ToolStripMenuItem.Name = "恢复出厂设置ToolStripMenuItem"
        resources.ApplyResources(Me.恢复出厂设置ToolStripMenuItem, "恢复出厂设置ToolStripMenuItem")
        Me.通信端口CToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COMToolStripMenuItem})
        Me.通信端口CToolStripMenuItem.Name = "通信端口CToolStripMenuItem"
        resources.ApplyResources(Me.通信端口CToolStripMenuItem, "通信端口CToolStripMenuItem")
        Me.COMToolStripMenuItem.Name = "COMToolStripMenuItem"
        Me.COMToolStripMenuItem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.COMToolStripMenuItem.Size = New System.Drawing.Size(140, 23)
        Me.帮助HToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.关于TCToolStripMenuItem})
        Me.帮助HToolStripMenuItem.Name = "帮助HToolStripMenuItem"
        resources.ApplyResources(Me.帮助HToolStripMenuItem, "帮助HToolStripMenuItem")
        Me.关于TCToolStripMenuItem.Name = "关于TCToolStripMenuItem"
        resources.ApplyResources(Me.关于TCToolStripMenuItem, "关于TCToolStripMenuItem")
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripSeparator2, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator3, Me.ToolStripLabel1, Me.ToolStripSeparator4, Me.ToolStripLabel2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 25)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(950, 25)
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButton1, "ToolStripButton1")
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButton2, "ToolStripButton2")
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButton3, "ToolStripButton3")
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        resources.ApplyResources(Me.ToolStripButton4, "ToolStripButton4")
        Me.ToolStripButton5.Name = "ToolStripButton5"
        resources.ApplyResources(Me.ToolStripButton5, "ToolStripButton5")
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        resources.ApplyResources(Me.ToolStripLabel1, "ToolStripLabel1")
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        resources.ApplyResources(Me.ToolStripLabel2, "ToolStripLabel2")
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel端口})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 650)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(950, 22)
        Me.ToolStripStatusLabel端口.Name = "ToolStripStatusLabel端口"
        Me.ToolStripStatusLabel端口.Text = "COM1"
        Me.SerialPort1.PortName = "COM1"
        Me.Timer1.Interval = 10
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4, Me.TabPage5, Me.TabPage6})
        Me.TabControl1.Location = New System.Drawing.Point(0, 49)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(950, 600)
        Me.TabPage1.Controls.Add(Me.DataGridView1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(942, 574)
        resources.ApplyResources(Me.TabPage1, "TabPage1")
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column接收频率, Me.Column发射频率, Me.Column亚音频解码, Me.Column亚音频编码, Me.Column发射功率, Me.Column宽窄带, Me.Column繁忙禁发, Me.Column扫描添加, Me.Column倒频, Me.ColumnDTMF, Me.Column信道别名})
        Me.DataGridView1.RowHeadersWidth = 50
        Me.DataGridView1.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(775, 565)
        resources.ApplyResources(Me.Column接收频率, "Column接收频率")
        Me.Column接收频率.Name = "Column接收频率"
        Me.Column接收频率.Width = 90
        resources.ApplyResources(Me.Column发射频率, "Column发射频率")
        Me.Column发射频率.Name = "Column发射频率"
        Me.Column发射频率.Width = 90
        resources.ApplyResources(Me.Column亚音频解码, "Column亚音频解码")
        Me.Column亚音频解码.Items.AddRange(New Object() {"OFF", "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", "82.5", "85.4", "88.5", "91.5", "94.8", "97.4", "100.0", "103.5", "107.2", "110.9", "114.8", "118.8", "123.0", "127.3", "131.8", "136.5", "141.3", "146.2", "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3", "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8", "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7", "229.1", "233.6", "241.8", "250.3", "254.1"})
        Me.Column亚音频解码.Name = "Column亚音频解码"
        Me.Column亚音频解码.Width = 80
        resources.ApplyResources(Me.Column亚音频编码, "Column亚音频编码")
        Me.Column亚音频编码.Items.AddRange(New Object() {"OFF", "67.0", "69.3", "71.9", "74.4", "77.0", "79.7", "82.5", "85.4", "88.5", "91.5", "94.8", "97.4", "100.0", "103.5", "107.2", "110.9", "114.8", "118.8", "123.0", "127.3", "131.8", "136.5", "141.3", "146.2", "151.4", "156.7", "159.8", "162.2", "165.5", "167.9", "171.3", "173.8", "177.3", "179.9", "183.5", "186.2", "189.9", "192.8", "196.6", "199.5", "203.5", "206.5", "210.7", "218.1", "225.7", "229.1", "233.6", "241.8", "250.3", "254.1"})
        Me.Column亚音频编码.Name = "Column亚音频编码"
        Me.Column亚音频编码.Width = 80
        resources.ApplyResources(Me.Column发射功率, "Column发射功率")
        Me.Column发射功率.Items.AddRange(New Object() {"低", "高"})
        Me.Column发射功率.Name = "Column发射功率"
        Me.Column发射功率.Width = 60
        resources.ApplyResources(Me.Column宽窄带, "Column宽窄带")
        Me.Column宽窄带.Items.AddRange(New Object() {"宽带", "窄带"})
        Me.Column宽窄带.Name = "Column宽窄带"
        Me.Column宽窄带.Width = 62
        resources.ApplyResources(Me.Column繁忙禁发, "Column繁忙禁发")
        Me.Column繁忙禁发.Items.AddRange(New Object() {"关闭", "载波", "信令"})
        Me.Column繁忙禁发.Name = "Column繁忙禁发"
        Me.Column繁忙禁发.Width = 70
        resources.ApplyResources(Me.Column扫描添加, "Column扫描添加")
        Me.Column扫描添加.Items.AddRange(New Object() {"删除", "添加"})
        Me.Column扫描添加.Name = "Column扫描添加"
        Me.Column扫描添加.Width = 65
        resources.ApplyResources(Me.Column倒频, "Column倒频")
        Me.Column倒频.Items.AddRange(New Object() {"关闭", "开启"})
        Me.Column倒频.Name = "Column倒频"
        Me.Column倒频.Width = 60
        resources.ApplyResources(Me.ColumnDTMF, "ColumnDTMF")
        Me.ColumnDTMF.Items.AddRange(New Object() {"关闭", "开启"})
        Me.ColumnDTMF.Name = "ColumnDTMF"
        Me.ColumnDTMF.Width = 55
        resources.ApplyResources(Me.Column信道别名, "Column信道别名")
        Me.Column信道别名.Name = "Column信道别名"
        Me.Column信道别名.Width = 70
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(942, 574)
        resources.ApplyResources(Me.TabPage2, "TabPage2")
        Me.GroupBox4.Controls.Add(Me.Label10)
        Me.GroupBox4.Controls.Add(Me.TextBox接收频率)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.TextBox发射频率)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Controls.Add(Me.ComboBox亚音频解码)
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.ComboBox亚音频编码)
        Me.GroupBox4.Controls.Add(Me.Label差频方向)
        Me.GroupBox4.Controls.Add(Me.ComboBox差频方向)
        Me.GroupBox4.Controls.Add(Me.Label差频值)
        Me.GroupBox4.Controls.Add(Me.TextBox差频值)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.ComboBox发射功率)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.ComboBox宽窄带)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.ComboBox繁忙禁发)
        Me.GroupBox4.Controls.Add(Me.Label18)
        Me.GroupBox4.Controls.Add(Me.ComboBox扫描添加)
        Me.GroupBox4.Controls.Add(Me.Label45)
        Me.GroupBox4.Controls.Add(Me.ComboBoxDTMF)
        Me.GroupBox4.Controls.Add(Me.Label46)
        Me.GroupBox4.Controls.Add(Me.ComboBox倒频)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(928, 118)
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(10, 23)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label10, "Label10")
        Me.TextBox接收频率.Location = New System.Drawing.Point(107, 20)
        Me.TextBox接收频率.Name = "TextBox接收频率"
        Me.TextBox接收频率.Size = New System.Drawing.Size(120, 21)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(240, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label6, "Label6")
        Me.TextBox发射频率.Location = New System.Drawing.Point(337, 20)
        Me.TextBox发射频率.Name = "TextBox发射频率"
        Me.TextBox发射频率.Size = New System.Drawing.Size(120, 21)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(470, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label12, "Label12")
        Me.ComboBox亚音频解码.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ComboBox亚音频解码.Items.AddRange(New Object() {resources.GetString("ComboBox亚音频解码.Items"), resources.GetString("ComboBox亚音频解码.Items1"), resources.GetString("ComboBox亚音频解码.Items2"), resources.GetString("ComboBox亚音频解码.Items3"), resources.GetString("ComboBox亚音频解码.Items4"), resources.GetString("ComboBox亚音频解码.Items5"), resources.GetString("ComboBox亚音频解码.Items6"), resources.GetString("ComboBox亚音频解码.Items7"), resources.GetString("ComboBox亚音频解码.Items8"), resources.GetString("ComboBox亚音频解码.Items9"), resources.GetString("ComboBox亚音频解码.Items10"), resources.GetString("ComboBox亚音频解码.Items11"), resources.GetString("ComboBox亚音频解码.Items12"), resources.GetString("ComboBox亚音频解码.Items13"), resources.GetString("ComboBox亚音频解码.Items14"), resources.GetString("ComboBox亚音频解码.Items15"), resources.GetString("ComboBox亚音频解码.Items16"), resources.GetString("ComboBox亚音频解码.Items17"), resources.GetString("ComboBox亚音频解码.Items18"), resources.GetString("ComboBox亚音频解码.Items19"), resources.GetString("ComboBox亚音频解码.Items20"), resources.GetString("ComboBox亚音频解码.Items21"), resources.GetString("ComboBox亚音频解码.Items22"), resources.GetString("ComboBox亚音频解码.Items23"), resources.GetString("ComboBox亚音频解码.Items24"), resources.GetString("ComboBox亚音频解码.Items25"), resources.GetString("ComboBox亚音频解码.Items26"), resources.GetString("ComboBox亚音频解码.Items27"), resources.GetString("ComboBox亚音频解码.Items28"), resources.GetString("ComboBox亚音频解码.Items29"), resources.GetString("ComboBox亚音频解码.Items30"), resources.GetString("ComboBox亚音频解码.Items31"), resources.GetString("ComboBox亚音频解码.Items32"), resources.GetString("ComboBox亚音频解码.Items33"), resources.GetString("ComboBox亚音频解码.Items34"), resources.GetString("ComboBox亚音频解码.Items35"), resources.GetString("ComboBox亚音频解码.Items36"), resources.GetString("ComboBox亚音频解码.Items37"), resources.GetString("ComboBox亚音频解码.Items38"), resources.GetString("ComboBox亚音频解码.Items39"), resources.GetString("ComboBox亚音频解码.Items40"), resources.GetString("ComboBox亚音频解码.Items41"), resources.GetString("ComboBox亚音频解码.Items42"), resources.GetString("ComboBox亚音频解码.Items43"), resources.GetString("ComboBox亚音频解码.Items44"), resources.GetString("ComboBox亚音频解码.Items45"), resources.GetString("ComboBox亚音频解码.Items46"), resources.GetString("ComboBox亚音频解码.Items47"), resources.GetString("ComboBox亚音频解码.Items48"), resources.GetString("ComboBox亚音频解码.Items49"), resources.GetString("ComboBox亚音频解码.Items50")})
        Me.ComboBox亚音频解码.Location = New System.Drawing.Point(567, 20)
        Me.ComboBox亚音频解码.Name = "ComboBox亚音频解码"
        Me.ComboBox亚音频解码.Size = New System.Drawing.Size(120, 21)
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(700, 23)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label15, "Label15")
        Me.ComboBox亚音频编码.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ComboBox亚音频编码.Items.AddRange(New Object() {resources.GetString("ComboBox亚音频编码.Items"), resources.GetString("ComboBox亚音频编码.Items1"), resources.GetString("ComboBox亚音频编码.Items2"), resources.GetString("ComboBox亚音频编码.Items3"), resources.GetString("ComboBox亚音频编码.Items4"), resources.GetString("ComboBox亚音频编码.Items5"), resources.GetString("ComboBox亚音频编码.Items6"), resources.GetString("ComboBox亚音频编码.Items7"), resources.GetString("ComboBox亚音频编码.Items8"), resources.GetString("ComboBox亚音频编码.Items9"), resources.GetString("ComboBox亚音频编码.Items10"), resources.GetString("ComboBox亚音频编码.Items11"), resources.GetString("ComboBox亚音频编码.Items12"), resources.GetString("ComboBox亚音频编码.Items13"), resources.GetString("ComboBox亚音频编码.Items14"), resources.GetString("ComboBox亚音频编码.Items15"), resources.GetString("ComboBox亚音频编码.Items16"), resources.GetString("ComboBox亚音频编码.Items17"), resources.GetString("ComboBox亚音频编码.Items18"), resources.GetString("ComboBox亚音频编码.Items19"), resources.GetString("ComboBox亚音频编码.Items20"), resources.GetString("ComboBox亚音频编码.Items21"), resources.GetString("ComboBox亚音频编码.Items22"), resources.GetString("ComboBox亚音频编码.Items23"), resources.GetString("ComboBox亚音频编码.Items24"), resources.GetString("ComboBox亚音频编码.Items25"), resources.GetString("ComboBox亚音频编码.Items26"), resources.GetString("ComboBox亚音频编码.Items27"), resources.GetString("ComboBox亚音频编码.Items28"), resources.GetString("ComboBox亚音频编码.Items29"), resources.GetString("ComboBox亚音频编码.Items30"), resources.GetString("ComboBox亚音频编码.Items31"), resources.GetString("ComboBox亚音频编码.Items32"), resources.GetString("ComboBox亚音频编码.Items33"), resources.GetString("ComboBox亚音频编码.Items34"), resources.GetString("ComboBox亚音频编码.Items35"), resources.GetString("ComboBox亚音频编码.Items36"), resources.GetString("ComboBox亚音频编码.Items37"), resources.GetString("ComboBox亚音频编码.Items38"), resources.GetString("ComboBox亚音频编码.Items39"), resources.GetString("ComboBox亚音频编码.Items40"), resources.GetString("ComboBox亚音频编码.Items41"), resources.GetString("ComboBox亚音频编码.Items42"), resources.GetString("ComboBox亚音频编码.Items43"), resources.GetString("ComboBox亚音频编码.Items44"), resources.GetString("ComboBox亚音频编码.Items45"), resources.GetString("ComboBox亚音频编码.Items46"), resources.GetString("ComboBox亚音频编码.Items47"), resources.GetString("ComboBox亚音频编码.Items48"), resources.GetString("ComboBox亚音频编码.Items49"), resources.GetString("ComboBox亚音频编码.Items50")})
        Me.ComboBox亚音频编码.Location = New System.Drawing.Point(797, 20)
        Me.ComboBox亚音频编码.Name = "ComboBox亚音频编码"
        Me.ComboBox亚音频编码.Size = New System.Drawing.Size(120, 21)
        Me.Label差频方向.AutoSize = True
        Me.Label差频方向.Location = New System.Drawing.Point(10, 54)
        Me.Label差频方向.Name = "Label差频方向"
        Me.Label差频方向.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label差频方向, "Label差频方向")
        Me.ComboBox差频方向.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox差频方向.Items.AddRange(New Object() {resources.GetString("ComboBox差频方向.Items"), resources.GetString("ComboBox差频方向.Items1"), resources.GetString("ComboBox差频方向.Items2")})
        Me.ComboBox差频方向.Location = New System.Drawing.Point(107, 51)
        Me.ComboBox差频方向.Name = "ComboBox差频方向"
        Me.ComboBox差频方向.Size = New System.Drawing.Size(120, 21)
        Me.Label差频值.AutoSize = True
        Me.Label差频值.Location = New System.Drawing.Point(240, 54)
        Me.Label差频值.Name = "Label差频值"
        Me.Label差频值.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label差频值, "Label差频值")
        Me.TextBox差频值.Location = New System.Drawing.Point(337, 51)
        Me.TextBox差频值.Name = "TextBox差频值"
        Me.TextBox差频值.Size = New System.Drawing.Size(120, 21)
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(470, 54)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label16, "Label16")
        Me.ComboBox发射功率.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox发射功率.Items.AddRange(New Object() {resources.GetString("ComboBox发射功率.Items"), resources.GetString("ComboBox发射功率.Items1")})
        Me.ComboBox发射功率.Location = New System.Drawing.Point(567, 51)
        Me.ComboBox发射功率.Name = "ComboBox发射功率"
        Me.ComboBox发射功率.Size = New System.Drawing.Size(120, 21)
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(700, 54)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label17, "Label17")
        Me.ComboBox宽窄带.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox宽窄带.Items.AddRange(New Object() {resources.GetString("ComboBox宽窄带.Items"), resources.GetString("ComboBox宽窄带.Items1")})
        Me.ComboBox宽窄带.Location = New System.Drawing.Point(797, 51)
        Me.ComboBox宽窄带.Name = "ComboBox宽窄带"
        Me.ComboBox宽窄带.Size = New System.Drawing.Size(120, 21)
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 85)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label19, "Label19")
        Me.ComboBox繁忙禁发.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox繁忙禁发.Items.AddRange(New Object() {resources.GetString("ComboBox繁忙禁发.Items"), resources.GetString("ComboBox繁忙禁发.Items1"), resources.GetString("ComboBox繁忙禁发.Items2"), resources.GetString("ComboBox繁忙禁发.Items3")})
        Me.ComboBox繁忙禁发.Location = New System.Drawing.Point(107, 82)
        Me.ComboBox繁忙禁发.Name = "ComboBox繁忙禁发"
        Me.ComboBox繁忙禁发.Size = New System.Drawing.Size(120, 21)
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(240, 85)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label18, "Label18")
        Me.ComboBox扫描添加.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox扫描添加.Items.AddRange(New Object() {resources.GetString("ComboBox扫描添加.Items"), resources.GetString("ComboBox扫描添加.Items1")})
        Me.ComboBox扫描添加.Location = New System.Drawing.Point(337, 82)
        Me.ComboBox扫描添加.Name = "ComboBox扫描添加"
        Me.ComboBox扫描添加.Size = New System.Drawing.Size(120, 21)
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(470, 85)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label45, "Label45")
        Me.ComboBoxDTMF.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxDTMF.Items.AddRange(New Object() {resources.GetString("ComboBoxDTMF.Items"), resources.GetString("ComboBoxDTMF.Items1")})
        Me.ComboBoxDTMF.Location = New System.Drawing.Point(567, 82)
        Me.ComboBoxDTMF.Name = "ComboBoxDTMF"
        Me.ComboBoxDTMF.Size = New System.Drawing.Size(120, 21)
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(700, 85)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label46, "Label46")
        Me.ComboBox倒频.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox倒频.Items.AddRange(New Object() {resources.GetString("ComboBox倒频.Items"), resources.GetString("ComboBox倒频.Items1")})
        Me.ComboBox倒频.Location = New System.Drawing.Point(797, 82)
        Me.ComboBox倒频.Name = "ComboBox倒频"
        Me.ComboBox倒频.Size = New System.Drawing.Size(120, 21)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ComboBox静噪等级)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.ComboBox声控增益)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.ComboBox声控延时)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.ComboBox超时禁发)
        Me.GroupBox1.Controls.Add(Me.Label27)
        Me.GroupBox1.Controls.Add(Me.ComboBox自动关机)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.ComboBox背光灯)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.ComboBox背光灯模式)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.ComboBox发射结束音)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.ComboBox工作模式)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.ComboBox扫描模式)
        Me.GroupBox1.Controls.Add(Me.Label紧急呼叫开关)
        Me.GroupBox1.Controls.Add(Me.ComboBox紧急呼叫开关)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.ComboBox紧急信道)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.ComboBox优先信道)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.ComboBoxCall铃)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.ComboBox键盘锁)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.ComboBox步进频率)
        Me.GroupBox1.Controls.Add(Me.Label消除尾音)
        Me.GroupBox1.Controls.Add(Me.ComboBox消除尾音)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.ComboBox宽窄带总设)
        Me.GroupBox1.Controls.Add(Me.Label接收时间)
        Me.GroupBox1.Controls.Add(Me.ComboBox接收时间)
        Me.GroupBox1.Controls.Add(Me.Label发射时间)
        Me.GroupBox1.Controls.Add(Me.ComboBox发射时间)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TextBox开机显示1)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.TextBox开机显示2)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.TextBox开机密码)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.TextBox电子串号)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.TextBoxPTTID)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.ComboBoxPTTID发射)
        Me.GroupBox1.Controls.Add(Me.Label43)
        Me.GroupBox1.Controls.Add(Me.ComboBox预载波时间)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.ComboBox首位DTMF码延时)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.ComboBox特殊码延时)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.ComboBox数码间隔时间)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.ComboBox数码延时时间)
        Me.GroupBox1.Controls.Add(Me.CheckBox侧音)
        Me.GroupBox1.Controls.Add(Me.CheckBox按键音)
        Me.GroupBox1.Controls.Add(Me.CheckBox省电)
        Me.GroupBox1.Controls.Add(Me.CheckBox键锁定)
        Me.GroupBox1.Controls.Add(Me.CheckBox扩频)
        Me.GroupBox1.Controls.Add(Me.CheckBox频率模式开)
        Me.GroupBox1.Controls.Add(Me.CheckBox显示信道别名)
        Me.GroupBox1.Controls.Add(Me.CheckBox显示PTTID)
        Me.GroupBox1.Controls.Add(Me.CheckBox启用收音机)
        Me.GroupBox1.Controls.Add(Me.CheckBox收音机自动切换)
        Me.GroupBox1.Controls.Add(Me.CheckBox_FRShield)
        Me.GroupBox1.Controls.Add(Me.CheckBox显示功率菜单)
        Me.GroupBox1.Controls.Add(Me.CheckBox屏蔽菜单)
        Me.GroupBox1.Controls.Add(Me.CheckBox开机密码)
        Me.GroupBox1.Controls.Add(Me.CheckBox倒频)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 126)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(928, 345)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label1, "Label1")
        Me.ComboBox静噪等级.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox静噪等级.Items.AddRange(New Object() {resources.GetString("ComboBox静噪等级.Items"), resources.GetString("ComboBox静噪等级.Items1"), resources.GetString("ComboBox静噪等级.Items2"), resources.GetString("ComboBox静噪等级.Items3"), resources.GetString("ComboBox静噪等级.Items4"), resources.GetString("ComboBox静噪等级.Items5"), resources.GetString("ComboBox静噪等级.Items6"), resources.GetString("ComboBox静噪等级.Items7"), resources.GetString("ComboBox静噪等级.Items8"), resources.GetString("ComboBox静噪等级.Items9")})
        Me.ComboBox静噪等级.Location = New System.Drawing.Point(114, 20)
        Me.ComboBox静噪等级.Name = "ComboBox静噪等级"
        Me.ComboBox静噪等级.Size = New System.Drawing.Size(113, 21)
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(240, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label2, "Label2")
        Me.ComboBox声控增益.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox声控增益.Items.AddRange(New Object() {resources.GetString("ComboBox声控增益.Items"), resources.GetString("ComboBox声控增益.Items1"), resources.GetString("ComboBox声控增益.Items2"), resources.GetString("ComboBox声控增益.Items3"), resources.GetString("ComboBox声控增益.Items4"), resources.GetString("ComboBox声控增益.Items5"), resources.GetString("ComboBox声控增益.Items6"), resources.GetString("ComboBox声控增益.Items7"), resources.GetString("ComboBox声控增益.Items8"), resources.GetString("ComboBox声控增益.Items9")})
        Me.ComboBox声控增益.Location = New System.Drawing.Point(344, 20)
        Me.ComboBox声控增益.Name = "ComboBox声控增益"
        Me.ComboBox声控增益.Size = New System.Drawing.Size(113, 21)
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(470, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label26, "Label26")
        Me.ComboBox声控延时.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox声控延时.Items.AddRange(New Object() {resources.GetString("ComboBox声控延时.Items"), resources.GetString("ComboBox声控延时.Items1"), resources.GetString("ComboBox声控延时.Items2"), resources.GetString("ComboBox声控延时.Items3"), resources.GetString("ComboBox声控延时.Items4"), resources.GetString("ComboBox声控延时.Items5")})
        Me.ComboBox声控延时.Location = New System.Drawing.Point(574, 20)
        Me.ComboBox声控延时.Name = "ComboBox声控延时"
        Me.ComboBox声控延时.Size = New System.Drawing.Size(113, 21)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(700, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label4, "Label4")
        Me.ComboBox超时禁发.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox超时禁发.Items.AddRange(New Object() {resources.GetString("ComboBox超时禁发.Items"), resources.GetString("ComboBox超时禁发.Items1"), resources.GetString("ComboBox超时禁发.Items2"), resources.GetString("ComboBox超时禁发.Items3"), resources.GetString("ComboBox超时禁发.Items4"), resources.GetString("ComboBox超时禁发.Items5"), resources.GetString("ComboBox超时禁发.Items6")})
        Me.ComboBox超时禁发.Location = New System.Drawing.Point(804, 20)
        Me.ComboBox超时禁发.Name = "ComboBox超时禁发"
        Me.ComboBox超时禁发.Size = New System.Drawing.Size(113, 21)
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(10, 52)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label27, "Label27")
        Me.ComboBox自动关机.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox自动关机.Items.AddRange(New Object() {resources.GetString("ComboBox自动关机.Items"), resources.GetString("ComboBox自动关机.Items1"), resources.GetString("ComboBox自动关机.Items2"), resources.GetString("ComboBox自动关机.Items3"), resources.GetString("ComboBox自动关机.Items4")})
        Me.ComboBox自动关机.Location = New System.Drawing.Point(114, 49)
        Me.ComboBox自动关机.Name = "ComboBox自动关机"
        Me.ComboBox自动关机.Size = New System.Drawing.Size(113, 21)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(240, 52)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label3, "Label3")
        Me.ComboBox背光灯.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox背光灯.Items.AddRange(New Object() {resources.GetString("ComboBox背光灯.Items"), resources.GetString("ComboBox背光灯.Items1"), resources.GetString("ComboBox背光灯.Items2"), resources.GetString("ComboBox背光灯.Items3")})
        Me.ComboBox背光灯.Location = New System.Drawing.Point(344, 49)
        Me.ComboBox背光灯.Name = "ComboBox背光灯"
        Me.ComboBox背光灯.Size = New System.Drawing.Size(113, 21)
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(470, 52)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label67, "Label67")
        Me.ComboBox背光灯模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox背光灯模式.Items.AddRange(New Object() {resources.GetString("ComboBox背光灯模式.Items"), resources.GetString("ComboBox背光灯模式.Items1"), resources.GetString("ComboBox背光灯模式.Items2")})
        Me.ComboBox背光灯模式.Location = New System.Drawing.Point(574, 49)
        Me.ComboBox背光灯模式.Name = "ComboBox背光灯模式"
        Me.ComboBox背光灯模式.Size = New System.Drawing.Size(113, 21)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(700, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label5, "Label5")
        Me.ComboBox发射结束音.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox发射结束音.Items.AddRange(New Object() {resources.GetString("ComboBox发射结束音.Items"), resources.GetString("ComboBox发射结束音.Items1")})
        Me.ComboBox发射结束音.Location = New System.Drawing.Point(804, 49)
        Me.ComboBox发射结束音.Name = "ComboBox发射结束音"
        Me.ComboBox发射结束音.Size = New System.Drawing.Size(113, 21)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 81)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label7, "Label7")
        Me.ComboBox工作模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox工作模式.Items.AddRange(New Object() {resources.GetString("ComboBox工作模式.Items"), resources.GetString("ComboBox工作模式.Items1"), resources.GetString("ComboBox工作模式.Items2"), resources.GetString("ComboBox工作模式.Items3")})
        Me.ComboBox工作模式.Location = New System.Drawing.Point(114, 78)
        Me.ComboBox工作模式.Name = "ComboBox工作模式"
        Me.ComboBox工作模式.Size = New System.Drawing.Size(113, 21)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(240, 81)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label8, "Label8")
        Me.ComboBox扫描模式.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox扫描模式.Items.AddRange(New Object() {resources.GetString("ComboBox扫描模式.Items"), resources.GetString("ComboBox扫描模式.Items1"), resources.GetString("ComboBox扫描模式.Items2"), resources.GetString("ComboBox扫描模式.Items3")})
        Me.ComboBox扫描模式.Location = New System.Drawing.Point(344, 78)
        Me.ComboBox扫描模式.Name = "ComboBox扫描模式"
        Me.ComboBox扫描模式.Size = New System.Drawing.Size(113, 21)
        Me.Label紧急呼叫开关.AutoSize = True
        Me.Label紧急呼叫开关.Location = New System.Drawing.Point(470, 81)
        Me.Label紧急呼叫开关.Name = "Label紧急呼叫开关"
        Me.Label紧急呼叫开关.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label紧急呼叫开关, "Label紧急呼叫开关")
        Me.ComboBox紧急呼叫开关.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox紧急呼叫开关.Items.AddRange(New Object() {resources.GetString("ComboBox紧急呼叫开关.Items"), resources.GetString("ComboBox紧急呼叫开关.Items1"), resources.GetString("ComboBox紧急呼叫开关.Items2"), resources.GetString("ComboBox紧急呼叫开关.Items3")})
        Me.ComboBox紧急呼叫开关.Location = New System.Drawing.Point(574, 78)
        Me.ComboBox紧急呼叫开关.Name = "ComboBox紧急呼叫开关"
        Me.ComboBox紧急呼叫开关.Size = New System.Drawing.Size(113, 21)
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(700, 81)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label37, "Label37")
        Me.ComboBox紧急信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox紧急信道.Items.AddRange(New Object() {resources.GetString("ComboBox紧急信道.Items"), resources.GetString("ComboBox紧急信道.Items1"), resources.GetString("ComboBox紧急信道.Items2"), resources.GetString("ComboBox紧急信道.Items3"), resources.GetString("ComboBox紧急信道.Items4"), resources.GetString("ComboBox紧急信道.Items5"), resources.GetString("ComboBox紧急信道.Items6"), resources.GetString("ComboBox紧急信道.Items7"), resources.GetString("ComboBox紧急信道.Items8"), resources.GetString("ComboBox紧急信道.Items9"), resources.GetString("ComboBox紧急信道.Items10"), resources.GetString("ComboBox紧急信道.Items11"), resources.GetString("ComboBox紧急信道.Items12"), resources.GetString("ComboBox紧急信道.Items13"), resources.GetString("ComboBox紧急信道.Items14"), resources.GetString("ComboBox紧急信道.Items15"), resources.GetString("ComboBox紧急信道.Items16"), resources.GetString("ComboBox紧急信道.Items17"), resources.GetString("ComboBox紧急信道.Items18"), resources.GetString("ComboBox紧急信道.Items19"), resources.GetString("ComboBox紧急信道.Items20"), resources.GetString("ComboBox紧急信道.Items21"), resources.GetString("ComboBox紧急信道.Items22"), resources.GetString("ComboBox紧急信道.Items23"), resources.GetString("ComboBox紧急信道.Items24"), resources.GetString("ComboBox紧急信道.Items25"), resources.GetString("ComboBox紧急信道.Items26"), resources.GetString("ComboBox紧急信道.Items27"), resources.GetString("ComboBox紧急信道.Items28"), resources.GetString("ComboBox紧急信道.Items29"), resources.GetString("ComboBox紧急信道.Items30"), resources.GetString("ComboBox紧急信道.Items31"), resources.GetString("ComboBox紧急信道.Items32"), resources.GetString("ComboBox紧急信道.Items33"), resources.GetString("ComboBox紧急信道.Items34"), resources.GetString("ComboBox紧急信道.Items35"), resources.GetString("ComboBox紧急信道.Items36"), resources.GetString("ComboBox紧急信道.Items37"), resources.GetString("ComboBox紧急信道.Items38"), resources.GetString("ComboBox紧急信道.Items39"), resources.GetString("ComboBox紧急信道.Items40"), resources.GetString("ComboBox紧急信道.Items41"), resources.GetString("ComboBox紧急信道.Items42"), resources.GetString("ComboBox紧急信道.Items43"), resources.GetString("ComboBox紧急信道.Items44"), resources.GetString("ComboBox紧急信道.Items45"), resources.GetString("ComboBox紧急信道.Items46"), resources.GetString("ComboBox紧急信道.Items47"), resources.GetString("ComboBox紧急信道.Items48"), resources.GetString("ComboBox紧急信道.Items49"), resources.GetString("ComboBox紧急信道.Items50"), resources.GetString("ComboBox紧急信道.Items51"), resources.GetString("ComboBox紧急信道.Items52"), resources.GetString("ComboBox紧急信道.Items53"), resources.GetString("ComboBox紧急信道.Items54"), resources.GetString("ComboBox紧急信道.Items55"), resources.GetString("ComboBox紧急信道.Items56"), resources.GetString("ComboBox紧急信道.Items57"), resources.GetString("ComboBox紧急信道.Items58"), resources.GetString("ComboBox紧急信道.Items59"), resources.GetString("ComboBox紧急信道.Items60"), resources.GetString("ComboBox紧急信道.Items61"), resources.GetString("ComboBox紧急信道.Items62"), resources.GetString("ComboBox紧急信道.Items63"), resources.GetString("ComboBox紧急信道.Items64"), resources.GetString("ComboBox紧急信道.Items65"), resources.GetString("ComboBox紧急信道.Items66"), resources.GetString("ComboBox紧急信道.Items67"), resources.GetString("ComboBox紧急信道.Items68"), resources.GetString("ComboBox紧急信道.Items69"), resources.GetString("ComboBox紧急信道.Items70"), resources.GetString("ComboBox紧急信道.Items71"), resources.GetString("ComboBox紧急信道.Items72"), resources.GetString("ComboBox紧急信道.Items73"), resources.GetString("ComboBox紧急信道.Items74"), resources.GetString("ComboBox紧急信道.Items75"), resources.GetString("ComboBox紧急信道.Items76"), resources.GetString("ComboBox紧急信道.Items77"), resources.GetString("ComboBox紧急信道.Items78"), resources.GetString("ComboBox紧急信道.Items79"), resources.GetString("ComboBox紧急信道.Items80")})
        Me.ComboBox紧急信道.Location = New System.Drawing.Point(804, 78)
        Me.ComboBox紧急信道.Name = "ComboBox紧急信道"
        Me.ComboBox紧急信道.Size = New System.Drawing.Size(113, 21)
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(10, 110)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label29, "Label29")
        Me.ComboBox优先信道.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox优先信道.Items.AddRange(New Object() {resources.GetString("ComboBox优先信道.Items"), resources.GetString("ComboBox优先信道.Items1"), resources.GetString("ComboBox优先信道.Items2"), resources.GetString("ComboBox优先信道.Items3"), resources.GetString("ComboBox优先信道.Items4"), resources.GetString("ComboBox优先信道.Items5"), resources.GetString("ComboBox优先信道.Items6"), resources.GetString("ComboBox优先信道.Items7"), resources.GetString("ComboBox优先信道.Items8"), resources.GetString("ComboBox优先信道.Items9"), resources.GetString("ComboBox优先信道.Items10"), resources.GetString("ComboBox优先信道.Items11"), resources.GetString("ComboBox优先信道.Items12"), resources.GetString("ComboBox优先信道.Items13"), resources.GetString("ComboBox优先信道.Items14"), resources.GetString("ComboBox优先信道.Items15"), resources.GetString("ComboBox优先信道.Items16"), resources.GetString("ComboBox优先信道.Items17"), resources.GetString("ComboBox优先信道.Items18"), resources.GetString("ComboBox优先信道.Items19"), resources.GetString("ComboBox优先信道.Items20"), resources.GetString("ComboBox优先信道.Items21"), resources.GetString("ComboBox优先信道.Items22"), resources.GetString("ComboBox优先信道.Items23"), resources.GetString("ComboBox优先信道.Items24"), resources.GetString("ComboBox优先信道.Items25"), resources.GetString("ComboBox优先信道.Items26"), resources.GetString("ComboBox优先信道.Items27"), resources.GetString("ComboBox优先信道.Items28"), resources.GetString("ComboBox优先信道.Items29"), resources.GetString("ComboBox优先信道.Items30"), resources.GetString("ComboBox优先信道.Items31"), resources.GetString("ComboBox优先信道.Items32"), resources.GetString("ComboBox优先信道.Items33"), resources.GetString("ComboBox优先信道.Items34"), resources.GetString("ComboBox优先信道.Items35"), resources.GetString("ComboBox优先信道.Items36"), resources.GetString("ComboBox优先信道.Items37"), resources.GetString("ComboBox优先信道.Items38"), resources.GetString("ComboBox优先信道.Items39"), resources.GetString("ComboBox优先信道.Items40"), resources.GetString("ComboBox优先信道.Items41"), resources.GetString("ComboBox优先信道.Items42"), resources.GetString("ComboBox优先信道.Items43"), resources.GetString("ComboBox优先信道.Items44"), resources.GetString("ComboBox优先信道.Items45"), resources.GetString("ComboBox优先信道.Items46"), resources.GetString("ComboBox优先信道.Items47"), resources.GetString("ComboBox优先信道.Items48"), resources.GetString("ComboBox优先信道.Items49"), resources.GetString("ComboBox优先信道.Items50"), resources.GetString("ComboBox优先信道.Items51"), resources.GetString("ComboBox优先信道.Items52"), resources.GetString("ComboBox优先信道.Items53"), resources.GetString("ComboBox优先信道.Items54"), resources.GetString("ComboBox优先信道.Items55"), resources.GetString("ComboBox优先信道.Items56"), resources.GetString("ComboBox优先信道.Items57"), resources.GetString("ComboBox优先信道.Items58"), resources.GetString("ComboBox优先信道.Items59"), resources.GetString("ComboBox优先信道.Items60"), resources.GetString("ComboBox优先信道.Items61"), resources.GetString("ComboBox优先信道.Items62"), resources.GetString("ComboBox优先信道.Items63"), resources.GetString("ComboBox优先信道.Items64"), resources.GetString("ComboBox优先信道.Items65"), resources.GetString("ComboBox优先信道.Items66"), resources.GetString("ComboBox优先信道.Items67"), resources.GetString("ComboBox优先信道.Items68"), resources.GetString("ComboBox优先信道.Items69"), resources.GetString("ComboBox优先信道.Items70"), resources.GetString("ComboBox优先信道.Items71"), resources.GetString("ComboBox优先信道.Items72"), resources.GetString("ComboBox优先信道.Items73"), resources.GetString("ComboBox优先信道.Items74"), resources.GetString("ComboBox优先信道.Items75"), resources.GetString("ComboBox优先信道.Items76"), resources.GetString("ComboBox优先信道.Items77"), resources.GetString("ComboBox优先信道.Items78"), resources.GetString("ComboBox优先信道.Items79"), resources.GetString("ComboBox优先信道.Items80")})
        Me.ComboBox优先信道.Location = New System.Drawing.Point(114, 107)
        Me.ComboBox优先信道.Name = "ComboBox优先信道"
        Me.ComboBox优先信道.Size = New System.Drawing.Size(113, 21)
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(240, 110)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label36, "Label36")
        Me.ComboBoxCall铃.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCall铃.Items.AddRange(New Object() {resources.GetString("ComboBoxCall铃.Items"), resources.GetString("ComboBoxCall铃.Items1"), resources.GetString("ComboBoxCall铃.Items2"), resources.GetString("ComboBoxCall铃.Items3"), resources.GetString("ComboBoxCall铃.Items4"), resources.GetString("ComboBoxCall铃.Items5")})
        Me.ComboBoxCall铃.Location = New System.Drawing.Point(344, 107)
        Me.ComboBoxCall铃.Name = "ComboBoxCall铃"
        Me.ComboBoxCall铃.Size = New System.Drawing.Size(113, 21)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(470, 110)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label9, "Label9")
        Me.ComboBox键盘锁.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox键盘锁.Items.AddRange(New Object() {resources.GetString("ComboBox键盘锁.Items"), resources.GetString("ComboBox键盘锁.Items1")})
        Me.ComboBox键盘锁.Location = New System.Drawing.Point(574, 107)
        Me.ComboBox键盘锁.Name = "ComboBox键盘锁"
        Me.ComboBox键盘锁.Size = New System.Drawing.Size(113, 21)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(700, 110)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label11, "Label11")
        Me.ComboBox步进频率.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox步进频率.Items.AddRange(New Object() {resources.GetString("ComboBox步进频率.Items"), resources.GetString("ComboBox步进频率.Items1"), resources.GetString("ComboBox步进频率.Items2"), resources.GetString("ComboBox步进频率.Items3"), resources.GetString("ComboBox步进频率.Items4"), resources.GetString("ComboBox步进频率.Items5"), resources.GetString("ComboBox步进频率.Items6"), resources.GetString("ComboBox步进频率.Items7")})
        Me.ComboBox步进频率.Location = New System.Drawing.Point(804, 107)
        Me.ComboBox步进频率.Name = "ComboBox步进频率"
        Me.ComboBox步进频率.Size = New System.Drawing.Size(113, 21)
        Me.Label消除尾音.AutoSize = True
        Me.Label消除尾音.Location = New System.Drawing.Point(10, 139)
        Me.Label消除尾音.Name = "Label消除尾音"
        Me.Label消除尾音.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label消除尾音, "Label消除尾音")
        Me.ComboBox消除尾音.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox消除尾音.Items.AddRange(New Object() {resources.GetString("ComboBox消除尾音.Items"), resources.GetString("ComboBox消除尾音.Items1"), resources.GetString("ComboBox消除尾音.Items2"), resources.GetString("ComboBox消除尾音.Items3")})
        Me.ComboBox消除尾音.Location = New System.Drawing.Point(114, 136)
        Me.ComboBox消除尾音.Name = "ComboBox消除尾音"
        Me.ComboBox消除尾音.Size = New System.Drawing.Size(113, 21)
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(240, 139)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label24, "Label24")
        Me.ComboBox宽窄带总设.Location = New System.Drawing.Point(344, 136)
        Me.ComboBox宽窄带总设.Name = "ComboBox宽窄带总设"
        Me.ComboBox宽窄带总设.Size = New System.Drawing.Size(113, 21)
        Me.Label接收时间.AutoSize = True
        Me.Label接收时间.Location = New System.Drawing.Point(470, 139)
        Me.Label接收时间.Name = "Label接收时间"
        Me.Label接收时间.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label接收时间, "Label接收时间")
        Me.ComboBox接收时间.Location = New System.Drawing.Point(574, 136)
        Me.ComboBox接收时间.Name = "ComboBox接收时间"
        Me.ComboBox接收时间.Size = New System.Drawing.Size(113, 21)
        Me.Label发射时间.AutoSize = True
        Me.Label发射时间.Location = New System.Drawing.Point(700, 139)
        Me.Label发射时间.Name = "Label发射时间"
        Me.Label发射时间.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label发射时间, "Label发射时间")
        Me.ComboBox发射时间.Location = New System.Drawing.Point(804, 136)
        Me.ComboBox发射时间.Name = "ComboBox发射时间"
        Me.ComboBox发射时间.Size = New System.Drawing.Size(113, 21)
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(10, 168)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label14, "Label14")
        Me.TextBox开机显示1.Location = New System.Drawing.Point(114, 165)
        Me.TextBox开机显示1.Name = "TextBox开机显示1"
        Me.TextBox开机显示1.Size = New System.Drawing.Size(113, 21)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(240, 168)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label13, "Label13")
        Me.TextBox开机显示2.Location = New System.Drawing.Point(344, 165)
        Me.TextBox开机显示2.Name = "TextBox开机显示2"
        Me.TextBox开机显示2.Size = New System.Drawing.Size(113, 21)
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(470, 168)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label28, "Label28")
        Me.TextBox开机密码.Location = New System.Drawing.Point(574, 165)
        Me.TextBox开机密码.Name = "TextBox开机密码"
        Me.TextBox开机密码.Size = New System.Drawing.Size(113, 21)
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(700, 168)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label30, "Label30")
        Me.TextBox电子串号.Location = New System.Drawing.Point(804, 165)
        Me.TextBox电子串号.Name = "TextBox电子串号"
        Me.TextBox电子串号.Size = New System.Drawing.Size(113, 21)
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 197)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label21, "Label21")
        Me.TextBoxPTTID.Location = New System.Drawing.Point(114, 194)
        Me.TextBoxPTTID.Name = "TextBoxPTTID"
        Me.TextBoxPTTID.Size = New System.Drawing.Size(113, 21)
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(240, 197)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label20, "Label20")
        Me.ComboBoxPTTID发射.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxPTTID发射.Items.AddRange(New Object() {resources.GetString("ComboBoxPTTID发射.Items"), resources.GetString("ComboBoxPTTID发射.Items1"), resources.GetString("ComboBoxPTTID发射.Items2"), resources.GetString("ComboBoxPTTID发射.Items3")})
        Me.ComboBoxPTTID发射.Location = New System.Drawing.Point(344, 194)
        Me.ComboBoxPTTID发射.Name = "ComboBoxPTTID发射"
        Me.ComboBoxPTTID发射.Size = New System.Drawing.Size(113, 21)
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(470, 197)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label43, "Label43")
        Me.ComboBox预载波时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ComboBox预载波时间.Items.AddRange(New Object() {resources.GetString("ComboBox预载波时间.Items"), resources.GetString("ComboBox预载波时间.Items1"), resources.GetString("ComboBox预载波时间.Items2"), resources.GetString("ComboBox预载波时间.Items3"), resources.GetString("ComboBox预载波时间.Items4"), resources.GetString("ComboBox预载波时间.Items5"), resources.GetString("ComboBox预载波时间.Items6"), resources.GetString("ComboBox预载波时间.Items7"), resources.GetString("ComboBox预载波时间.Items8"), resources.GetString("ComboBox预载波时间.Items9"), resources.GetString("ComboBox预载波时间.Items10"), resources.GetString("ComboBox预载波时间.Items11"), resources.GetString("ComboBox预载波时间.Items12"), resources.GetString("ComboBox预载波时间.Items13"), resources.GetString("ComboBox预载波时间.Items14"), resources.GetString("ComboBox预载波时间.Items15"), resources.GetString("ComboBox预载波时间.Items16"), resources.GetString("ComboBox预载波时间.Items17"), resources.GetString("ComboBox预载波时间.Items18"), resources.GetString("ComboBox预载波时间.Items19"), resources.GetString("ComboBox预载波时间.Items20"), resources.GetString("ComboBox预载波时间.Items21"), resources.GetString("ComboBox预载波时间.Items22"), resources.GetString("ComboBox预载波时间.Items23"), resources.GetString("ComboBox预载波时间.Items24"), resources.GetString("ComboBox预载波时间.Items25")})
        Me.ComboBox预载波时间.Location = New System.Drawing.Point(574, 194)
        Me.ComboBox预载波时间.Name = "ComboBox预载波时间"
        Me.ComboBox预载波时间.Size = New System.Drawing.Size(113, 21)
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(700, 197)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label22, "Label22")
        Me.ComboBox首位DTMF码延时.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ComboBox首位DTMF码延时.Items.AddRange(New Object() {resources.GetString("ComboBox首位DTMF码延时.Items"), resources.GetString("ComboBox首位DTMF码延时.Items1"), resources.GetString("ComboBox首位DTMF码延时.Items2"), resources.GetString("ComboBox首位DTMF码延时.Items3"), resources.GetString("ComboBox首位DTMF码延时.Items4"), resources.GetString("ComboBox首位DTMF码延时.Items5"), resources.GetString("ComboBox首位DTMF码延时.Items6"), resources.GetString("ComboBox首位DTMF码延时.Items7"), resources.GetString("ComboBox首位DTMF码延时.Items8"), resources.GetString("ComboBox首位DTMF码延时.Items9"), resources.GetString("ComboBox首位DTMF码延时.Items10"), resources.GetString("ComboBox首位DTMF码延时.Items11"), resources.GetString("ComboBox首位DTMF码延时.Items12"), resources.GetString("ComboBox首位DTMF码延时.Items13"), resources.GetString("ComboBox首位DTMF码延时.Items14"), resources.GetString("ComboBox首位DTMF码延时.Items15"), resources.GetString("ComboBox首位DTMF码延时.Items16"), resources.GetString("ComboBox首位DTMF码延时.Items17"), resources.GetString("ComboBox首位DTMF码延时.Items18"), resources.GetString("ComboBox首位DTMF码延时.Items19"), resources.GetString("ComboBox首位DTMF码延时.Items20"), resources.GetString("ComboBox首位DTMF码延时.Items21"), resources.GetString("ComboBox首位DTMF码延时.Items22"), resources.GetString("ComboBox首位DTMF码延时.Items23"), resources.GetString("ComboBox首位DTMF码延时.Items24"), resources.GetString("ComboBox首位DTMF码延时.Items25")})
        Me.ComboBox首位DTMF码延时.Location = New System.Drawing.Point(804, 194)
        Me.ComboBox首位DTMF码延时.Name = "ComboBox首位DTMF码延时"
        Me.ComboBox首位DTMF码延时.Size = New System.Drawing.Size(113, 21)
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(10, 226)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label44, "Label44")
        Me.ComboBox特殊码延时.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ComboBox特殊码延时.Items.AddRange(New Object() {resources.GetString("ComboBox特殊码延时.Items"), resources.GetString("ComboBox特殊码延时.Items1"), resources.GetString("ComboBox特殊码延时.Items2"), resources.GetString("ComboBox特殊码延时.Items3"), resources.GetString("ComboBox特殊码延时.Items4"), resources.GetString("ComboBox特殊码延时.Items5"), resources.GetString("ComboBox特殊码延时.Items6"), resources.GetString("ComboBox特殊码延时.Items7"), resources.GetString("ComboBox特殊码延时.Items8"), resources.GetString("ComboBox特殊码延时.Items9"), resources.GetString("ComboBox特殊码延时.Items10"), resources.GetString("ComboBox特殊码延时.Items11"), resources.GetString("ComboBox特殊码延时.Items12"), resources.GetString("ComboBox特殊码延时.Items13"), resources.GetString("ComboBox特殊码延时.Items14"), resources.GetString("ComboBox特殊码延时.Items15"), resources.GetString("ComboBox特殊码延时.Items16"), resources.GetString("ComboBox特殊码延时.Items17"), resources.GetString("ComboBox特殊码延时.Items18"), resources.GetString("ComboBox特殊码延时.Items19"), resources.GetString("ComboBox特殊码延时.Items20"), resources.GetString("ComboBox特殊码延时.Items21"), resources.GetString("ComboBox特殊码延时.Items22"), resources.GetString("ComboBox特殊码延时.Items23"), resources.GetString("ComboBox特殊码延时.Items24"), resources.GetString("ComboBox特殊码延时.Items25")})
        Me.ComboBox特殊码延时.Location = New System.Drawing.Point(114, 223)
        Me.ComboBox特殊码延时.Name = "ComboBox特殊码延时"
        Me.ComboBox特殊码延时.Size = New System.Drawing.Size(113, 21)
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(240, 226)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label23, "Label23")
        Me.ComboBox数码间隔时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ComboBox数码间隔时间.Items.AddRange(New Object() {resources.GetString("ComboBox数码间隔时间.Items"), resources.GetString("ComboBox数码间隔时间.Items1"), resources.GetString("ComboBox数码间隔时间.Items2"), resources.GetString("ComboBox数码间隔时间.Items3"), resources.GetString("ComboBox数码间隔时间.Items4"), resources.GetString("ComboBox数码间隔时间.Items5"), resources.GetString("ComboBox数码间隔时间.Items6"), resources.GetString("ComboBox数码间隔时间.Items7"), resources.GetString("ComboBox数码间隔时间.Items8"), resources.GetString("ComboBox数码间隔时间.Items9"), resources.GetString("ComboBox数码间隔时间.Items10"), resources.GetString("ComboBox数码间隔时间.Items11"), resources.GetString("ComboBox数码间隔时间.Items12"), resources.GetString("ComboBox数码间隔时间.Items13"), resources.GetString("ComboBox数码间隔时间.Items14"), resources.GetString("ComboBox数码间隔时间.Items15"), resources.GetString("ComboBox数码间隔时间.Items16"), resources.GetString("ComboBox数码间隔时间.Items17"), resources.GetString("ComboBox数码间隔时间.Items18"), resources.GetString("ComboBox数码间隔时间.Items19"), resources.GetString("ComboBox数码间隔时间.Items20"), resources.GetString("ComboBox数码间隔时间.Items21"), resources.GetString("ComboBox数码间隔时间.Items22"), resources.GetString("ComboBox数码间隔时间.Items23"), resources.GetString("ComboBox数码间隔时间.Items24"), resources.GetString("ComboBox数码间隔时间.Items25")})
        Me.ComboBox数码间隔时间.Location = New System.Drawing.Point(344, 223)
        Me.ComboBox数码间隔时间.Name = "ComboBox数码间隔时间"
        Me.ComboBox数码间隔时间.Size = New System.Drawing.Size(113, 21)
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(470, 226)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(102, 15)
        resources.ApplyResources(Me.Label25, "Label25")
        Me.ComboBox数码延时时间.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.ComboBox数码延时时间.Items.AddRange(New Object() {resources.GetString("ComboBox数码延时时间.Items"), resources.GetString("ComboBox数码延时时间.Items1"), resources.GetString("ComboBox数码延时时间.Items2"), resources.GetString("ComboBox数码延时时间.Items3"), resources.GetString("ComboBox数码延时时间.Items4"), resources.GetString("ComboBox数码延时时间.Items5"), resources.GetString("ComboBox数码延时时间.Items6"), resources.GetString("ComboBox数码延时时间.Items7"), resources.GetString("ComboBox数码延时时间.Items8"), resources.GetString("ComboBox数码延时时间.Items9"), resources.GetString("ComboBox数码延时时间.Items10"), resources.GetString("ComboBox数码延时时间.Items11"), resources.GetString("ComboBox数码延时时间.Items12"), resources.GetString("ComboBox数码延时时间.Items13"), resources.GetString("ComboBox数码延时时间.Items14"), resources.GetString("ComboBox数码延时时间.Items15"), resources.GetString("ComboBox数码延时时间.Items16"), resources.GetString("ComboBox数码延时时间.Items17"), resources.GetString("ComboBox数码延时时间.Items18"), resources.GetString("ComboBox数码延时时间.Items19"), resources.GetString("ComboBox数码延时时间.Items20"), resources.GetString("ComboBox数码延时时间.Items21"), resources.GetString("ComboBox数码延时时间.Items22"), resources.GetString("ComboBox数码延时时间.Items23"), resources.GetString("ComboBox数码延时时间.Items24"), resources.GetString("ComboBox数码延时时间.Items25")})
        Me.ComboBox数码延时时间.Location = New System.Drawing.Point(574, 223)
        Me.ComboBox数码延时时间.Name = "ComboBox数码延时时间"
        Me.ComboBox数码延时时间.Size = New System.Drawing.Size(113, 21)
        Me.CheckBox侧音.AutoSize = True
        Me.CheckBox侧音.Location = New System.Drawing.Point(10, 260)
        Me.CheckBox侧音.Name = "CheckBox侧音"
        Me.CheckBox侧音.Size = New System.Drawing.Size(175, 20)
        resources.ApplyResources(Me.CheckBox侧音, "CheckBox侧音")
        Me.CheckBox按键音.AutoSize = True
        Me.CheckBox按键音.Location = New System.Drawing.Point(193, 260)
        Me.CheckBox按键音.Name = "CheckBox按键音"
        Me.CheckBox按键音.Size = New System.Drawing.Size(175, 20)
        resources.ApplyResources(Me.CheckBox按键音, "CheckBox按键音")
        Me.CheckBox省电.AutoSize = True
        Me.CheckBox省电.Location = New System.Drawing.Point(376, 260)
        Me.CheckBox省电.Name = "CheckBox省电"
        Me.CheckBox省电.Size = New System.Drawing.Size(175, 20)
        resources.ApplyResources(Me.CheckBox省电, "CheckBox省电")
        Me.CheckBox键锁定.AutoSize = True
        Me.CheckBox键锁定.Location = New System.Drawing.Point(559, 260)
        Me.CheckBox键锁定.Name = "CheckBox键锁定"
        Me.CheckBox键锁定.Size = New System.Drawing.Size(175, 20)
        resources.ApplyResources(Me.CheckBox键锁定, "CheckBox键锁定")
        Me.CheckBox扩频.AutoSize = True
        Me.CheckBox扩频.Location = New System.Drawing.Point(742, 260)
        Me.CheckBox扩频.Name = "CheckBox扩频"
        Me.CheckBox扩频.Size = New System.Drawing.Size(175, 20)
        resources.ApplyResources(Me.CheckBox扩频, "CheckBox扩频")
        Me.CheckBox频率模式开.AutoSize = True
        Me.CheckBox频率模式开.Location = New System.Drawing.Point(10, 286)
        Me.CheckBox频率模式开.Name = "CheckBox频率模式开"
        Me.CheckBox频率模式开.Size = New System.Drawing.Size(175, 20)
        resources.ApplyResources(Me.CheckBox频率模式开, "CheckBox频率模式开")
        Me.CheckBox显示信道别名.AutoSize = True
        Me.CheckBox显示信道别名.Location = New System.Drawing.Point(193, 286)
        Me.CheckBox显示信道别名.Name = "CheckBox显示信道别名"
        Me.CheckBox显示信道别名.Size = New System.Drawing.Size(175, 20)
        resources.ApplyResources(Me.CheckBox显示信道别名, "CheckBox显示信道别名")
        Me.CheckBox显示PTTID.AutoSize = True
        Me.CheckBox显示PTTID.Location = New System.Drawing.Point(376, 286)
        Me.CheckBox显示PTTID.Name = "CheckBox显示PTTID"
        Me.CheckBox显示PTTID.Size = New System.Drawing.Size(175, 20)
        resources.ApplyResources(Me.CheckBox显示PTTID, "CheckBox显示PTTID")
        Me.CheckBox启用收音机.AutoSize = True
        Me.CheckBox启用收音机.Location = New System.Drawing.Point(559, 286)
        Me.CheckBox启用收音机.Name = "CheckBox启用收音机"
        Me.CheckBox启用收音机.Size = New System.Drawing.Size(175, 20)
        resources.ApplyResources(Me.CheckBox启用收音机, "CheckBox启用收音机")
        Me.CheckBox收音机自动切换.AutoSize = True
        Me.CheckBox收音机自动切换.Location = New System.Drawing.Point(742, 286)
        Me.CheckBox收音机自动切换.Name = "CheckBox收音机自动切换"
        Me.CheckBox收音机自动切换.Size = New System.Drawing.Size(175, 20)
        resources.ApplyResources(Me.CheckBox收音机自动切换, "CheckBox收音机自动切换")
        Me.CheckBox_FRShield.AutoSize = True
        Me.CheckBox_FRShield.Location = New System.Drawing.Point(10, 312)
        Me.CheckBox_FRShield.Name = "CheckBox_FRShield"
        Me.CheckBox_FRShield.Size = New System.Drawing.Size(175, 20)
        resources.ApplyResources(Me.CheckBox_FRShield, "CheckBox_FRShield")
        Me.CheckBox显示功率菜单.AutoSize = True
        Me.CheckBox显示功率菜单.Location = New System.Drawing.Point(193, 312)
        Me.CheckBox显示功率菜单.Name = "CheckBox显示功率菜单"
        Me.CheckBox显示功率菜单.Size = New System.Drawing.Size(175, 20)
        resources.ApplyResources(Me.CheckBox显示功率菜单, "CheckBox显示功率菜单")
        Me.CheckBox屏蔽菜单.AutoSize = True
        Me.CheckBox屏蔽菜单.Location = New System.Drawing.Point(376, 312)
        Me.CheckBox屏蔽菜单.Name = "CheckBox屏蔽菜单"
        Me.CheckBox屏蔽菜单.Size = New System.Drawing.Size(175, 20)
        resources.ApplyResources(Me.CheckBox屏蔽菜单, "CheckBox屏蔽菜单")
        Me.CheckBox开机密码.AutoSize = True
        Me.CheckBox开机密码.Location = New System.Drawing.Point(559, 312)
        Me.CheckBox开机密码.Name = "CheckBox开机密码"
        Me.CheckBox开机密码.Size = New System.Drawing.Size(175, 20)
        resources.ApplyResources(Me.CheckBox开机密码, "CheckBox开机密码")
        Me.CheckBox倒频.AutoSize = True
        Me.CheckBox倒频.Location = New System.Drawing.Point(742, 312)
        Me.CheckBox倒频.Name = "CheckBox倒频"
        Me.CheckBox倒频.Size = New System.Drawing.Size(175, 20)
        resources.ApplyResources(Me.CheckBox倒频, "CheckBox倒频")
        Me.TabPage3.Controls.Add(Me.Label密码)
        Me.TabPage3.Controls.Add(Me.TextBox密码)
        Me.TabPage3.Controls.Add(Me.Button1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(942, 574)
        resources.ApplyResources(Me.TabPage3, "TabPage3")
        Me.Label密码.AutoSize = True
        Me.Label密码.Location = New System.Drawing.Point(20, 23)
        Me.Label密码.Name = "Label密码"
        Me.Label密码.Size = New System.Drawing.Size(60, 15)
        resources.ApplyResources(Me.Label密码, "Label密码")
        Me.TextBox密码.Location = New System.Drawing.Point(90, 20)
        Me.TextBox密码.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox密码.Name = "TextBox密码"
        Me.TextBox密码.Size = New System.Drawing.Size(120, 21)
        Me.Button1.Location = New System.Drawing.Point(220, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        resources.ApplyResources(Me.Button1, "Button1")
        Me.TabPage4.Controls.Add(Me.GroupBox功率调试)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Controls.Add(Me.GroupBox调试宽带)
        Me.TabPage4.Controls.Add(Me.GroupBox调试窄带)
        Me.TabPage4.Controls.Add(Me.GroupBox2)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(942, 574)
        resources.ApplyResources(Me.TabPage4, "TabPage4")
        Me.GroupBox功率调试.Controls.Add(Me.Label功率调整频率)
        Me.GroupBox功率调试.Controls.Add(Me.Label高功率)
        Me.GroupBox功率调试.Controls.Add(Me.Label中功率)
        Me.GroupBox功率调试.Controls.Add(Me.Label低功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率高功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率中功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox低频率低功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率高功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率中功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox中频率低功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率高功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率中功率)
        Me.GroupBox功率调试.Controls.Add(Me.TextBox高频率低功率)
        Me.GroupBox功率调试.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox功率调试.Name = "GroupBox功率调试"
        Me.GroupBox功率调试.Size = New System.Drawing.Size(420, 140)
        resources.ApplyResources(Me.GroupBox功率调试, "GroupBox功率调试")
        Me.Label功率调整频率.AutoSize = True
        Me.Label功率调整频率.Location = New System.Drawing.Point(10, 20)
        Me.Label功率调整频率.Name = "Label功率调整频率"
        Me.Label功率调整频率.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label功率调整频率, "Label功率调整频率")
        Me.Label高功率.AutoSize = True
        Me.Label高功率.Location = New System.Drawing.Point(130, 20)
        Me.Label高功率.Name = "Label高功率"
        Me.Label高功率.Size = New System.Drawing.Size(80, 15)
        resources.ApplyResources(Me.Label高功率, "Label高功率")
        Me.Label中功率.AutoSize = True
        Me.Label中功率.Location = New System.Drawing.Point(220, 20)
        Me.Label中功率.Name = "Label中功率"
        Me.Label中功率.Size = New System.Drawing.Size(80, 15)
        resources.ApplyResources(Me.Label中功率, "Label中功率")
        Me.Label低功率.AutoSize = True
        Me.Label低功率.Location = New System.Drawing.Point(310, 20)
        Me.Label低功率.Name = "Label低功率"
        Me.Label低功率.Size = New System.Drawing.Size(80, 15)
        resources.ApplyResources(Me.Label低功率, "Label低功率")
        Me.TextBox低频率.Location = New System.Drawing.Point(10, 42)
        Me.TextBox低频率.Name = "TextBox低频率"
        Me.TextBox低频率.Size = New System.Drawing.Size(110, 21)
        Me.TextBox低频率高功率.Location = New System.Drawing.Point(130, 42)
        Me.TextBox低频率高功率.Name = "TextBox低频率高功率"
        Me.TextBox低频率高功率.Size = New System.Drawing.Size(80, 21)
        Me.TextBox低频率中功率.Location = New System.Drawing.Point(220, 42)
        Me.TextBox低频率中功率.Name = "TextBox低频率中功率"
        Me.TextBox低频率中功率.Size = New System.Drawing.Size(80, 21)
        Me.TextBox低频率低功率.Location = New System.Drawing.Point(310, 42)
        Me.TextBox低频率低功率.Name = "TextBox低频率低功率"
        Me.TextBox低频率低功率.Size = New System.Drawing.Size(80, 21)
        Me.TextBox中频率.Location = New System.Drawing.Point(10, 72)
        Me.TextBox中频率.Name = "TextBox中频率"
        Me.TextBox中频率.Size = New System.Drawing.Size(110, 21)
        Me.TextBox中频率高功率.Location = New System.Drawing.Point(130, 72)
        Me.TextBox中频率高功率.Name = "TextBox中频率高功率"
        Me.TextBox中频率高功率.Size = New System.Drawing.Size(80, 21)
        Me.TextBox中频率中功率.Location = New System.Drawing.Point(220, 72)
        Me.TextBox中频率中功率.Name = "TextBox中频率中功率"
        Me.TextBox中频率中功率.Size = New System.Drawing.Size(80, 21)
        Me.TextBox中频率低功率.Location = New System.Drawing.Point(310, 72)
        Me.TextBox中频率低功率.Name = "TextBox中频率低功率"
        Me.TextBox中频率低功率.Size = New System.Drawing.Size(80, 21)
        Me.TextBox高频率.Location = New System.Drawing.Point(10, 102)
        Me.TextBox高频率.Name = "TextBox高频率"
        Me.TextBox高频率.Size = New System.Drawing.Size(110, 21)
        Me.TextBox高频率高功率.Location = New System.Drawing.Point(130, 102)
        Me.TextBox高频率高功率.Name = "TextBox高频率高功率"
        Me.TextBox高频率高功率.Size = New System.Drawing.Size(80, 21)
        Me.TextBox高频率中功率.Location = New System.Drawing.Point(220, 102)
        Me.TextBox高频率中功率.Name = "TextBox高频率中功率"
        Me.TextBox高频率中功率.Size = New System.Drawing.Size(80, 21)
        Me.TextBox高频率低功率.Location = New System.Drawing.Point(310, 102)
        Me.TextBox高频率低功率.Name = "TextBox高频率低功率"
        Me.TextBox高频率低功率.Size = New System.Drawing.Size(80, 21)
        Me.GroupBox6.Controls.Add(Me.Label62)
        Me.GroupBox6.Controls.Add(Me.Label61)
        Me.GroupBox6.Controls.Add(Me.Label60)
        Me.GroupBox6.Controls.Add(Me.Label57)
        Me.GroupBox6.Controls.Add(Me.Label63)
        Me.GroupBox6.Controls.Add(Me.TextBox待机低压)
        Me.GroupBox6.Controls.Add(Me.TextBox发射低压)
        Me.GroupBox6.Controls.Add(Me.TextBox待机1级)
        Me.GroupBox6.Controls.Add(Me.TextBox发射1级)
        Me.GroupBox6.Controls.Add(Me.TextBox待机2级)
        Me.GroupBox6.Controls.Add(Me.TextBox发射2级)
        Me.GroupBox6.Controls.Add(Me.Label58)
        Me.GroupBox6.Controls.Add(Me.TextBox发射最高电压)
        Me.GroupBox6.Controls.Add(Me.Label59)
        Me.GroupBox6.Controls.Add(Me.TextBox晶体偏差)
        Me.GroupBox6.Controls.Add(Me.Label调试静噪等级1级)
        Me.GroupBox6.Controls.Add(Me.TextBox调试VOX等级1级)
        Me.GroupBox6.Controls.Add(Me.Label调试静噪等级9级)
        Me.GroupBox6.Controls.Add(Me.TextBox调试VOX等级9级)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.TextBoxVOX关闭阀值)
        Me.GroupBox6.Location = New System.Drawing.Point(432, 3)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(500, 140)
        resources.ApplyResources(Me.GroupBox6, "GroupBox6")
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(80, 20)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(60, 15)
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(150, 20)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(60, 15)
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(220, 20)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(60, 15)
        resources.ApplyResources(Me.Label60, "Label60")
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(10, 43)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(65, 15)
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(10, 71)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(65, 15)
        resources.ApplyResources(Me.Label63, "Label63")
        Me.TextBox待机低压.Location = New System.Drawing.Point(80, 40)
        Me.TextBox待机低压.Name = "TextBox待机低压"
        Me.TextBox待机低压.Size = New System.Drawing.Size(60, 21)
        Me.TextBox发射低压.Location = New System.Drawing.Point(80, 68)
        Me.TextBox发射低压.Name = "TextBox发射低压"
        Me.TextBox发射低压.Size = New System.Drawing.Size(60, 21)
        Me.TextBox待机1级.Location = New System.Drawing.Point(150, 40)
        Me.TextBox待机1级.Name = "TextBox待机1级"
        Me.TextBox待机1级.Size = New System.Drawing.Size(60, 21)
        Me.TextBox发射1级.Location = New System.Drawing.Point(150, 68)
        Me.TextBox发射1级.Name = "TextBox发射1级"
        Me.TextBox发射1级.Size = New System.Drawing.Size(60, 21)
        Me.TextBox待机2级.Location = New System.Drawing.Point(220, 40)
        Me.TextBox待机2级.Name = "TextBox待机2级"
        Me.TextBox待机2级.Size = New System.Drawing.Size(60, 21)
        Me.TextBox发射2级.Location = New System.Drawing.Point(220, 68)
        Me.TextBox发射2级.Name = "TextBox发射2级"
        Me.TextBox发射2级.Size = New System.Drawing.Size(60, 21)
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(300, 43)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(100, 15)
        resources.ApplyResources(Me.Label58, "Label58")
        Me.TextBox发射最高电压.Location = New System.Drawing.Point(402, 40)
        Me.TextBox发射最高电压.Name = "TextBox发射最高电压"
        Me.TextBox发射最高电压.Size = New System.Drawing.Size(60, 21)
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(300, 71)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(100, 15)
        resources.ApplyResources(Me.Label59, "Label59")
        Me.TextBox晶体偏差.Location = New System.Drawing.Point(402, 68)
        Me.TextBox晶体偏差.Name = "TextBox晶体偏差"
        Me.TextBox晶体偏差.Size = New System.Drawing.Size(60, 21)
        Me.Label调试静噪等级1级.AutoSize = True
        Me.Label调试静噪等级1级.Location = New System.Drawing.Point(10, 108)
        Me.Label调试静噪等级1级.Name = "Label调试静噪等级1级"
        Me.Label调试静噪等级1级.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label调试静噪等级1级, "Label调试静噪等级1级")
        Me.TextBox调试VOX等级1级.Location = New System.Drawing.Point(107, 105)
        Me.TextBox调试VOX等级1级.Name = "TextBox调试VOX等级1级"
        Me.TextBox调试VOX等级1级.Size = New System.Drawing.Size(60, 21)
        Me.Label调试静噪等级9级.AutoSize = True
        Me.Label调试静噪等级9级.Location = New System.Drawing.Point(175, 108)
        Me.Label调试静噪等级9级.Name = "Label调试静噪等级9级"
        Me.Label调试静噪等级9级.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label调试静噪等级9级, "Label调试静噪等级9级")
        Me.TextBox调试VOX等级9级.Location = New System.Drawing.Point(272, 105)
        Me.TextBox调试VOX等级9级.Name = "TextBox调试VOX等级9级"
        Me.TextBox调试VOX等级9级.Size = New System.Drawing.Size(60, 21)
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(340, 108)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label56, "Label56")
        Me.TextBoxVOX关闭阀值.Location = New System.Drawing.Point(437, 105)
        Me.TextBoxVOX关闭阀值.Name = "TextBoxVOX关闭阀值"
        Me.TextBoxVOX关闭阀值.Size = New System.Drawing.Size(60, 21)
        Me.GroupBox调试宽带.Controls.Add(Me.Label31)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label35)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽CTC频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label34)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽DCS频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label33)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽DTMF幅度)
        Me.GroupBox调试宽带.Controls.Add(Me.Label32)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽1750幅度)
        Me.GroupBox调试宽带.Controls.Add(Me.Label54)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽4095MHZ频偏)
        Me.GroupBox调试宽带.Controls.Add(Me.Label55)
        Me.GroupBox调试宽带.Controls.Add(Me.TextBox宽4550MHZ频偏)
        Me.GroupBox调试宽带.Location = New System.Drawing.Point(6, 148)
        Me.GroupBox调试宽带.Name = "GroupBox调试宽带"
        Me.GroupBox调试宽带.Size = New System.Drawing.Size(230, 220)
        resources.ApplyResources(Me.GroupBox调试宽带, "GroupBox调试宽带")
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(10, 23)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label31, "Label31")
        Me.TextBox宽频偏.Location = New System.Drawing.Point(122, 20)
        Me.TextBox宽频偏.Name = "TextBox宽频偏"
        Me.TextBox宽频偏.Size = New System.Drawing.Size(80, 21)
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(10, 51)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label35, "Label35")
        Me.TextBox宽CTC频偏.Location = New System.Drawing.Point(122, 48)
        Me.TextBox宽CTC频偏.Name = "TextBox宽CTC频偏"
        Me.TextBox宽CTC频偏.Size = New System.Drawing.Size(80, 21)
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(10, 79)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label34, "Label34")
        Me.TextBox宽DCS频偏.Location = New System.Drawing.Point(122, 76)
        Me.TextBox宽DCS频偏.Name = "TextBox宽DCS频偏"
        Me.TextBox宽DCS频偏.Size = New System.Drawing.Size(80, 21)
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(10, 107)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label33, "Label33")
        Me.TextBox宽DTMF幅度.Location = New System.Drawing.Point(122, 104)
        Me.TextBox宽DTMF幅度.Name = "TextBox宽DTMF幅度"
        Me.TextBox宽DTMF幅度.Size = New System.Drawing.Size(80, 21)
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(10, 135)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label32, "Label32")
        Me.TextBox宽1750幅度.Location = New System.Drawing.Point(122, 132)
        Me.TextBox宽1750幅度.Name = "TextBox宽1750幅度"
        Me.TextBox宽1750幅度.Size = New System.Drawing.Size(80, 21)
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(10, 163)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label54, "Label54")
        Me.TextBox宽4095MHZ频偏.Location = New System.Drawing.Point(122, 160)
        Me.TextBox宽4095MHZ频偏.Name = "TextBox宽4095MHZ频偏"
        Me.TextBox宽4095MHZ频偏.Size = New System.Drawing.Size(80, 21)
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(10, 191)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label55, "Label55")
        Me.TextBox宽4550MHZ频偏.Location = New System.Drawing.Point(122, 188)
        Me.TextBox宽4550MHZ频偏.Name = "TextBox宽4550MHZ频偏"
        Me.TextBox宽4550MHZ频偏.Size = New System.Drawing.Size(80, 21)
        Me.GroupBox调试窄带.Controls.Add(Me.Label47)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label51)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄CTC频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label50)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄DCS频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label49)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄DTMF幅度)
        Me.GroupBox调试窄带.Controls.Add(Me.Label48)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄1750幅度)
        Me.GroupBox调试窄带.Controls.Add(Me.Label52)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄4095MHZ频偏)
        Me.GroupBox调试窄带.Controls.Add(Me.Label53)
        Me.GroupBox调试窄带.Controls.Add(Me.TextBox窄4550MHZ频偏)
        Me.GroupBox调试窄带.Location = New System.Drawing.Point(242, 148)
        Me.GroupBox调试窄带.Name = "GroupBox调试窄带"
        Me.GroupBox调试窄带.Size = New System.Drawing.Size(230, 220)
        resources.ApplyResources(Me.GroupBox调试窄带, "GroupBox调试窄带")
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 23)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label47, "Label47")
        Me.TextBox窄频偏.Location = New System.Drawing.Point(122, 20)
        Me.TextBox窄频偏.Name = "TextBox窄频偏"
        Me.TextBox窄频偏.Size = New System.Drawing.Size(80, 21)
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(10, 51)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label51, "Label51")
        Me.TextBox窄CTC频偏.Location = New System.Drawing.Point(122, 48)
        Me.TextBox窄CTC频偏.Name = "TextBox窄CTC频偏"
        Me.TextBox窄CTC频偏.Size = New System.Drawing.Size(80, 21)
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(10, 79)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label50, "Label50")
        Me.TextBox窄DCS频偏.Location = New System.Drawing.Point(122, 76)
        Me.TextBox窄DCS频偏.Name = "TextBox窄DCS频偏"
        Me.TextBox窄DCS频偏.Size = New System.Drawing.Size(80, 21)
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(10, 107)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label49, "Label49")
        Me.TextBox窄DTMF幅度.Location = New System.Drawing.Point(122, 104)
        Me.TextBox窄DTMF幅度.Name = "TextBox窄DTMF幅度"
        Me.TextBox窄DTMF幅度.Size = New System.Drawing.Size(80, 21)
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(10, 135)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label48, "Label48")
        Me.TextBox窄1750幅度.Location = New System.Drawing.Point(122, 132)
        Me.TextBox窄1750幅度.Name = "TextBox窄1750幅度"
        Me.TextBox窄1750幅度.Size = New System.Drawing.Size(80, 21)
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(10, 163)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label52, "Label52")
        Me.TextBox窄4095MHZ频偏.Location = New System.Drawing.Point(122, 160)
        Me.TextBox窄4095MHZ频偏.Name = "TextBox窄4095MHZ频偏"
        Me.TextBox窄4095MHZ频偏.Size = New System.Drawing.Size(80, 21)
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(10, 191)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label53, "Label53")
        Me.TextBox窄4550MHZ频偏.Location = New System.Drawing.Point(122, 188)
        Me.TextBox窄4550MHZ频偏.Name = "TextBox窄4550MHZ频偏"
        Me.TextBox窄4550MHZ频偏.Size = New System.Drawing.Size(80, 21)
        Me.GroupBox2.Controls.Add(Me.Label38)
        Me.GroupBox2.Controls.Add(Me.ComboBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(478, 148)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(454, 50)
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(10, 21)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(90, 15)
        resources.ApplyResources(Me.Label38, "Label38")
        Me.ComboBox1.Location = New System.Drawing.Point(102, 18)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(110, 21)
        Me.GroupBox3.Controls.Add(Me.CheckBox1)
        Me.GroupBox3.Controls.Add(Me.CheckBox2)
        Me.GroupBox3.Controls.Add(Me.Label39)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Controls.Add(Me.Label40)
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.Label41)
        Me.GroupBox3.Controls.Add(Me.ComboBox3)
        Me.GroupBox3.Controls.Add(Me.Label42)
        Me.GroupBox3.Controls.Add(Me.ComboBox4)
        Me.GroupBox3.Location = New System.Drawing.Point(478, 203)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(454, 165)
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(10, 20)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(200, 20)
        resources.ApplyResources(Me.CheckBox1, "CheckBox1")
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(230, 20)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(200, 20)
        resources.ApplyResources(Me.CheckBox2, "CheckBox2")
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(10, 53)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(90, 15)
        resources.ApplyResources(Me.Label39, "Label39")
        Me.TextBox1.Location = New System.Drawing.Point(102, 50)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(110, 21)
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(230, 53)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(90, 15)
        resources.ApplyResources(Me.Label40, "Label40")
        Me.ComboBox2.Location = New System.Drawing.Point(322, 50)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(110, 21)
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(10, 83)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(90, 15)
        resources.ApplyResources(Me.Label41, "Label41")
        Me.ComboBox3.Location = New System.Drawing.Point(102, 80)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(110, 21)
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(230, 83)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(90, 15)
        resources.ApplyResources(Me.Label42, "Label42")
        Me.ComboBox4.Location = New System.Drawing.Point(322, 80)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(110, 21)
        Me.GroupBox7.Controls.Add(Me.Label64)
        Me.GroupBox7.Controls.Add(Me.TextBox写频密码)
        Me.GroupBox7.Controls.Add(Me.Label66)
        Me.GroupBox7.Controls.Add(Me.TextBox确认新密码)
        Me.GroupBox7.Controls.Add(Me.Label65)
        Me.GroupBox7.Controls.Add(Me.TextBox显示写频密码)
        Me.GroupBox7.Controls.Add(Me.Label频段1密码)
        Me.GroupBox7.Controls.Add(Me.TextBox频段1密码)
        Me.GroupBox7.Controls.Add(Me.Label72)
        Me.GroupBox7.Controls.Add(Me.TextBoxMinFreqRang)
        Me.GroupBox7.Controls.Add(Me.Label73)
        Me.GroupBox7.Controls.Add(Me.TextBoxMaxFreqRang)
        Me.GroupBox7.Controls.Add(Me.Label80)
        Me.GroupBox7.Controls.Add(Me.ComboBoxSpread_Type_Mode)
        Me.GroupBox7.Controls.Add(Me.Label81)
        Me.GroupBox7.Controls.Add(Me.TextBoxSpread_MinBrand_1)
        Me.GroupBox7.Controls.Add(Me.Label82)
        Me.GroupBox7.Controls.Add(Me.TextBoxSpread_MaxBrand_1)
        Me.GroupBox7.Controls.Add(Me.Label83)
        Me.GroupBox7.Controls.Add(Me.TextBoxSpread_MinBrand_2)
        Me.GroupBox7.Controls.Add(Me.Label84)
        Me.GroupBox7.Controls.Add(Me.TextBoxSpread_MaxBrand_2)
        Me.GroupBox7.Controls.Add(Me.Label76)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_pga_gain)
        Me.GroupBox7.Controls.Add(Me.Label77)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_pow_gain)
        Me.GroupBox7.Controls.Add(Me.Label74)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_gain_tx)
        Me.GroupBox7.Controls.Add(Me.Label75)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_voice_gain_tx)
        Me.GroupBox7.Controls.Add(Me.Label79)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_voice_gain_rx)
        Me.GroupBox7.Controls.Add(Me.Label78)
        Me.GroupBox7.Controls.Add(Me.NumericUpDown_40H)
        Me.GroupBox7.Controls.Add(Me.CheckBox_41H_14BIT)
        Me.GroupBox7.Controls.Add(Me.CheckBoxChangeSTEPEn)
        Me.GroupBox7.Controls.Add(Me.CheckBox写频快捷键Alt)
        Me.GroupBox7.Controls.Add(Me.CheckBox整机快捷键)
        Me.GroupBox7.Controls.Add(Me.Button2)
        Me.GroupBox7.Controls.Add(Me.Button3)
        Me.GroupBox7.Controls.Add(Me.Button4)
        Me.GroupBox7.Controls.Add(Me.Button读密码)
        Me.GroupBox7.Controls.Add(Me.Button密码修改)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 372)
        Me.GroupBox7.Visible = False
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(926, 196)
        resources.ApplyResources(Me.GroupBox7, "GroupBox7")
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(10, 23)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label64, "Label64")
        Me.TextBox写频密码.Location = New System.Drawing.Point(107, 20)
        Me.TextBox写频密码.Name = "TextBox写频密码"
        Me.TextBox写频密码.Size = New System.Drawing.Size(110, 21)
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(238, 23)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label66, "Label66")
        Me.TextBox确认新密码.Location = New System.Drawing.Point(335, 20)
        Me.TextBox确认新密码.Name = "TextBox确认新密码"
        Me.TextBox确认新密码.Size = New System.Drawing.Size(110, 21)
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(466, 23)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label65, "Label65")
        Me.TextBox显示写频密码.Location = New System.Drawing.Point(563, 20)
        Me.TextBox显示写频密码.Name = "TextBox显示写频密码"
        Me.TextBox显示写频密码.Size = New System.Drawing.Size(110, 21)
        Me.Label频段1密码.AutoSize = True
        Me.Label频段1密码.Location = New System.Drawing.Point(694, 23)
        Me.Label频段1密码.Name = "Label频段1密码"
        Me.Label频段1密码.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label频段1密码, "Label频段1密码")
        Me.TextBox频段1密码.Location = New System.Drawing.Point(791, 20)
        Me.TextBox频段1密码.Name = "TextBox频段1密码"
        Me.TextBox频段1密码.Size = New System.Drawing.Size(110, 21)
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(10, 51)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label72, "Label72")
        Me.TextBoxMinFreqRang.Location = New System.Drawing.Point(107, 48)
        Me.TextBoxMinFreqRang.Name = "TextBoxMinFreqRang"
        Me.TextBoxMinFreqRang.Size = New System.Drawing.Size(110, 21)
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(238, 51)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label73, "Label73")
        Me.TextBoxMaxFreqRang.Location = New System.Drawing.Point(335, 48)
        Me.TextBoxMaxFreqRang.Name = "TextBoxMaxFreqRang"
        Me.TextBoxMaxFreqRang.Size = New System.Drawing.Size(110, 21)
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(466, 51)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label80, "Label80")
        Me.ComboBoxSpread_Type_Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxSpread_Type_Mode.Items.AddRange(New Object() {resources.GetString("ComboBoxSpread_Type_Mode.Items"), resources.GetString("ComboBoxSpread_Type_Mode.Items1"), resources.GetString("ComboBoxSpread_Type_Mode.Items2")})
        Me.ComboBoxSpread_Type_Mode.Location = New System.Drawing.Point(563, 48)
        Me.ComboBoxSpread_Type_Mode.Name = "ComboBoxSpread_Type_Mode"
        Me.ComboBoxSpread_Type_Mode.Size = New System.Drawing.Size(110, 21)
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(694, 51)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label81, "Label81")
        Me.TextBoxSpread_MinBrand_1.Location = New System.Drawing.Point(791, 48)
        Me.TextBoxSpread_MinBrand_1.Name = "TextBoxSpread_MinBrand_1"
        Me.TextBoxSpread_MinBrand_1.Size = New System.Drawing.Size(110, 21)
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(10, 79)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label82, "Label82")
        Me.TextBoxSpread_MaxBrand_1.Location = New System.Drawing.Point(107, 76)
        Me.TextBoxSpread_MaxBrand_1.Name = "TextBoxSpread_MaxBrand_1"
        Me.TextBoxSpread_MaxBrand_1.Size = New System.Drawing.Size(110, 21)
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(238, 79)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label83, "Label83")
        Me.TextBoxSpread_MinBrand_2.Location = New System.Drawing.Point(335, 76)
        Me.TextBoxSpread_MinBrand_2.Name = "TextBoxSpread_MinBrand_2"
        Me.TextBoxSpread_MinBrand_2.Size = New System.Drawing.Size(110, 21)
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(466, 79)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label84, "Label84")
        Me.TextBoxSpread_MaxBrand_2.Location = New System.Drawing.Point(563, 76)
        Me.TextBoxSpread_MaxBrand_2.Name = "TextBoxSpread_MaxBrand_2"
        Me.TextBoxSpread_MaxBrand_2.Size = New System.Drawing.Size(110, 21)
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(694, 79)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label76, "Label76")
        Me.NumericUpDown_pga_gain.Location = New System.Drawing.Point(791, 76)
        Me.NumericUpDown_pga_gain.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown_pga_gain.Name = "NumericUpDown_pga_gain"
        Me.NumericUpDown_pga_gain.Size = New System.Drawing.Size(110, 21)
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(10, 107)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label77, "Label77")
        Me.NumericUpDown_pow_gain.Location = New System.Drawing.Point(107, 104)
        Me.NumericUpDown_pow_gain.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown_pow_gain.Name = "NumericUpDown_pow_gain"
        Me.NumericUpDown_pow_gain.Size = New System.Drawing.Size(110, 21)
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(238, 107)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label74, "Label74")
        Me.NumericUpDown_gain_tx.Location = New System.Drawing.Point(335, 104)
        Me.NumericUpDown_gain_tx.Maximum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NumericUpDown_gain_tx.Name = "NumericUpDown_gain_tx"
        Me.NumericUpDown_gain_tx.Size = New System.Drawing.Size(110, 21)
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(466, 107)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label75, "Label75")
        Me.NumericUpDown_voice_gain_tx.Location = New System.Drawing.Point(563, 104)
        Me.NumericUpDown_voice_gain_tx.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_voice_gain_tx.Name = "NumericUpDown_voice_gain_tx"
        Me.NumericUpDown_voice_gain_tx.Size = New System.Drawing.Size(110, 21)
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(694, 107)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label79, "Label79")
        Me.NumericUpDown_voice_gain_rx.Location = New System.Drawing.Point(791, 104)
        Me.NumericUpDown_voice_gain_rx.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDown_voice_gain_rx.Name = "NumericUpDown_voice_gain_rx"
        Me.NumericUpDown_voice_gain_rx.Size = New System.Drawing.Size(110, 21)
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(10, 135)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label78, "Label78")
        Me.NumericUpDown_40H.Location = New System.Drawing.Point(107, 132)
        Me.NumericUpDown_40H.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_40H.Name = "NumericUpDown_40H"
        Me.NumericUpDown_40H.Size = New System.Drawing.Size(110, 21)
        Me.CheckBox_41H_14BIT.AutoSize = True
        Me.CheckBox_41H_14BIT.Location = New System.Drawing.Point(238, 132)
        Me.CheckBox_41H_14BIT.Name = "CheckBox_41H_14BIT"
        Me.CheckBox_41H_14BIT.Size = New System.Drawing.Size(205, 20)
        resources.ApplyResources(Me.CheckBox_41H_14BIT, "CheckBox_41H_14BIT")
        Me.CheckBoxChangeSTEPEn.AutoSize = True
        Me.CheckBoxChangeSTEPEn.Location = New System.Drawing.Point(466, 132)
        Me.CheckBoxChangeSTEPEn.Name = "CheckBoxChangeSTEPEn"
        Me.CheckBoxChangeSTEPEn.Size = New System.Drawing.Size(205, 20)
        resources.ApplyResources(Me.CheckBoxChangeSTEPEn, "CheckBoxChangeSTEPEn")
        Me.CheckBox写频快捷键Alt.AutoSize = True
        Me.CheckBox写频快捷键Alt.Location = New System.Drawing.Point(694, 132)
        Me.CheckBox写频快捷键Alt.Name = "CheckBox写频快捷键Alt"
        Me.CheckBox写频快捷键Alt.Size = New System.Drawing.Size(205, 20)
        resources.ApplyResources(Me.CheckBox写频快捷键Alt, "CheckBox写频快捷键Alt")
        Me.CheckBox整机快捷键.AutoSize = True
        Me.CheckBox整机快捷键.Location = New System.Drawing.Point(10, 160)
        Me.CheckBox整机快捷键.Name = "CheckBox整机快捷键"
        Me.CheckBox整机快捷键.Size = New System.Drawing.Size(205, 20)
        resources.ApplyResources(Me.CheckBox整机快捷键, "CheckBox整机快捷键")
        Me.Button2.Location = New System.Drawing.Point(240, 158)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 25)
        resources.ApplyResources(Me.Button2, "Button2")
        Me.Button3.Location = New System.Drawing.Point(370, 158)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(120, 25)
        resources.ApplyResources(Me.Button3, "Button3")
        Me.Button4.Location = New System.Drawing.Point(500, 158)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(120, 25)
        resources.ApplyResources(Me.Button4, "Button4")
        Me.Button读密码.Location = New System.Drawing.Point(630, 158)
        Me.Button读密码.Name = "Button读密码"
        Me.Button读密码.Size = New System.Drawing.Size(120, 25)
        resources.ApplyResources(Me.Button读密码, "Button读密码")
        Me.Button密码修改.Location = New System.Drawing.Point(760, 158)
        Me.Button密码修改.Name = "Button密码修改"
        Me.Button密码修改.Size = New System.Drawing.Size(120, 25)
        resources.ApplyResources(Me.Button密码修改, "Button密码修改")
        Me.TabPage5.Controls.Add(Me.GroupBox5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(942, 574)
        resources.ApplyResources(Me.TabPage5, "TabPage5")
        Me.GroupBox5.Controls.Add(Me.Label频段数)
        Me.GroupBox5.Controls.Add(Me.ComboBox频段数)
        Me.GroupBox5.Controls.Add(Me.Label频段号)
        Me.GroupBox5.Controls.Add(Me.ComboBox频段号)
        Me.GroupBox5.Controls.Add(Me.Label频段1频率)
        Me.GroupBox5.Controls.Add(Me.TextBox频段频率1)
        Me.GroupBox5.Controls.Add(Me.Label频段2频率)
        Me.GroupBox5.Controls.Add(Me.TextBox频段2频率)
        Me.GroupBox5.Controls.Add(Me.Label频段2密码)
        Me.GroupBox5.Controls.Add(Me.TextBox频段2密码)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(480, 120)
        resources.ApplyResources(Me.GroupBox5, "GroupBox5")
        Me.Label频段数.AutoSize = True
        Me.Label频段数.Location = New System.Drawing.Point(10, 25)
        Me.Label频段数.Name = "Label频段数"
        Me.Label频段数.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label频段数, "Label频段数")
        Me.ComboBox频段数.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox频段数.Items.AddRange(New Object() {resources.GetString("ComboBox频段数.Items"), resources.GetString("ComboBox频段数.Items1"), resources.GetString("ComboBox频段数.Items2")})
        Me.ComboBox频段数.Location = New System.Drawing.Point(107, 22)
        Me.ComboBox频段数.Name = "ComboBox频段数"
        Me.ComboBox频段数.Size = New System.Drawing.Size(110, 21)
        Me.Label频段号.AutoSize = True
        Me.Label频段号.Location = New System.Drawing.Point(240, 25)
        Me.Label频段号.Name = "Label频段号"
        Me.Label频段号.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label频段号, "Label频段号")
        Me.ComboBox频段号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox频段号.Items.AddRange(New Object() {resources.GetString("ComboBox频段号.Items"), resources.GetString("ComboBox频段号.Items1"), resources.GetString("ComboBox频段号.Items2")})
        Me.ComboBox频段号.Location = New System.Drawing.Point(337, 22)
        Me.ComboBox频段号.Name = "ComboBox频段号"
        Me.ComboBox频段号.Size = New System.Drawing.Size(110, 21)
        Me.Label频段1频率.AutoSize = True
        Me.Label频段1频率.Location = New System.Drawing.Point(10, 55)
        Me.Label频段1频率.Name = "Label频段1频率"
        Me.Label频段1频率.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label频段1频率, "Label频段1频率")
        Me.TextBox频段频率1.Location = New System.Drawing.Point(107, 52)
        Me.TextBox频段频率1.Name = "TextBox频段频率1"
        Me.TextBox频段频率1.Size = New System.Drawing.Size(110, 21)
        Me.Label频段2频率.AutoSize = True
        Me.Label频段2频率.Location = New System.Drawing.Point(240, 55)
        Me.Label频段2频率.Name = "Label频段2频率"
        Me.Label频段2频率.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label频段2频率, "Label频段2频率")
        Me.TextBox频段2频率.Location = New System.Drawing.Point(337, 52)
        Me.TextBox频段2频率.Name = "TextBox频段2频率"
        Me.TextBox频段2频率.Size = New System.Drawing.Size(110, 21)
        Me.Label频段2密码.AutoSize = True
        Me.Label频段2密码.Location = New System.Drawing.Point(10, 85)
        Me.Label频段2密码.Name = "Label频段2密码"
        Me.Label频段2密码.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label频段2密码, "Label频段2密码")
        Me.TextBox频段2密码.Location = New System.Drawing.Point(107, 82)
        Me.TextBox频段2密码.Name = "TextBox频段2密码"
        Me.TextBox频段2密码.Size = New System.Drawing.Size(110, 21)
        Me.TabPage6.Controls.Add(Me.Label70)
        Me.TabPage6.Controls.Add(Me.TextBox宽带噪声开启阀值)
        Me.TabPage6.Controls.Add(Me.Label68)
        Me.TabPage6.Controls.Add(Me.TextBox宽带关闭阀值)
        Me.TabPage6.Controls.Add(Me.Label69)
        Me.TabPage6.Controls.Add(Me.TextBox窄带开启阀值)
        Me.TabPage6.Controls.Add(Me.Label71)
        Me.TabPage6.Controls.Add(Me.TextBox窄带关闭阀值)
        Me.TabPage6.Controls.Add(Me.Label调试静噪等级)
        Me.TabPage6.Controls.Add(Me.TextBox调试静噪等级1级)
        Me.TabPage6.Controls.Add(Me.TextBox调试静噪等级9级)
        Me.TabPage6.Controls.Add(Me.GroupBox8)
        Me.TabPage6.Controls.Add(Me.DataGridView2)
        Me.TabPage6.Controls.Add(Me.GroupBox13)
        Me.TabPage6.Controls.Add(Me.Label93)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_w_agc_target_pwr)
        Me.TabPage6.Controls.Add(Me.Label94)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_w_agc_thd)
        Me.TabPage6.Controls.Add(Me.Label96)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_n_agc_target_pwr)
        Me.TabPage6.Controls.Add(Me.Label95)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_n_agc_thd)
        Me.TabPage6.Controls.Add(Me.CheckBox_Write_Range)
        Me.TabPage6.Controls.Add(Me.Label102)
        Me.TabPage6.Controls.Add(Me.Label97)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_正常_DEV_1_W)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特1_DEV_1_W)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特2_DEV_1_W)
        Me.TabPage6.Controls.Add(Me.Label98)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_正常_DEV_2_W)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特1_DEV_2_W)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特2_DEV_2_W)
        Me.TabPage6.Controls.Add(Me.Label99)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_正常_DEV_3_W)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特1_DEV_3_W)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特2_DEV_3_W)
        Me.TabPage6.Controls.Add(Me.Label100)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_正常_DEV_4_W)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特1_DEV_4_W)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特2_DEV_4_W)
        Me.TabPage6.Controls.Add(Me.Label101)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_正常_DEV_5_W)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特1_DEV_5_W)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特2_DEV_5_W)
        Me.TabPage6.Controls.Add(Me.Label108)
        Me.TabPage6.Controls.Add(Me.Label103)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_正常_DEV_1_N)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特1_DEV_1_N)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特2_DEV_1_N)
        Me.TabPage6.Controls.Add(Me.Label104)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_正常_DEV_2_N)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特1_DEV_2_N)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特2_DEV_2_N)
        Me.TabPage6.Controls.Add(Me.Label105)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_正常_DEV_3_N)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特1_DEV_3_N)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特2_DEV_3_N)
        Me.TabPage6.Controls.Add(Me.Label106)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_正常_DEV_4_N)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特1_DEV_4_N)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特2_DEV_4_N)
        Me.TabPage6.Controls.Add(Me.Label107)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_正常_DEV_5_N)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特1_DEV_5_N)
        Me.TabPage6.Controls.Add(Me.NumericUpDown_特2_DEV_5_N)
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(942, 574)
        resources.ApplyResources(Me.TabPage6, "TabPage6")
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(6, 9)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label70, "Label70")
        Me.TextBox宽带噪声开启阀值.Location = New System.Drawing.Point(103, 6)
        Me.TextBox宽带噪声开启阀值.Name = "TextBox宽带噪声开启阀值"
        Me.TextBox宽带噪声开启阀值.Size = New System.Drawing.Size(45, 21)
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(190, 9)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label68, "Label68")
        Me.TextBox宽带关闭阀值.Location = New System.Drawing.Point(287, 6)
        Me.TextBox宽带关闭阀值.Name = "TextBox宽带关闭阀值"
        Me.TextBox宽带关闭阀值.Size = New System.Drawing.Size(45, 21)
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(374, 9)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label69, "Label69")
        Me.TextBox窄带开启阀值.Location = New System.Drawing.Point(471, 6)
        Me.TextBox窄带开启阀值.Name = "TextBox窄带开启阀值"
        Me.TextBox窄带开启阀值.Size = New System.Drawing.Size(45, 21)
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(558, 9)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label71, "Label71")
        Me.TextBox窄带关闭阀值.Location = New System.Drawing.Point(655, 6)
        Me.TextBox窄带关闭阀值.Name = "TextBox窄带关闭阀值"
        Me.TextBox窄带关闭阀值.Size = New System.Drawing.Size(45, 21)
        Me.Label调试静噪等级.AutoSize = True
        Me.Label调试静噪等级.Location = New System.Drawing.Point(742, 9)
        Me.Label调试静噪等级.Name = "Label调试静噪等级"
        Me.Label调试静噪等级.Size = New System.Drawing.Size(95, 15)
        resources.ApplyResources(Me.Label调试静噪等级, "Label调试静噪等级")
        Me.TextBox调试静噪等级1级.Location = New System.Drawing.Point(839, 6)
        Me.TextBox调试静噪等级1级.Name = "TextBox调试静噪等级1级"
        Me.TextBox调试静噪等级1级.Size = New System.Drawing.Size(45, 21)
        Me.TextBox调试静噪等级9级.Location = New System.Drawing.Point(889, 6)
        Me.TextBox调试静噪等级9级.Name = "TextBox调试静噪等级9级"
        Me.TextBox调试静噪等级9级.Size = New System.Drawing.Size(45, 21)
        Me.GroupBox8.Controls.Add(Me.Label85)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownmodu_th_h_n)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownwnmodu_th_l_n)
        Me.GroupBox8.Controls.Add(Me.Label86)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownnoise2_th_h_n)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownnnoise2_th_l_n)
        Me.GroupBox8.Controls.Add(Me.Label87)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownrssi3_th_h_n)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownrssi3_th_l_n)
        Me.GroupBox8.Controls.Add(Me.Label88)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownpkdet_th_h_n)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownpkdet_th_l_n)
        Me.GroupBox8.Controls.Add(Me.Label89)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownmodu_th_h_w)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownwnmodu_th_l_w)
        Me.GroupBox8.Controls.Add(Me.Label90)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownnoise2_th_h_w)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownnnoise2_th_l_w)
        Me.GroupBox8.Controls.Add(Me.Label91)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownrssi3_th_h_w)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownrssi3_th_l_w)
        Me.GroupBox8.Controls.Add(Me.Label92)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownpkdet_th_h_w)
        Me.GroupBox8.Controls.Add(Me.NumericUpDownpkdet_th_l_w)
        Me.GroupBox8.Controls.Add(Me.CheckBoxsq_fm_modu_w)
        Me.GroupBox8.Controls.Add(Me.CheckBoxsq_pkdet_w)
        Me.GroupBox8.Controls.Add(Me.CheckBoxsq_fm_modu_n)
        Me.GroupBox8.Controls.Add(Me.CheckBoxsq_pkdet_n)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 36)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(460, 270)
        resources.ApplyResources(Me.GroupBox8, "GroupBox8")
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(10, 23)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label85, "Label85")
        Me.NumericUpDownmodu_th_h_n.Location = New System.Drawing.Point(125, 20)
        Me.NumericUpDownmodu_th_h_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownmodu_th_h_n.Name = "NumericUpDownmodu_th_h_n"
        Me.NumericUpDownmodu_th_h_n.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDownwnmodu_th_l_n.Location = New System.Drawing.Point(195, 20)
        Me.NumericUpDownwnmodu_th_l_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownwnmodu_th_l_n.Name = "NumericUpDownwnmodu_th_l_n"
        Me.NumericUpDownwnmodu_th_l_n.Size = New System.Drawing.Size(60, 21)
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(10, 51)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label86, "Label86")
        Me.NumericUpDownnoise2_th_h_n.Location = New System.Drawing.Point(125, 48)
        Me.NumericUpDownnoise2_th_h_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownnoise2_th_h_n.Name = "NumericUpDownnoise2_th_h_n"
        Me.NumericUpDownnoise2_th_h_n.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDownnnoise2_th_l_n.Location = New System.Drawing.Point(195, 48)
        Me.NumericUpDownnnoise2_th_l_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownnnoise2_th_l_n.Name = "NumericUpDownnnoise2_th_l_n"
        Me.NumericUpDownnnoise2_th_l_n.Size = New System.Drawing.Size(60, 21)
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(10, 79)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label87, "Label87")
        Me.NumericUpDownrssi3_th_h_n.Location = New System.Drawing.Point(125, 76)
        Me.NumericUpDownrssi3_th_h_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownrssi3_th_h_n.Name = "NumericUpDownrssi3_th_h_n"
        Me.NumericUpDownrssi3_th_h_n.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDownrssi3_th_l_n.Location = New System.Drawing.Point(195, 76)
        Me.NumericUpDownrssi3_th_l_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownrssi3_th_l_n.Name = "NumericUpDownrssi3_th_l_n"
        Me.NumericUpDownrssi3_th_l_n.Size = New System.Drawing.Size(60, 21)
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(10, 107)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label88, "Label88")
        Me.NumericUpDownpkdet_th_h_n.Location = New System.Drawing.Point(125, 104)
        Me.NumericUpDownpkdet_th_h_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownpkdet_th_h_n.Name = "NumericUpDownpkdet_th_h_n"
        Me.NumericUpDownpkdet_th_h_n.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDownpkdet_th_l_n.Location = New System.Drawing.Point(195, 104)
        Me.NumericUpDownpkdet_th_l_n.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownpkdet_th_l_n.Name = "NumericUpDownpkdet_th_l_n"
        Me.NumericUpDownpkdet_th_l_n.Size = New System.Drawing.Size(60, 21)
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(10, 135)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label89, "Label89")
        Me.NumericUpDownmodu_th_h_w.Location = New System.Drawing.Point(125, 132)
        Me.NumericUpDownmodu_th_h_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownmodu_th_h_w.Name = "NumericUpDownmodu_th_h_w"
        Me.NumericUpDownmodu_th_h_w.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDownwnmodu_th_l_w.Location = New System.Drawing.Point(195, 132)
        Me.NumericUpDownwnmodu_th_l_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownwnmodu_th_l_w.Name = "NumericUpDownwnmodu_th_l_w"
        Me.NumericUpDownwnmodu_th_l_w.Size = New System.Drawing.Size(60, 21)
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(10, 163)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label90, "Label90")
        Me.NumericUpDownnoise2_th_h_w.Location = New System.Drawing.Point(125, 160)
        Me.NumericUpDownnoise2_th_h_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownnoise2_th_h_w.Name = "NumericUpDownnoise2_th_h_w"
        Me.NumericUpDownnoise2_th_h_w.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDownnnoise2_th_l_w.Location = New System.Drawing.Point(195, 160)
        Me.NumericUpDownnnoise2_th_l_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownnnoise2_th_l_w.Name = "NumericUpDownnnoise2_th_l_w"
        Me.NumericUpDownnnoise2_th_l_w.Size = New System.Drawing.Size(60, 21)
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(10, 191)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label91, "Label91")
        Me.NumericUpDownrssi3_th_h_w.Location = New System.Drawing.Point(125, 188)
        Me.NumericUpDownrssi3_th_h_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownrssi3_th_h_w.Name = "NumericUpDownrssi3_th_h_w"
        Me.NumericUpDownrssi3_th_h_w.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDownrssi3_th_l_w.Location = New System.Drawing.Point(195, 188)
        Me.NumericUpDownrssi3_th_l_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownrssi3_th_l_w.Name = "NumericUpDownrssi3_th_l_w"
        Me.NumericUpDownrssi3_th_l_w.Size = New System.Drawing.Size(60, 21)
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(10, 219)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(110, 15)
        resources.ApplyResources(Me.Label92, "Label92")
        Me.NumericUpDownpkdet_th_h_w.Location = New System.Drawing.Point(125, 216)
        Me.NumericUpDownpkdet_th_h_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownpkdet_th_h_w.Name = "NumericUpDownpkdet_th_h_w"
        Me.NumericUpDownpkdet_th_h_w.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDownpkdet_th_l_w.Location = New System.Drawing.Point(195, 216)
        Me.NumericUpDownpkdet_th_l_w.Maximum = New Decimal(New Integer() {127, 0, 0, 0})
        Me.NumericUpDownpkdet_th_l_w.Name = "NumericUpDownpkdet_th_l_w"
        Me.NumericUpDownpkdet_th_l_w.Size = New System.Drawing.Size(60, 21)
        Me.CheckBoxsq_fm_modu_w.AutoSize = True
        Me.CheckBoxsq_fm_modu_w.Location = New System.Drawing.Point(270, 20)
        Me.CheckBoxsq_fm_modu_w.Name = "CheckBoxsq_fm_modu_w"
        Me.CheckBoxsq_fm_modu_w.Size = New System.Drawing.Size(180, 20)
        resources.ApplyResources(Me.CheckBoxsq_fm_modu_w, "CheckBoxsq_fm_modu_w")
        Me.CheckBoxsq_pkdet_w.AutoSize = True
        Me.CheckBoxsq_pkdet_w.Location = New System.Drawing.Point(270, 48)
        Me.CheckBoxsq_pkdet_w.Name = "CheckBoxsq_pkdet_w"
        Me.CheckBoxsq_pkdet_w.Size = New System.Drawing.Size(180, 20)
        resources.ApplyResources(Me.CheckBoxsq_pkdet_w, "CheckBoxsq_pkdet_w")
        Me.CheckBoxsq_fm_modu_n.AutoSize = True
        Me.CheckBoxsq_fm_modu_n.Location = New System.Drawing.Point(270, 76)
        Me.CheckBoxsq_fm_modu_n.Name = "CheckBoxsq_fm_modu_n"
        Me.CheckBoxsq_fm_modu_n.Size = New System.Drawing.Size(180, 20)
        resources.ApplyResources(Me.CheckBoxsq_fm_modu_n, "CheckBoxsq_fm_modu_n")
        Me.CheckBoxsq_pkdet_n.AutoSize = True
        Me.CheckBoxsq_pkdet_n.Location = New System.Drawing.Point(270, 104)
        Me.CheckBoxsq_pkdet_n.Name = "CheckBoxsq_pkdet_n"
        Me.CheckBoxsq_pkdet_n.Size = New System.Drawing.Size(180, 20)
        resources.ApplyResources(Me.CheckBoxsq_pkdet_n, "CheckBoxsq_pkdet_n")
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1_Freq, Me.Column1_W_RSSI, Me.Column1_W_NOISE, Me.Column1_N_RSSI, Me.Column1_N_NOISE})
        Me.DataGridView2.RowHeadersWidth = 40
        Me.DataGridView2.Location = New System.Drawing.Point(472, 36)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(462, 300)
        resources.ApplyResources(Me.Column1_Freq, "Column1_Freq")
        Me.Column1_Freq.Name = "Column1_Freq"
        Me.Column1_Freq.Width = 60
        resources.ApplyResources(Me.Column1_W_RSSI, "Column1_W_RSSI")
        Me.Column1_W_RSSI.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.Column1_W_RSSI.Name = "Column1_W_RSSI"
        Me.Column1_W_RSSI.Width = 80
        resources.ApplyResources(Me.Column1_W_NOISE, "Column1_W_NOISE")
        Me.Column1_W_NOISE.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.Column1_W_NOISE.Name = "Column1_W_NOISE"
        Me.Column1_W_NOISE.Width = 80
        resources.ApplyResources(Me.Column1_N_RSSI, "Column1_N_RSSI")
        Me.Column1_N_RSSI.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.Column1_N_RSSI.Name = "Column1_N_RSSI"
        Me.Column1_N_RSSI.Width = 80
        resources.ApplyResources(Me.Column1_N_NOISE, "Column1_N_NOISE")
        Me.Column1_N_NOISE.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255"})
        Me.Column1_N_NOISE.Name = "Column1_N_NOISE"
        Me.Column1_N_NOISE.Width = 80
        Me.GroupBox13.Controls.Add(Me.Label118)
        Me.GroupBox13.Controls.Add(Me.Label119)
        Me.GroupBox13.Controls.Add(Me.Label111)
        Me.GroupBox13.Controls.Add(Me.Label112)
        Me.GroupBox13.Controls.Add(Me.Label114)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_49H_OPEN)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_49H_OPEN)
        Me.GroupBox13.Controls.Add(Me.Label113)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_49H_OPEN_N)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_49H_OPEN_N)
        Me.GroupBox13.Controls.Add(Me.Label115)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_49H_SHUT)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_49H_SHUT)
        Me.GroupBox13.Controls.Add(Me.Label120)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_49H_SHUT_N)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_49H_SHUT_N)
        Me.GroupBox13.Controls.Add(Me.Label116)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_NOISE_OPEN)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_NOISE_OPEN)
        Me.GroupBox13.Controls.Add(Me.Label121)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_NOISE_OPEN_N)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_NOISE_OPEN_N)
        Me.GroupBox13.Controls.Add(Me.Label117)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_NOISE_SHUT)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_NOISE_SHUT)
        Me.GroupBox13.Controls.Add(Me.Label122)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL1_NOISE_SHUT_N)
        Me.GroupBox13.Controls.Add(Me.NumericUpDown_SQL9_NOISE_SHUT_N)
        Me.GroupBox13.Controls.Add(Me.Label123)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 310)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(460, 150)
        resources.ApplyResources(Me.GroupBox13, "GroupBox13")
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(120, 18)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(70, 15)
        resources.ApplyResources(Me.Label118, "Label118")
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(190, 18)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(70, 15)
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(290, 18)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(70, 15)
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(360, 18)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(70, 15)
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(10, 41)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(105, 15)
        resources.ApplyResources(Me.Label114, "Label114")
        Me.NumericUpDown_SQL1_49H_OPEN.Location = New System.Drawing.Point(120, 38)
        Me.NumericUpDown_SQL1_49H_OPEN.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL1_49H_OPEN.Name = "NumericUpDown_SQL1_49H_OPEN"
        Me.NumericUpDown_SQL1_49H_OPEN.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDown_SQL9_49H_OPEN.Location = New System.Drawing.Point(190, 38)
        Me.NumericUpDown_SQL9_49H_OPEN.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL9_49H_OPEN.Name = "NumericUpDown_SQL9_49H_OPEN"
        Me.NumericUpDown_SQL9_49H_OPEN.Size = New System.Drawing.Size(60, 21)
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(258, 41)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(30, 15)
        resources.ApplyResources(Me.Label113, "Label113")
        Me.NumericUpDown_SQL1_49H_OPEN_N.Location = New System.Drawing.Point(290, 38)
        Me.NumericUpDown_SQL1_49H_OPEN_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL1_49H_OPEN_N.Name = "NumericUpDown_SQL1_49H_OPEN_N"
        Me.NumericUpDown_SQL1_49H_OPEN_N.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDown_SQL9_49H_OPEN_N.Location = New System.Drawing.Point(360, 38)
        Me.NumericUpDown_SQL9_49H_OPEN_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL9_49H_OPEN_N.Name = "NumericUpDown_SQL9_49H_OPEN_N"
        Me.NumericUpDown_SQL9_49H_OPEN_N.Size = New System.Drawing.Size(60, 21)
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(10, 68)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(105, 15)
        resources.ApplyResources(Me.Label115, "Label115")
        Me.NumericUpDown_SQL1_49H_SHUT.Location = New System.Drawing.Point(120, 65)
        Me.NumericUpDown_SQL1_49H_SHUT.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL1_49H_SHUT.Name = "NumericUpDown_SQL1_49H_SHUT"
        Me.NumericUpDown_SQL1_49H_SHUT.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDown_SQL9_49H_SHUT.Location = New System.Drawing.Point(190, 65)
        Me.NumericUpDown_SQL9_49H_SHUT.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL9_49H_SHUT.Name = "NumericUpDown_SQL9_49H_SHUT"
        Me.NumericUpDown_SQL9_49H_SHUT.Size = New System.Drawing.Size(60, 21)
        Me.Label120.AutoSize = True
        Me.Label120.Location = New System.Drawing.Point(258, 68)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(30, 15)
        resources.ApplyResources(Me.Label120, "Label120")
        Me.NumericUpDown_SQL1_49H_SHUT_N.Location = New System.Drawing.Point(290, 65)
        Me.NumericUpDown_SQL1_49H_SHUT_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL1_49H_SHUT_N.Name = "NumericUpDown_SQL1_49H_SHUT_N"
        Me.NumericUpDown_SQL1_49H_SHUT_N.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDown_SQL9_49H_SHUT_N.Location = New System.Drawing.Point(360, 65)
        Me.NumericUpDown_SQL9_49H_SHUT_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL9_49H_SHUT_N.Name = "NumericUpDown_SQL9_49H_SHUT_N"
        Me.NumericUpDown_SQL9_49H_SHUT_N.Size = New System.Drawing.Size(60, 21)
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(10, 95)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(105, 15)
        resources.ApplyResources(Me.Label116, "Label116")
        Me.NumericUpDown_SQL1_NOISE_OPEN.Location = New System.Drawing.Point(120, 92)
        Me.NumericUpDown_SQL1_NOISE_OPEN.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL1_NOISE_OPEN.Name = "NumericUpDown_SQL1_NOISE_OPEN"
        Me.NumericUpDown_SQL1_NOISE_OPEN.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDown_SQL9_NOISE_OPEN.Location = New System.Drawing.Point(190, 92)
        Me.NumericUpDown_SQL9_NOISE_OPEN.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL9_NOISE_OPEN.Name = "NumericUpDown_SQL9_NOISE_OPEN"
        Me.NumericUpDown_SQL9_NOISE_OPEN.Size = New System.Drawing.Size(60, 21)
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(258, 95)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(30, 15)
        resources.ApplyResources(Me.Label121, "Label121")
        Me.NumericUpDown_SQL1_NOISE_OPEN_N.Location = New System.Drawing.Point(290, 92)
        Me.NumericUpDown_SQL1_NOISE_OPEN_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL1_NOISE_OPEN_N.Name = "NumericUpDown_SQL1_NOISE_OPEN_N"
        Me.NumericUpDown_SQL1_NOISE_OPEN_N.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDown_SQL9_NOISE_OPEN_N.Location = New System.Drawing.Point(360, 92)
        Me.NumericUpDown_SQL9_NOISE_OPEN_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL9_NOISE_OPEN_N.Name = "NumericUpDown_SQL9_NOISE_OPEN_N"
        Me.NumericUpDown_SQL9_NOISE_OPEN_N.Size = New System.Drawing.Size(60, 21)
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(10, 122)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(105, 15)
        resources.ApplyResources(Me.Label117, "Label117")
        Me.NumericUpDown_SQL1_NOISE_SHUT.Location = New System.Drawing.Point(120, 119)
        Me.NumericUpDown_SQL1_NOISE_SHUT.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL1_NOISE_SHUT.Name = "NumericUpDown_SQL1_NOISE_SHUT"
        Me.NumericUpDown_SQL1_NOISE_SHUT.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDown_SQL9_NOISE_SHUT.Location = New System.Drawing.Point(190, 119)
        Me.NumericUpDown_SQL9_NOISE_SHUT.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL9_NOISE_SHUT.Name = "NumericUpDown_SQL9_NOISE_SHUT"
        Me.NumericUpDown_SQL9_NOISE_SHUT.Size = New System.Drawing.Size(60, 21)
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(258, 122)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(30, 15)
        resources.ApplyResources(Me.Label122, "Label122")
        Me.NumericUpDown_SQL1_NOISE_SHUT_N.Location = New System.Drawing.Point(290, 119)
        Me.NumericUpDown_SQL1_NOISE_SHUT_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL1_NOISE_SHUT_N.Name = "NumericUpDown_SQL1_NOISE_SHUT_N"
        Me.NumericUpDown_SQL1_NOISE_SHUT_N.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDown_SQL9_NOISE_SHUT_N.Location = New System.Drawing.Point(360, 119)
        Me.NumericUpDown_SQL9_NOISE_SHUT_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_SQL9_NOISE_SHUT_N.Name = "NumericUpDown_SQL9_NOISE_SHUT_N"
        Me.NumericUpDown_SQL9_NOISE_SHUT_N.Size = New System.Drawing.Size(60, 21)
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(10, 18)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(100, 15)
        resources.ApplyResources(Me.Label123, "Label123")
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(6, 471)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(100, 15)
        resources.ApplyResources(Me.Label93, "Label93")
        Me.NumericUpDown_w_agc_target_pwr.Location = New System.Drawing.Point(108, 468)
        Me.NumericUpDown_w_agc_target_pwr.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown_w_agc_target_pwr.Name = "NumericUpDown_w_agc_target_pwr"
        Me.NumericUpDown_w_agc_target_pwr.Size = New System.Drawing.Size(60, 21)
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(236, 471)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(100, 15)
        resources.ApplyResources(Me.Label94, "Label94")
        Me.NumericUpDown_w_agc_thd.Location = New System.Drawing.Point(338, 468)
        Me.NumericUpDown_w_agc_thd.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown_w_agc_thd.Name = "NumericUpDown_w_agc_thd"
        Me.NumericUpDown_w_agc_thd.Size = New System.Drawing.Size(60, 21)
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(6, 498)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(100, 15)
        resources.ApplyResources(Me.Label96, "Label96")
        Me.NumericUpDown_n_agc_target_pwr.Location = New System.Drawing.Point(108, 495)
        Me.NumericUpDown_n_agc_target_pwr.Maximum = New Decimal(New Integer() {63, 0, 0, 0})
        Me.NumericUpDown_n_agc_target_pwr.Name = "NumericUpDown_n_agc_target_pwr"
        Me.NumericUpDown_n_agc_target_pwr.Size = New System.Drawing.Size(60, 21)
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(236, 498)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(100, 15)
        resources.ApplyResources(Me.Label95, "Label95")
        Me.NumericUpDown_n_agc_thd.Location = New System.Drawing.Point(338, 495)
        Me.NumericUpDown_n_agc_thd.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NumericUpDown_n_agc_thd.Name = "NumericUpDown_n_agc_thd"
        Me.NumericUpDown_n_agc_thd.Size = New System.Drawing.Size(60, 21)
        Me.CheckBox_Write_Range.AutoSize = True
        Me.CheckBox_Write_Range.Location = New System.Drawing.Point(6, 524)
        Me.CheckBox_Write_Range.Name = "CheckBox_Write_Range"
        Me.CheckBox_Write_Range.Size = New System.Drawing.Size(220, 20)
        resources.ApplyResources(Me.CheckBox_Write_Range, "CheckBox_Write_Range")
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(472, 344)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(225, 15)
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(472, 367)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(40, 15)
        resources.ApplyResources(Me.Label97, "Label97")
        Me.NumericUpDown_正常_DEV_1_W.Location = New System.Drawing.Point(514, 364)
        Me.NumericUpDown_正常_DEV_1_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_1_W.Name = "NumericUpDown_正常_DEV_1_W"
        Me.NumericUpDown_正常_DEV_1_W.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特1_DEV_1_W.Location = New System.Drawing.Point(574, 364)
        Me.NumericUpDown_特1_DEV_1_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_1_W.Name = "NumericUpDown_特1_DEV_1_W"
        Me.NumericUpDown_特1_DEV_1_W.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特2_DEV_1_W.Location = New System.Drawing.Point(634, 364)
        Me.NumericUpDown_特2_DEV_1_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_1_W.Name = "NumericUpDown_特2_DEV_1_W"
        Me.NumericUpDown_特2_DEV_1_W.Size = New System.Drawing.Size(55, 21)
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(472, 394)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(40, 15)
        resources.ApplyResources(Me.Label98, "Label98")
        Me.NumericUpDown_正常_DEV_2_W.Location = New System.Drawing.Point(514, 391)
        Me.NumericUpDown_正常_DEV_2_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_2_W.Name = "NumericUpDown_正常_DEV_2_W"
        Me.NumericUpDown_正常_DEV_2_W.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特1_DEV_2_W.Location = New System.Drawing.Point(574, 391)
        Me.NumericUpDown_特1_DEV_2_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_2_W.Name = "NumericUpDown_特1_DEV_2_W"
        Me.NumericUpDown_特1_DEV_2_W.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特2_DEV_2_W.Location = New System.Drawing.Point(634, 391)
        Me.NumericUpDown_特2_DEV_2_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_2_W.Name = "NumericUpDown_特2_DEV_2_W"
        Me.NumericUpDown_特2_DEV_2_W.Size = New System.Drawing.Size(55, 21)
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(472, 421)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(40, 15)
        resources.ApplyResources(Me.Label99, "Label99")
        Me.NumericUpDown_正常_DEV_3_W.Location = New System.Drawing.Point(514, 418)
        Me.NumericUpDown_正常_DEV_3_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_3_W.Name = "NumericUpDown_正常_DEV_3_W"
        Me.NumericUpDown_正常_DEV_3_W.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特1_DEV_3_W.Location = New System.Drawing.Point(574, 418)
        Me.NumericUpDown_特1_DEV_3_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_3_W.Name = "NumericUpDown_特1_DEV_3_W"
        Me.NumericUpDown_特1_DEV_3_W.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特2_DEV_3_W.Location = New System.Drawing.Point(634, 418)
        Me.NumericUpDown_特2_DEV_3_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_3_W.Name = "NumericUpDown_特2_DEV_3_W"
        Me.NumericUpDown_特2_DEV_3_W.Size = New System.Drawing.Size(55, 21)
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(472, 448)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(40, 15)
        resources.ApplyResources(Me.Label100, "Label100")
        Me.NumericUpDown_正常_DEV_4_W.Location = New System.Drawing.Point(514, 445)
        Me.NumericUpDown_正常_DEV_4_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_4_W.Name = "NumericUpDown_正常_DEV_4_W"
        Me.NumericUpDown_正常_DEV_4_W.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特1_DEV_4_W.Location = New System.Drawing.Point(574, 445)
        Me.NumericUpDown_特1_DEV_4_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_4_W.Name = "NumericUpDown_特1_DEV_4_W"
        Me.NumericUpDown_特1_DEV_4_W.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特2_DEV_4_W.Location = New System.Drawing.Point(634, 445)
        Me.NumericUpDown_特2_DEV_4_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_4_W.Name = "NumericUpDown_特2_DEV_4_W"
        Me.NumericUpDown_特2_DEV_4_W.Size = New System.Drawing.Size(55, 21)
        Me.Label101.AutoSize = True
        Me.Label101.Location = New System.Drawing.Point(472, 475)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(40, 15)
        resources.ApplyResources(Me.Label101, "Label101")
        Me.NumericUpDown_正常_DEV_5_W.Location = New System.Drawing.Point(514, 472)
        Me.NumericUpDown_正常_DEV_5_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_5_W.Name = "NumericUpDown_正常_DEV_5_W"
        Me.NumericUpDown_正常_DEV_5_W.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特1_DEV_5_W.Location = New System.Drawing.Point(574, 472)
        Me.NumericUpDown_特1_DEV_5_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_5_W.Name = "NumericUpDown_特1_DEV_5_W"
        Me.NumericUpDown_特1_DEV_5_W.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特2_DEV_5_W.Location = New System.Drawing.Point(634, 472)
        Me.NumericUpDown_特2_DEV_5_W.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_5_W.Name = "NumericUpDown_特2_DEV_5_W"
        Me.NumericUpDown_特2_DEV_5_W.Size = New System.Drawing.Size(55, 21)
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(705, 344)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(225, 15)
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(705, 367)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(40, 15)
        resources.ApplyResources(Me.Label103, "Label103")
        Me.NumericUpDown_正常_DEV_1_N.Location = New System.Drawing.Point(747, 364)
        Me.NumericUpDown_正常_DEV_1_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_1_N.Name = "NumericUpDown_正常_DEV_1_N"
        Me.NumericUpDown_正常_DEV_1_N.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特1_DEV_1_N.Location = New System.Drawing.Point(807, 364)
        Me.NumericUpDown_特1_DEV_1_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_1_N.Name = "NumericUpDown_特1_DEV_1_N"
        Me.NumericUpDown_特1_DEV_1_N.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特2_DEV_1_N.Location = New System.Drawing.Point(867, 364)
        Me.NumericUpDown_特2_DEV_1_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_1_N.Name = "NumericUpDown_特2_DEV_1_N"
        Me.NumericUpDown_特2_DEV_1_N.Size = New System.Drawing.Size(55, 21)
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(705, 394)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(40, 15)
        resources.ApplyResources(Me.Label104, "Label104")
        Me.NumericUpDown_正常_DEV_2_N.Location = New System.Drawing.Point(747, 391)
        Me.NumericUpDown_正常_DEV_2_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_2_N.Name = "NumericUpDown_正常_DEV_2_N"
        Me.NumericUpDown_正常_DEV_2_N.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特1_DEV_2_N.Location = New System.Drawing.Point(807, 391)
        Me.NumericUpDown_特1_DEV_2_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_2_N.Name = "NumericUpDown_特1_DEV_2_N"
        Me.NumericUpDown_特1_DEV_2_N.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特2_DEV_2_N.Location = New System.Drawing.Point(867, 391)
        Me.NumericUpDown_特2_DEV_2_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_2_N.Name = "NumericUpDown_特2_DEV_2_N"
        Me.NumericUpDown_特2_DEV_2_N.Size = New System.Drawing.Size(55, 21)
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(705, 421)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(40, 15)
        resources.ApplyResources(Me.Label105, "Label105")
        Me.NumericUpDown_正常_DEV_3_N.Location = New System.Drawing.Point(747, 418)
        Me.NumericUpDown_正常_DEV_3_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_3_N.Name = "NumericUpDown_正常_DEV_3_N"
        Me.NumericUpDown_正常_DEV_3_N.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特1_DEV_3_N.Location = New System.Drawing.Point(807, 418)
        Me.NumericUpDown_特1_DEV_3_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_3_N.Name = "NumericUpDown_特1_DEV_3_N"
        Me.NumericUpDown_特1_DEV_3_N.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特2_DEV_3_N.Location = New System.Drawing.Point(867, 418)
        Me.NumericUpDown_特2_DEV_3_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_3_N.Name = "NumericUpDown_特2_DEV_3_N"
        Me.NumericUpDown_特2_DEV_3_N.Size = New System.Drawing.Size(55, 21)
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(705, 448)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(40, 15)
        resources.ApplyResources(Me.Label106, "Label106")
        Me.NumericUpDown_正常_DEV_4_N.Location = New System.Drawing.Point(747, 445)
        Me.NumericUpDown_正常_DEV_4_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_4_N.Name = "NumericUpDown_正常_DEV_4_N"
        Me.NumericUpDown_正常_DEV_4_N.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特1_DEV_4_N.Location = New System.Drawing.Point(807, 445)
        Me.NumericUpDown_特1_DEV_4_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_4_N.Name = "NumericUpDown_特1_DEV_4_N"
        Me.NumericUpDown_特1_DEV_4_N.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特2_DEV_4_N.Location = New System.Drawing.Point(867, 445)
        Me.NumericUpDown_特2_DEV_4_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_4_N.Name = "NumericUpDown_特2_DEV_4_N"
        Me.NumericUpDown_特2_DEV_4_N.Size = New System.Drawing.Size(55, 21)
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(705, 475)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(40, 15)
        resources.ApplyResources(Me.Label107, "Label107")
        Me.NumericUpDown_正常_DEV_5_N.Location = New System.Drawing.Point(747, 472)
        Me.NumericUpDown_正常_DEV_5_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_正常_DEV_5_N.Name = "NumericUpDown_正常_DEV_5_N"
        Me.NumericUpDown_正常_DEV_5_N.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特1_DEV_5_N.Location = New System.Drawing.Point(807, 472)
        Me.NumericUpDown_特1_DEV_5_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特1_DEV_5_N.Name = "NumericUpDown_特1_DEV_5_N"
        Me.NumericUpDown_特1_DEV_5_N.Size = New System.Drawing.Size(55, 21)
        Me.NumericUpDown_特2_DEV_5_N.Location = New System.Drawing.Point(867, 472)
        Me.NumericUpDown_特2_DEV_5_N.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDown_特2_DEV_5_N.Name = "NumericUpDown_特2_DEV_5_N"
        Me.NumericUpDown_特2_DEV_5_N.Size = New System.Drawing.Size(55, 21)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(950, 672)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        resources.ApplyResources(Me, "$this")
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox调试窄带.ResumeLayout(False)
        Me.GroupBox调试窄带.PerformLayout()
        Me.GroupBox调试宽带.ResumeLayout(False)
        Me.GroupBox调试宽带.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox功率调试.ResumeLayout(False)
        Me.GroupBox功率调试.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    Friend WithEvents TextBox接收频率 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox发射频率 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox紧急信道 As System.Windows.Forms.ComboBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxCall铃 As System.Windows.Forms.ComboBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents CheckBox扩频 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox电子串号 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents CheckBox显示功率菜单 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox启用收音机 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox屏蔽菜单 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox开机密码 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox优先信道 As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ComboBox自动关机 As System.Windows.Forms.ComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ComboBox声控延时 As System.Windows.Forms.ComboBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents CheckBox频率模式开 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox开机密码 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox倒频 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox消除尾音 As System.Windows.Forms.ComboBox
    Friend WithEvents Label消除尾音 As System.Windows.Forms.Label
    Friend WithEvents CheckBox键锁定 As System.Windows.Forms.CheckBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBox宽窄带总设 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox开机显示1 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox显示信道别名 As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox开机显示2 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox接收时间 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox收音机自动切换 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox步进频率 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox省电 As System.Windows.Forms.CheckBox
    Friend WithEvents Label接收时间 As System.Windows.Forms.Label
    Friend WithEvents CheckBox按键音 As System.Windows.Forms.CheckBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ComboBox发射时间 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox键盘锁 As System.Windows.Forms.ComboBox
    Friend WithEvents Label发射时间 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ComboBox紧急呼叫开关 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox扫描模式 As System.Windows.Forms.ComboBox
    Friend WithEvents Label紧急呼叫开关 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ComboBox工作模式 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox发射结束音 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ComboBox超时禁发 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ComboBox背光灯 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ComboBox声控增益 As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox静噪等级 As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label

    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents CheckBox侧音 As System.Windows.Forms.CheckBox
End Class

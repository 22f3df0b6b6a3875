' Declares, for the Windows Forms designer, the controls of a form that reads and writes channel
' data over a serial port, with file open and save dialogs, menus, a toolbar and a status bar.
' Every control is a WithEvents field, so methods can attach to its events with Handles clauses,
' and assigning a new instance to a field moves those handlers onto it. The tab pages hold channel
' settings picked from combo boxes, a password box and a channel alias column. The serial port is
' a MonoSerialPort whose DataReceived arrives on the UI thread, as does Timer1's Tick, so handlers
' for either can update these controls without marshalling.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The menu items below are declared one by one, which lets each menu command have its own
    ''' Click handler by name.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 文件FToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 编辑PToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 帮助HToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents 新建NToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 打开OToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 保存SToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents 退出XToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 读频RToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 写频WToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 关于TCToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 通信端口CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Despite its name, this is a ToolStripComboBox hosted in the port menu, so it holds text or a
    ''' selection, not a Click command.
    ''' </summary>
    Friend WithEvents COMToolStripMenuItem As System.Windows.Forms.ToolStripComboBox
    ''' <summary>
    ''' MonoSerialPort (stubs/MonoSerialPort.vb) raises DataReceived on the UI thread from a timer,
    ''' because Mono's SerialPort never raises it; DiscardNull there is stored only.
    ''' </summary>
    Friend WithEvents SerialPort1 As MonoSerialPort
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    ''' <summary>
    ''' The status label is kept as a field so code can rewrite its text, for example to show the
    ''' current port.
    ''' </summary>
    Friend WithEvents ToolStripStatusLabel端口 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, and only while its Enabled property is
    ''' true.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' Both "labels" are typed as ToolStripButton, so they can raise Click like the buttons above.
    ''' </summary>
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox密码 As System.Windows.Forms.TextBox
    Friend WithEvents Label密码 As System.Windows.Forms.Label
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each combo box below is paired with the label next to it, and code reads its selection to
    ''' get one channel setting.
    ''' </summary>
    Friend WithEvents ComboBox差频方向 As System.Windows.Forms.ComboBox
    Friend WithEvents Label差频方向 As System.Windows.Forms.Label
    Friend WithEvents Label差频值 As System.Windows.Forms.Label
    Friend WithEvents TextBox差频值 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox扫描添加 As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents ComboBox繁忙禁发 As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents ComboBox发射功率 As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ComboBox宽窄带 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ComboBox亚音频编码 As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents ComboBox亚音频解码 As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    ''' <summary>
    ''' Holding the column as a field lets code reach it directly, with no lookup in a grid's
    ''' Columns collection.
    ''' </summary>
    Friend WithEvents Column信道别名 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox_FRShield As System.Windows.Forms.CheckBox

    '全局变量
End Class

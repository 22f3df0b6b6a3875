' Switches the form's interface language, drives serial transfers from a timer tick, gates a
' hidden tab behind a password, and keeps the transmit, receive and offset frequency fields
' consistent. A language change saves state through WriteLine_Text, sets the thread UI culture,
' and lets Language_rs reapply the form's resources recursively. Language_rs also reapplies
' resources to the read, write and about dialogs and refills the grid's combo columns. Timer1_Tick
' shares counters and flags such as RSR232Time, COM_Count and F_RSR232_End with the serial code,
' and on timeout moves to the next listed COM port. The frequency LostFocus handlers validate
' through Freq_Change_Value and cross-update the other boxes.
Imports System
Imports System.IO.File
Imports System.Text
Imports Microsoft.VisualBasic
Imports System.Threading
Imports System.ComponentModel

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "变量定义初始化"

#Region "指令数据结构定义"
    ''' <summary>
    ''' Byte command codes numbered 0 to 14 in this first group; 31 picks the numbering up at 15 so
    ''' the two groups never overlap.
    ''' </summary>
    Public C_SCAN As Byte = 0
    Public C_TOT As Byte = 1
    Public C_VOX As Byte = 2
    Public C_CAL As Byte = 3
    Public C_ROG As Byte = 4
    Public C_BEP As Byte = 5
    Public C_KY As Byte = 6
    Public C_MEM As Byte = 7
    Public C_LED As Byte = 8
    Public C_POW As Byte = 9
    Public C_APO As Byte = 10
    Public C_CTSCAN As Byte = 11
    Public C_DCSCAN As Byte = 12
    Public C_SQL As Byte = 13
    Public C_SAV As Byte = 14

    ''' <summary>
    ''' Codes continue from 15 up to 35, one per value, with no gaps.
    ''' </summary>
    Public C_MODE As Byte = 15
    Public C_C As Byte = 16
    Public C_R As Byte = 17
    Public C_T As Byte = 18
    Public C_OFFSET As Byte = 19
    Public C_SFT As Byte = 20
    Public C_STEP As Byte = 21
    Public C_FMR As Byte = 22
    Public C_SCN As Byte = 23
    Public C_NAME As Byte = 24
    Public C_NAM As Byte = 25
    Public C_PRI As Byte = 26
    Public C_ANI As Byte = 27
    Public C_BUS As Byte = 28
    Public C_NW As Byte = 29
    Public C_VOXDEY As Byte = 30
    Public C_STE As Byte = 31
    Public C_SCR As Byte = 32
    Public C_DTMF As Byte = 33
    Public C_SQMOD As Byte = 34
    Public C_LIGHT As Byte = 35

    ''' <summary>
    ''' Shortcut codes count down from &amp;HFF to &amp;HF9, so they stay apart from the ascending
    ''' codes above.
    ''' </summary>
    Public C_SHORTCUT_DIS As Byte = &HFF
    Public C_SHORTCUT_FM As Byte = &HFE
    Public C_SHORTCUT_R As Byte = &HFD
    Public C_SHORTCUT_SCAN As Byte = &HFC
    Public C_SHORTCUT_SAVECH As Byte = &HFB
    Public C_SHORTCUT_MEM As Byte = &HFA
    Public C_SHORTCUT_LOCK As Byte = &HF9

#End Region

    Private ReadOnly MyCollections As New Collection

#End Region

#Region "语言"
    ''' <summary>
    ''' The culture is set before InitializeComponent because the designer code loads localized
    ''' resources for the current UI culture, so the saved Language takes effect at startup.
    ''' </summary>
    Public Sub New()
        ' 此调用是 Windows 窗体设计器所必需的。
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(Language)
        InitializeComponent()


    End Sub
    ''' <summary>
    ''' Switches to Simplified Chinese; the English handler below runs the same sequence with "en".
    ''' </summary>
    Private Sub ToolStripLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel1.Click

        ' Commits any cell still being edited before the calls below run.
        DataGridView1.EndEdit()
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("zh-CHS")
        Language = Threading.Thread.CurrentThread.CurrentUICulture.ToString
        WriteLine_Text("语言") : WriteLine_Text("信道表")

        Language_rs("zh-CHS")

        ReadLine_Text("信道表")
        ' Calls the tab handler directly to redo its refresh in the new language, and then
        ' detaches TabPage6 again, so the password in Button1_Click must be entered again to show
        ' it.
        TabControl1_SelectedIndexChanged(sender, e)
        TabPage6.Parent = Nothing

    End Sub

    Private Sub ToolStripLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripLabel2.Click


        DataGridView1.EndEdit()
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo("en")
        Language = Threading.Thread.CurrentThread.CurrentUICulture.ToString
        WriteLine_Text("语言") : WriteLine_Text("信道表")

        Language_rs("en")

        ReadLine_Text("信道表")
        TabControl1_SelectedIndexChanged(sender, e)
        TabPage6.Parent = Nothing
    End Sub
    ''' <summary>
    ''' Walks the control tree depth first, applying each control's localized properties under its
    ''' Name key, then recursing into its children.
    ''' </summary>
    Private Shared Sub ApplyResouce(ByVal control As Control, ByVal res As ComponentResourceManager)
        Dim count As Integer = 0
        For Each c As Control In control.Controls
            ' 将主控权传递给ApplyResources
            res.ApplyResources(c, c.Name)
            ' Recursion covers nested containers, but a ToolStrip's items are not in Controls, so
            ' the ToolStrip overload is also called; DirectCast makes overload resolution pick it.
            ApplyResouce(c, res)
            If TypeOf c Is ToolStrip Then
                ApplyResouce(DirectCast(c, ToolStrip), res)
            End If
            ' Combo items are looked up by index keys: for a box named X with three items the keys
            ' are "X.Items", "X.Items1" and "X.Items2". A key missing from the resources makes
            ' ResourceManager.GetString return Nothing for that item.
            If TypeOf (c) Is ComboBox Then

                count = DirectCast(c, ComboBox).Items.Count - 1
                For i As Integer = 0 To count Step 1

                    If i = 0 Then
                        DirectCast(c, ComboBox).Items(i) = res.GetString(DirectCast(c, ComboBox).Name & ".Items")
                    Else
                        DirectCast(c, ComboBox).Items(i) = res.GetString(DirectCast(c, ComboBox).Name & ".Items" & i)
                    End If
                Next
            End If
            ' Grid columns are not controls, so each column gets its resources applied by its own
            ' Name.
            If TypeOf (c) Is DataGridView Then
                count = DirectCast(c, DataGridView).Columns.Count - 1
                For i As Integer = 0 To count Step 1

                    res.ApplyResources(DirectCast(c, DataGridView).Columns(i), DirectCast(c, DataGridView).Columns(i).Name)

                Next

            End If
        Next

    End Sub
    ''' <summary>
    ''' Sends every top-level item to the item overload, which descends into drop-downs.
    ''' </summary>
    Private Shared Sub ApplyResouce(ByVal toolstrip As ToolStrip, ByVal resources As ComponentResourceManager)
        If toolstrip.Items.Count > 0 Then
            For Each item As ToolStripItem In toolstrip.Items
                ApplyResouce(item, resources)
            Next
        End If
    End Sub
    ''' <summary>
    ''' Applies the item's resources first, then recurses into drop-down children, so menus of any
    ''' depth are localized.
    ''' </summary>
    Private Shared Sub ApplyResouce(ByVal item As ToolStripItem, ByVal resources As ComponentResourceManager)
        resources.ApplyResources(item, item.Name)
        Dim dropdownitem As ToolStripDropDownItem
        If item.GetType.IsSubclassOf(GetType(ToolStripDropDownItem)) Then
            dropdownitem = DirectCast(item, ToolStripDropDownItem)
            If dropdownitem.DropDownItems.Count > 0 Then
                For Each subitem As ToolStripItem In dropdownitem.DropDownItems
                    ApplyResouce(subitem, resources)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Having a handler attached stops DataGridView from showing its default error dialog for bad
    ''' cell values.
    ''' </summary>
    Private Sub DataGridView1_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DataGridView1.DataError

    End Sub
    ''' <summary>
    ''' The Select Case blocks match only "zh-CHS" and "en". For any other culture the combo columns
    ''' are cleared and stay empty, and the top-left header keeps its previous text.
    ''' </summary>
    Public Sub Language_rs(ByVal Language_Temp As String)
        Threading.Thread.CurrentThread.CurrentUICulture = New Globalization.CultureInfo(Language_Temp)
        Language = Threading.Thread.CurrentThread.CurrentUICulture.ToString
        Dim res As New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        System.Windows.Forms.Cursor.Current() = Cursors.WaitCursor
        ' "$this" is the designer key for the form's own properties, such as its title and size.
        res.ApplyResources(Me, "$this")
        ApplyResouce(Me, res)
        ' These grid combo columns are refilled by hand, in the same index order for both
        ' languages, so an index stored in a cell keeps the same meaning after a switch.
        Column发射功率.Items.Clear()
        Select Case Language
            Case "zh-CHS"
                Column发射功率.Items.AddRange(New Object() {"低", "高"})
            Case "en"
                Column发射功率.Items.AddRange(New Object() {"Low", "High"})
        End Select
        Column宽窄带.Items.Clear()
        Select Case Language
            Case "zh-CHS"
                Column宽窄带.Items.AddRange(New Object() {"宽带", "窄带"})
            Case "en"
                Column宽窄带.Items.AddRange(New Object() {"Wide", "Narrow"})
        End Select

        Column繁忙禁发.Items.Clear()
        Select Case Language
            Case "zh-CHS"
                Column繁忙禁发.Items.AddRange(New Object() {"关闭", "载波", "信令"})
            Case "en"
                Column繁忙禁发.Items.AddRange(New Object() {"OFF", "Carrier", "QT/DQT"})
        End Select
        Column扫描添加.Items.Clear()
        Select Case Language
            Case "zh-CHS"
                Column扫描添加.Items.AddRange(New Object() {"删除", "添加"})
            Case "en"
                Column扫描添加.Items.AddRange(New Object() {"Del", "Add"})
        End Select

        Column倒频.Items.Clear()
        Select Case Language
            Case "zh-CHS"
                Column倒频.Items.AddRange(New Object() {"关闭", "开启"})
            Case "en"
                Column倒频.Items.AddRange(New Object() {"OFF", "ON"})
        End Select

        ColumnDTMF.Items.Clear()
        Select Case Language
            Case "zh-CHS"
                ColumnDTMF.Items.AddRange(New Object() {"关闭", "开启"})
            Case "en"
                ColumnDTMF.Items.AddRange(New Object() {"OFF", "ON"})
        End Select

        Select Case Language
            Case "zh-CHS"
                DataGridView1.TopLeftHeaderCell.Value = "信道"
            Case "en"
                DataGridView1.TopLeftHeaderCell.Value = "CH"
        End Select
        ' Images are set again after the resources are applied.
        ToolStripButton5.Image = My.Resources._1
        ToolStripLabel1.Image = My.Resources.china_flag
        ToolStripLabel2.Image = My.Resources.united_kingdom_great_britain

        ' The dialogs are separate forms with their own resource sets, so each needs its own
        ' ComponentResourceManager.
        res = New System.ComponentModel.ComponentResourceManager(GetType(读频提示框))
        res.ApplyResources(读频提示框, "$this")
        ApplyResouce(读频提示框, res)
        res = New System.ComponentModel.ComponentResourceManager(GetType(写频提示框))
        res.ApplyResources(写频提示框, "$this")
        ApplyResouce(写频提示框, res)
        res = New System.ComponentModel.ComponentResourceManager(GetType(AboutBox关于))
        res.ApplyResources(AboutBox关于, "$this")
        ApplyResouce(AboutBox关于, res)
        ' ApplyResources just restored the label's format text with its placeholders. Formatting
        ' it with the four version parts works again on every language switch, because the
        ' placeholders are reloaded first.
        AboutBox关于.LabelVersion.Text = String.Format(AboutBox关于.LabelVersion.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, My.Application.Info.Version.Build, My.Application.Info.Version.Revision)
    End Sub

#End Region

#Region "串口设置"

    ''' <summary>
    ''' RSR232Time counts down once per tick as the per-port timeout, and Time_Count counts up as a
    ''' general tick counter.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick


        RSR232Time -= 1 : Time_Count += 1

        ' Once F_RSR232_End is set, the transfer ends over two ticks: the first sends the closing
        ' command and sets F_RSR232_EndOver, the next exits. Only a read then calls
        ' Channel_Data_Read; a read pairs with the read dialog and a write with the write dialog,
        ' as the progress branch below shows.
        If F_RSR232_End Then
            Select Case RSR232Com
                Case C_UART_COM_READDATA
                    If F_RSR232_EndOver Then
                        RSR232_OverTime_Exit()
                        Channel_Data_Read()
                    Else
                        RSR232_SendCom(0)
                        F_RSR232_EndOver = True
                    End If
                Case C_UART_COM_WRITEDATA
                    If F_RSR232_EndOver Then
                        RSR232_OverTime_Exit()

                    Else

                        RSR232_SendCom(1)
                        F_RSR232_EndOver = True
                    End If

            End Select

            Exit Sub
        End If

        ' At timeout the next listed COM port is tried. COM_Count limits the attempts: with three
        ' ports listed, the attempt that takes COM_Count past 3 stops the timer, reports the
        ' interruption and exits.
        If 0 = RSR232Time Then
            COM_Count += 1
            If COM_Count > COMToolStripMenuItem.ComboBox.Items.Count Then
                Timer1.Enabled = False
                Select Case Language
                    Case "en"
                        MsgBox("Transmission interruption, please check connections and try again!!!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Type)
                    Case "zh-CHS"
                        MsgBox("传输中断请检测线路连接后重试!!!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Type)
                End Select

                RSR232_OverTime_Exit()
            Else

                SerialPort1.DiscardNull = True
                If SerialPort1.IsOpen Then
                    ' Pauses half a second and pumps pending UI messages before closing the
                    ' current port and opening the next one.
                    Thread.Sleep(500)
                    Application.DoEvents()
                    SerialPort1.Close()
                End If

                COM_SelectIndex += 1

                ' The index wraps to 0 past the last port, so the search cycles through the list.
                ' The combo selection, the status label and PortName are all updated from the same
                ' entry.
                If COM_SelectIndex >= COMToolStripMenuItem.ComboBox.Items.Count Then
                    COM_SelectIndex = 0
                End If
                COMToolStripMenuItem.ComboBox.SelectedIndex = COM_SelectIndex

                ToolStripStatusLabel端口.Text = COMToolStripMenuItem.ComboBox.Text

                SerialPort1.PortName = COMToolStripMenuItem.ComboBox.Text

                ' The timeout restarts so the new port gets the full C_UART_TIMEOUT ticks, and the
                ' start command is sent as soon as the port opens.
                RSR232Time = C_UART_TIMEOUT

                SerialPort1.Open()
                UART_Send_COM_START()
            End If

        Else

            ' In state 0 only the tick counter is wrapped every two ticks. In any other state the
            ' matching dialog shows progress as JianDouValue, padded to four digits, e.g. 37 shows
            ' as "Byte:    0037".
            Select Case RSR232Stact
                Case 0
                    If Time_Count >= 2 Then
                        Time_Count = 0

                    End If

                Case Else
                    Select Case RSR232Com
                        Case C_UART_COM_READDATA
                            读频提示框.ProgressBar读频.Value = JianDouValue

                            读频提示框.Label1.Text = "Byte:    " & String.Format("{0:D4}", JianDouValue)
                        Case C_UART_COM_WRITEDATA
                            写频提示框.ProgressBar写频.Value = JianDouValue
                            写频提示框.Label1.Text = "Byte:    " & String.Format("{0:D4}", JianDouValue)

                    End Select
            End Select
        End If

    End Sub
    ''' <summary>
    ''' Invoke runs CloseForm on the form's UI thread and blocks the caller until it finishes, so
    ''' this can be called from a serial or worker thread.
    ''' </summary>
    Public Sub FormClose(ByVal name As String)
        Me.Invoke(New DelegateForm(AddressOf CloseForm), New Object() {name})

    End Sub
    ''' <summary>
    ''' Re-enables the dialog's button and zeroes its progress bar before closing, so the next
    ''' ShowDialog starts clean; any other name does nothing.
    ''' </summary>
    Public Sub CloseForm(ByVal name As String)

        Select Case name
            Case "读频提示框"
                读频提示框.Button1.Enabled = True

                读频提示框.ProgressBar读频.Value = 0
                读频提示框.Close()
            Case "写频提示框"
                写频提示框.Button1.Enabled = True
                写频提示框.ProgressBar写频.Value = 0
                写频提示框.Close()
        End Select


    End Sub
#End Region

#Region "密码验证"

    ''' <summary>
    ''' A correct code shows GroupBox7 and reattaches TabPage6, and a wrong one hides both. A
    ''' message appears only for the "en", "zh-CHS" and "zh-CHT" settings, and the box is cleared
    ''' either way.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox密码.Text = "771081" Then
            Select Case Language
                Case "en"
                    MsgBox("Password is OK!!!!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Type)
                Case "zh-CHS"
                    MsgBox("密码正确!!!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Type)
                Case "zh-CHT"
                    MsgBox("密码正确!!!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Type)
            End Select
            GroupBox7.Visible = True
            TabPage6.Parent = TabControl1

        Else

            Select Case Language
                Case "en"
                    MsgBox("Password is incorrect , please re- enter!!!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Type)
                Case "zh-CHS"
                    MsgBox("密码错误，请重输入!!!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Type)
                Case "zh-CHT"
                    MsgBox("密碼錯誤請重輸入!!!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, Type)
            End Select
            GroupBox7.Visible = False
            TabPage6.Parent = Nothing


        End If
        TextBox密码.Text = ""
    End Sub

#End Region

#Region "读写频"
    ''' <summary>
    ''' Limits handed to Freq_Change_Value for the transmit and receive boxes.
    ''' </summary>
    Dim MaxFreq As Double = 600000000
    Dim MinFreq As Double = 100000000

    ''' <summary>
    ''' The largest allowed offset is the width of the band: 600000000 - 100000000 = 500000000.
    ''' Field initializers run in order, so MaxFreq and MinFreq are set before this line.
    ''' </summary>
    Dim SFTMaxFreq As Double = MaxFreq - MinFreq
    Dim SFTMinFreq As Double = 0

#End Region

#Region "信道设置"

    ''' <summary>
    ''' Clears the flag set, marks debugging, commits grid edits, then opens the read dialog
    ''' modally. The write handler below sets the same flags before opening the write dialog.
    ''' </summary>
    Private Sub Button参数读频_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        F_Debugging = True
        F_WriteParrword = False
        F_Debugging_Type = False
        F_ReadParrword = False
        DataGridView1.EndEdit()
        读频提示框.ShowDialog()
    End Sub

    Private Sub Button参数写频_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        F_Debugging = True
        F_WriteParrword = False
        F_Debugging_Type = False
        F_ReadParrword = False
        DataGridView1.EndEdit()
        写频提示框.ShowDialog()
    End Sub

#End Region

#Region "频率设置"
    Public F_Freq As Boolean = True

    ''' <summary>
    ''' Single-bit masks from 1 (bit 0) to 128 (bit 7), used for testing or setting one bit of a
    ''' byte.
    ''' </summary>
    Dim Bit0 As Byte = 1
    Dim Bit1 As Byte = 2
    Dim Bit2 As Byte = 4
    Dim Bit3 As Byte = 8
    Dim Bit4 As Byte = 16
    Dim Bit5 As Byte = 32
    Dim Bit6 As Byte = 64
    Dim Bit7 As Byte = 128
    Dim CHSUM As Byte = 199

#End Region

#Region "手动接收发射频率、差频设置"
    Private Sub TextBox发射频率_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox发射频率.LostFocus

        Dim freq As Double
        ' An empty or non-numeric box falls back to 144. A result of 0 from Freq_Change_Value is
        ' treated as rejected and also falls back to 144 after the message.
        If Not IsNumeric(TextBox发射频率.Text) Then
            freq = 144
        Else
            freq = CDbl(TextBox发射频率.Text)
            freq = CDbl(Freq_Change_Value(freq, MaxFreq, MinFreq))
            If freq = 0 Then
                MsgBox_Freq()
                freq = 144
            End If

        End If
        ' Stored as fixed text, e.g. 145.5 becomes "145.50000"; Get_SFT_Freq then rereads both
        ' boxes to rebuild the offset, once the other box holds a number too.
        TextBox发射频率.Text = String.Format("{0:000.00000}", freq)
        ' The formatted strings are converted to Double implicitly on this call.
        If IsNumeric(TextBox接收频率.Text) Then Get_SFT_Freq(TextBox发射频率.Text, TextBox接收频率.Text)

    End Sub
    Private Sub TextBox接收频率_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox接收频率.LostFocus
        Dim freq As Double
        If Not IsNumeric(TextBox接收频率.Text) Then
            freq = 144
        Else
            freq = CDbl(TextBox接收频率.Text)
            freq = CDbl(Freq_Change_Value(freq, MaxFreq, MinFreq))
            If freq = 0 Then
                MsgBox_Freq()
                freq = 144
            End If

        End If
        TextBox接收频率.Text = String.Format("{0:000.00000}", freq)
        If IsNumeric(TextBox发射频率.Text) Then Get_SFT_Freq(TextBox发射频率.Text, TextBox接收频率.Text)
    End Sub

    ''' <summary>
    ''' Direction index 0 means equal, 1 means TX above RX, 2 means TX below RX. For TX 145.6 and RX
    ''' 145.0 this selects 1 and writes "000.60000". On equal frequencies the offset box is left
    ''' unchanged.
    ''' </summary>
    Public Sub Get_SFT_Freq(ByVal TX_Freq As Double, ByVal RX_Freq As Double)

        Dim sft As Double
        If TX_Freq = RX_Freq Then
            ComboBox差频方向.SelectedIndex = 0
        Else
            If TX_Freq < RX_Freq Then
                ComboBox差频方向.SelectedIndex = 2
            Else
                ComboBox差频方向.SelectedIndex = 1
            End If
            ' Math.Abs keeps the offset positive, because the direction is carried by the combo
            ' index.
            sft = Math.Abs(TX_Freq - RX_Freq)

            TextBox差频值.Text = String.Format("{0:000.00000}", sft)

        End If

    End Sub

    ''' <summary>
    ''' Rebuilds TX from RX and the offset in the chosen direction. For example, RX 145.0, offset
    ''' 0.6 and index 1 give TX "145.60000"; index 2 gives "144.40000".
    ''' </summary>
    Private Sub ComboBox差频方向_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox差频方向.LostFocus
        Dim sft As Double
        If Not IsNumeric(TextBox差频值.Text) Then
            sft = 0
        Else
            sft = CDbl(TextBox差频值.Text)

        End If
        ' The offset is applied to the receive frequency once that holds a number; if the result
        ' is rejected (0) the channel falls back to simplex: TX = RX, offset zero, direction 0.
        If IsNumeric(TextBox接收频率.Text) Then
            Select Case ComboBox差频方向.SelectedIndex
                Case 0
                    TextBox发射频率.Text = TextBox接收频率.Text
                Case 2
                    sft = CDbl(TextBox接收频率.Text) - sft
                    sft = CDbl(Freq_Change_Value(sft, MaxFreq, MinFreq))
                    If sft = 0 Then
                        TextBox发射频率.Text = TextBox接收频率.Text
                        TextBox差频值.Text = String.Format("{0:000.00000}", 0.0)
                        ComboBox差频方向.SelectedIndex = 0
                    Else
                        TextBox发射频率.Text = String.Format("{0:000.00000}", sft)
                    End If
                Case 1
                    sft = CDbl(TextBox接收频率.Text) + sft
                    sft = CDbl(Freq_Change_Value(sft, MaxFreq, MinFreq))
                    If sft = 0 Then
                        TextBox发射频率.Text = TextBox接收频率.Text
                        TextBox差频值.Text = String.Format("{0:000.00000}", 0.0)
                        ComboBox差频方向.SelectedIndex = 0
                    Else
                        TextBox发射频率.Text = String.Format("{0:000.00000}", sft)
                    End If
            End Select
        End If

    End Sub
    ''' <summary>
    ''' The offset is checked against 0 to SFTMaxFreq, and non-numeric input counts as 0. TX is then
    ''' recomputed from RX. Index 0 leaves TX as it is.
    ''' </summary>
    Private Sub TextBox差频值_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox差频值.LostFocus
        Dim sft As Double
        If Not IsNumeric(TextBox差频值.Text) Then
            sft = 0
        Else
            sft = CDbl(TextBox差频值.Text)
            sft = CDbl(Freq_Change_Value(sft, SFTMaxFreq, SFTMinFreq))

        End If
        TextBox差频值.Text = String.Format("{0:000.00000}", sft)
        If IsNumeric(TextBox接收频率.Text) Then
            Select Case ComboBox差频方向.SelectedIndex
                Case 0
                Case 2
                    sft = CDbl(TextBox接收频率.Text) - sft
                    TextBox发射频率.Text = String.Format("{0:000.00000}", sft)

                Case 1
                    sft = CDbl(TextBox接收频率.Text) + sft
                    TextBox发射频率.Text = String.Format("{0:000.00000}", sft)
            End Select
        End If

    End Sub

    ''' <summary>
    ''' Allows any decimal digit, '#', '*', A to D in either case, and Backspace. Every other typed
    ''' key is swallowed by setting Handled.
    ''' </summary>
    Private Sub TextBoxPTTID_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxPTTID.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = "#" Or e.KeyChar = "*" Or e.KeyChar = "A" Or e.KeyChar = "B" Or e.KeyChar = "C" Or e.KeyChar = "D" Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = "a" Or e.KeyChar = "b" Or e.KeyChar = "c" Or e.KeyChar = "d" Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
#End Region

End Class

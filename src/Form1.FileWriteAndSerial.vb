' Saves the form's settings and channel grids to a line-per-value text file, and runs the start,
' address stepping and shutdown of a serial-port transfer. WriteLine_Text depends only on control
' state and writes fields in a fixed order with no keys. RSR232_Start opens SerialPort1, resets
' the shared transfer state (page, address, counters, end flags), enables Timer1 and sends the
' start byte. Get_RSR232_Address then moves RSR232Page and RSR232Add to the next block and raises
' F_RSR232_End when the sequence is done. RSR232_Exit stops the timer and closes the port, and
' RSR232_OverTime_Exit also closes the progress dialog that matches RSR232Com.
Imports System.IO
Imports System.Threading
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The two fixed names 信道表 and 语言 resolve to files of that name in the startup folder, and any
    ''' other value is used directly as a path. Each branch creates or overwrites the target file,
    ''' so an existing file is replaced and not appended to.
    ''' </summary>
    Public Sub WriteLine_Text(ByVal File_Name As String)
        Dim W_TextWrite As StreamWriter
        Dim Channel_Index As Int32
        Dim Channel_I2C_Value_Reset As Boolean
        Channel_Index = 0
        Channel_I2C_Value_Reset = False
        If File_Name = "信道表" Then
            W_TextWrite = File.CreateText(Application.StartupPath & "\信道表")
        ElseIf File_Name = "语言" Then
            W_TextWrite = File.CreateText(Application.StartupPath & "\语言")
        Else
            W_TextWrite = New StreamWriter(File_Name)

        End If
        ' The 语言 file holds only the Language value. The method closes the writer and returns
        ' here, before the Try block, so no other field is written.
        If File_Name = "语言" Then
            W_TextWrite.WriteLine(Language)
            W_TextWrite.Close()
            Return
        End If

        ' Opening the writer sits outside the Try, so a failure to open throws before any Finally
        ' exists. From here on, Finally closes and flushes the file even if a write throws, and
        ' the exception still reaches the caller.
        Try
            ' A value's line position is its only identifier. Adding, removing or moving a single
            ' WriteLine shifts the meaning of every line after it.
            W_TextWrite.WriteLine(TabControl1.Width)
            W_TextWrite.WriteLine(Me.Width)
            W_TextWrite.WriteLine(TextBox接收频率.Text)
            W_TextWrite.WriteLine(TextBox发射频率.Text)
            W_TextWrite.WriteLine(ComboBox亚音频解码.Text)
            W_TextWrite.WriteLine(ComboBox亚音频编码.Text)
            ' SelectedIndex is written as an integer, and it is -1 when the combo box has no
            ' selection.
            W_TextWrite.WriteLine(ComboBox繁忙禁发.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox宽窄带.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox扫描添加.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox发射功率.SelectedIndex)
            W_TextWrite.WriteLine(ComboBoxDTMF.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox倒频.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox差频方向.SelectedIndex)
            W_TextWrite.WriteLine(TextBox差频值.Text)

            ' Every channel takes exactly eleven lines, whether it is empty or filled, so this
            ' block always has 11 × CHSUM lines. For example, 16 channels would take 176 lines.
            For Channel_Index = 0 To CHSUM - 1
                Channel_I2C_Value_Reset = False
                ' A channel counts as empty only when both the receive and the transmit cell
                ' compare equal to the empty string. A channel with just one of the two
                ' frequencies is written in full.
                If "" = DataGridView1.Item("Column接收频率", Channel_Index).Value Then
                    If "" = DataGridView1.Item("Column发射频率", Channel_Index).Value Then
                        Channel_I2C_Value_Reset = True
                    End If
                End If
                ' The eleven blank lines match the eleven values in the Else branch, so the
                ' channels that follow stay at their fixed offsets.
                If Channel_I2C_Value_Reset Then
                    W_TextWrite.WriteLine("")
                    W_TextWrite.WriteLine("")
                    W_TextWrite.WriteLine("")
                    W_TextWrite.WriteLine("")
                    W_TextWrite.WriteLine("")
                    W_TextWrite.WriteLine("")
                    W_TextWrite.WriteLine("")
                    W_TextWrite.WriteLine("")
                    W_TextWrite.WriteLine("")
                    W_TextWrite.WriteLine("")
                    W_TextWrite.WriteLine("")
                Else
                    ' Frequencies, tone codes and the alias are written as raw cell values.
                    ' Combo-box columns are stored as the index of the cell's value in that
                    ' column's item list.
                    W_TextWrite.WriteLine(DataGridView1.Item("Column接收频率", Channel_Index).Value)
                    W_TextWrite.WriteLine(DataGridView1.Item("Column发射频率", Channel_Index).Value)
                    W_TextWrite.WriteLine(DataGridView1.Item("Column亚音频解码", Channel_Index).Value)
                    W_TextWrite.WriteLine(DataGridView1.Item("Column亚音频编码", Channel_Index).Value)
                    ' IndexOf returns -1 when the cell's value is not among the column's items,
                    ' and -1 is what gets written for such a cell.
                    W_TextWrite.WriteLine(Column繁忙禁发.Items.IndexOf(DataGridView1.Item("Column繁忙禁发", Channel_Index).Value))
                    W_TextWrite.WriteLine(Column宽窄带.Items.IndexOf(DataGridView1.Item("Column宽窄带", Channel_Index).Value))
                    W_TextWrite.WriteLine(Column扫描添加.Items.IndexOf(DataGridView1.Item("Column扫描添加", Channel_Index).Value))
                    W_TextWrite.WriteLine(Column发射功率.Items.IndexOf(DataGridView1.Item("Column发射功率", Channel_Index).Value))
                    W_TextWrite.WriteLine(ColumnDTMF.Items.IndexOf(DataGridView1.Item("ColumnDTMF", Channel_Index).Value))
                    W_TextWrite.WriteLine(Column倒频.Items.IndexOf(DataGridView1.Item("Column倒频", Channel_Index).Value))
                    W_TextWrite.WriteLine(DataGridView1.Item("Column信道别名", Channel_Index).Value)

                End If

            Next
            ' Global settings follow the channel block, which is why CHSUM must match between
            ' saving and any use of these positions.
            W_TextWrite.WriteLine(ComboBox自动关机.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox静噪等级.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox声控增益.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox超时禁发.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox声控延时.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox优先信道.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox消除尾音.SelectedIndex)
            W_TextWrite.WriteLine(ComboBoxPTTID发射.SelectedIndex)
            ' Checkbox states are written as the Boolean text True or False.
            W_TextWrite.WriteLine(CheckBox侧音.Checked)
            W_TextWrite.WriteLine(CheckBox按键音.Checked)
            W_TextWrite.WriteLine(CheckBox省电.Checked)
            W_TextWrite.WriteLine(ComboBox紧急呼叫开关.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox扫描模式.SelectedIndex)
            W_TextWrite.WriteLine(CheckBox收音机自动切换.Checked)
            W_TextWrite.WriteLine(ComboBox键盘锁.SelectedIndex)
            W_TextWrite.WriteLine(CheckBox显示信道别名.Checked)
            W_TextWrite.WriteLine(CheckBox显示PTTID.Checked)
            W_TextWrite.WriteLine(CheckBox键锁定.Checked)
            W_TextWrite.WriteLine(CheckBox扩频.Checked)
            W_TextWrite.WriteLine(ComboBox背光灯.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox工作模式.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox背光灯模式.SelectedIndex)
            W_TextWrite.WriteLine(CheckBox启用收音机.Checked)
            W_TextWrite.WriteLine(ComboBoxCall铃.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox发射结束音.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox紧急信道.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox步进频率.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox预载波时间.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox首位DTMF码延时.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox特殊码延时.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox数码间隔时间.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox数码延时时间.SelectedIndex)
            W_TextWrite.WriteLine(TextBox开机显示2.Text)
            W_TextWrite.WriteLine(TextBox开机显示1.Text)
            W_TextWrite.WriteLine(TextBoxPTTID.Text)
            W_TextWrite.WriteLine(TextBox电子串号.Text)

            W_TextWrite.WriteLine(TextBoxMaxFreqRang.Text)
            W_TextWrite.WriteLine(TextBoxMinFreqRang.Text)
            W_TextWrite.WriteLine(TextBox显示写频密码.Text)

            W_TextWrite.WriteLine(TextBox待机低压.Text)
            W_TextWrite.WriteLine(TextBox待机1级.Text)
            W_TextWrite.WriteLine(TextBox待机2级.Text)
            W_TextWrite.WriteLine(TextBox发射低压.Text)
            W_TextWrite.WriteLine(TextBox发射1级.Text)
            W_TextWrite.WriteLine(TextBox发射2级.Text)
            W_TextWrite.WriteLine(TextBox发射最高电压.Text)
            W_TextWrite.WriteLine(TextBox低频率.Text)
            W_TextWrite.WriteLine(TextBox中频率.Text)
            W_TextWrite.WriteLine(TextBox高频率.Text)
            W_TextWrite.WriteLine(TextBox低频率高功率.Text)
            W_TextWrite.WriteLine(TextBox中频率高功率.Text)
            W_TextWrite.WriteLine(TextBox高频率高功率.Text)
            W_TextWrite.WriteLine(TextBox低频率中功率.Text)
            W_TextWrite.WriteLine(TextBox中频率中功率.Text)
            W_TextWrite.WriteLine(TextBox高频率中功率.Text)
            W_TextWrite.WriteLine(TextBox低频率低功率.Text)
            W_TextWrite.WriteLine(TextBox中频率低功率.Text)
            W_TextWrite.WriteLine(TextBox高频率低功率.Text)
            W_TextWrite.WriteLine(TextBox晶体偏差.Text)

            W_TextWrite.WriteLine(CheckBoxsq_fm_modu_w.Checked)
            W_TextWrite.WriteLine(CheckBoxsq_pkdet_w.Checked)
            ' NumericUpDown.Value is a Decimal, so these lines hold numbers in decimal text form
            ' and not combo indexes.
            W_TextWrite.WriteLine(NumericUpDownpkdet_th_h_w.Value)
            W_TextWrite.WriteLine(NumericUpDownpkdet_th_l_w.Value)
            W_TextWrite.WriteLine(NumericUpDownrssi3_th_h_w.Value)
            W_TextWrite.WriteLine(NumericUpDownrssi3_th_l_w.Value)
            W_TextWrite.WriteLine(NumericUpDownnoise2_th_h_w.Value)
            W_TextWrite.WriteLine(NumericUpDownnnoise2_th_l_w.Value)
            W_TextWrite.WriteLine(NumericUpDownmodu_th_h_w.Value)
            W_TextWrite.WriteLine(NumericUpDownwnmodu_th_l_w.Value)

            ' This group repeats the previous ten fields in the same order for the _n controls.
            W_TextWrite.WriteLine(CheckBoxsq_fm_modu_n.Checked)
            W_TextWrite.WriteLine(CheckBoxsq_pkdet_n.Checked)
            W_TextWrite.WriteLine(NumericUpDownpkdet_th_h_n.Value)
            W_TextWrite.WriteLine(NumericUpDownpkdet_th_l_n.Value)
            W_TextWrite.WriteLine(NumericUpDownrssi3_th_h_n.Value)
            W_TextWrite.WriteLine(NumericUpDownrssi3_th_l_n.Value)
            W_TextWrite.WriteLine(NumericUpDownnoise2_th_h_n.Value)
            W_TextWrite.WriteLine(NumericUpDownnnoise2_th_l_n.Value)
            W_TextWrite.WriteLine(NumericUpDownmodu_th_h_n.Value)
            W_TextWrite.WriteLine(NumericUpDownwnmodu_th_l_n.Value)

            W_TextWrite.WriteLine(TextBox调试静噪等级1级.Text)
            W_TextWrite.WriteLine(TextBox调试静噪等级9级.Text)
            W_TextWrite.WriteLine(TextBox宽带噪声开启阀值.Text)
            W_TextWrite.WriteLine(TextBox宽带关闭阀值.Text)
            W_TextWrite.WriteLine(TextBox窄带开启阀值.Text)
            W_TextWrite.WriteLine(TextBox窄带关闭阀值.Text)

            W_TextWrite.WriteLine(TextBox调试VOX等级1级.Text)
            W_TextWrite.WriteLine(TextBox调试VOX等级9级.Text)
            W_TextWrite.WriteLine(TextBoxVOX关闭阀值.Text)
            W_TextWrite.WriteLine(TextBox宽频偏.Text)
            W_TextWrite.WriteLine(TextBox宽CTC频偏.Text)
            W_TextWrite.WriteLine(TextBox宽DCS频偏.Text)
            W_TextWrite.WriteLine(TextBox宽DTMF幅度.Text)
            W_TextWrite.WriteLine(TextBox宽1750幅度.Text)
            W_TextWrite.WriteLine(TextBox宽4095MHZ频偏.Text)
            W_TextWrite.WriteLine(TextBox宽4550MHZ频偏.Text)
            W_TextWrite.WriteLine(TextBox窄频偏.Text)
            W_TextWrite.WriteLine(TextBox窄CTC频偏.Text)
            W_TextWrite.WriteLine(TextBox窄DCS频偏.Text)
            W_TextWrite.WriteLine(TextBox窄DTMF幅度.Text)
            W_TextWrite.WriteLine(TextBox窄1750幅度.Text)
            W_TextWrite.WriteLine(TextBox窄4095MHZ频偏.Text)
            W_TextWrite.WriteLine(TextBox窄4550MHZ频偏.Text)

            ' The gain block ends with a checkbox, so a Boolean line follows six numeric lines.
            W_TextWrite.WriteLine(NumericUpDown_pow_gain.Value)
            W_TextWrite.WriteLine(NumericUpDown_pga_gain.Value)
            W_TextWrite.WriteLine(NumericUpDown_gain_tx.Value)
            W_TextWrite.WriteLine(NumericUpDown_voice_gain_tx.Value)
            W_TextWrite.WriteLine(NumericUpDown_40H.Value)
            W_TextWrite.WriteLine(NumericUpDown_voice_gain_rx.Value)
            W_TextWrite.WriteLine(CheckBox_41H_14BIT.Checked)

            W_TextWrite.WriteLine(TextBoxSpread_MinBrand_1.Text)
            W_TextWrite.WriteLine(TextBoxSpread_MaxBrand_1.Text)
            W_TextWrite.WriteLine(TextBoxSpread_MinBrand_2.Text)
            W_TextWrite.WriteLine(TextBoxSpread_MaxBrand_2.Text)
            W_TextWrite.WriteLine(ComboBoxSpread_Type_Mode.SelectedIndex)
            W_TextWrite.WriteLine(CheckBoxChangeSTEPEn.Checked)

            W_TextWrite.WriteLine(CheckBox整机快捷键.Checked)
            W_TextWrite.WriteLine(CheckBox写频快捷键Alt.Checked)

            ' The band password and band frequency text are saved as typed, with no check on their
            ' format.
            W_TextWrite.WriteLine(TextBox频段1密码.Text)
            W_TextWrite.WriteLine(TextBox频段2密码.Text)
            W_TextWrite.WriteLine(ComboBox频段数.SelectedIndex)
            W_TextWrite.WriteLine(ComboBox频段号.SelectedIndex)
            W_TextWrite.WriteLine(TextBox频段频率1.Text)
            W_TextWrite.WriteLine(TextBox频段2频率.Text)
            ' The SQL1 and SQL9 open and shut values come in pairs. The _N group below repeats the
            ' same eight-field order.
            W_TextWrite.WriteLine(NumericUpDown_SQL1_49H_OPEN.Value)
            W_TextWrite.WriteLine(NumericUpDown_SQL9_49H_OPEN.Value)
            W_TextWrite.WriteLine(NumericUpDown_SQL1_49H_SHUT.Value)
            W_TextWrite.WriteLine(NumericUpDown_SQL9_49H_SHUT.Value)
            W_TextWrite.WriteLine(NumericUpDown_SQL1_NOISE_OPEN.Value)
            W_TextWrite.WriteLine(NumericUpDown_SQL9_NOISE_OPEN.Value)
            W_TextWrite.WriteLine(NumericUpDown_SQL1_NOISE_SHUT.Value)
            W_TextWrite.WriteLine(NumericUpDown_SQL9_NOISE_SHUT.Value)

            W_TextWrite.WriteLine(NumericUpDown_SQL1_49H_OPEN_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_SQL9_49H_OPEN_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_SQL1_49H_SHUT_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_SQL9_49H_SHUT_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_SQL1_NOISE_OPEN_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_SQL9_NOISE_OPEN_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_SQL1_NOISE_SHUT_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_SQL9_NOISE_SHUT_N.Value)

            ' This block is five lines per row of DataGridView2, and the row count at save time is
            ' not recorded in the file. The number of lines here, and the position of everything
            ' after it, therefore depend on how many rows the grid held.
            For Channel_Index = 0 To DataGridView2.RowCount - 1
                W_TextWrite.WriteLine(DataGridView2.Item("Column1_Freq", Channel_Index).Value)
                ' The RSSI and noise cells are stored as indexes into their column item lists,
                ' with the same -1 rule as the channel columns.
                W_TextWrite.WriteLine(Column1_W_RSSI.Items.IndexOf(DataGridView2.Item("Column1_W_RSSI", Channel_Index).Value))
                W_TextWrite.WriteLine(Column1_W_NOISE.Items.IndexOf(DataGridView2.Item("Column1_W_NOISE", Channel_Index).Value))
                W_TextWrite.WriteLine(Column1_N_RSSI.Items.IndexOf(DataGridView2.Item("Column1_N_RSSI", Channel_Index).Value))
                W_TextWrite.WriteLine(Column1_N_NOISE.Items.IndexOf(DataGridView2.Item("Column1_N_NOISE", Channel_Index).Value))
            Next

            ' The remaining fields come after the variable-length table, so their line numbers
            ' change whenever DataGridView2's row count changes.
            W_TextWrite.WriteLine(TextBox写频密码.Text)
            W_TextWrite.WriteLine(NumericUpDown_w_agc_target_pwr.Value)
            W_TextWrite.WriteLine(NumericUpDown_w_agc_thd.Value)
            W_TextWrite.WriteLine(NumericUpDown_n_agc_target_pwr.Value)
            W_TextWrite.WriteLine(NumericUpDown_n_agc_thd.Value)
            W_TextWrite.WriteLine(CheckBox_Write_Range.Checked)
            ' The deviation values run in groups of three per step (正常, 特1, 特2) for steps 1 to 5,
            ' first for _W and then for _N.
            W_TextWrite.WriteLine(NumericUpDown_正常_DEV_1_W.Value)
            W_TextWrite.WriteLine(NumericUpDown_特1_DEV_1_W.Value)
            W_TextWrite.WriteLine(NumericUpDown_特2_DEV_1_W.Value)
            W_TextWrite.WriteLine(NumericUpDown_正常_DEV_2_W.Value)
            W_TextWrite.WriteLine(NumericUpDown_特1_DEV_2_W.Value)
            W_TextWrite.WriteLine(NumericUpDown_特2_DEV_2_W.Value)
            W_TextWrite.WriteLine(NumericUpDown_正常_DEV_3_W.Value)
            W_TextWrite.WriteLine(NumericUpDown_特1_DEV_3_W.Value)
            W_TextWrite.WriteLine(NumericUpDown_特2_DEV_3_W.Value)
            W_TextWrite.WriteLine(NumericUpDown_正常_DEV_4_W.Value)
            W_TextWrite.WriteLine(NumericUpDown_特1_DEV_4_W.Value)
            W_TextWrite.WriteLine(NumericUpDown_特2_DEV_4_W.Value)
            W_TextWrite.WriteLine(NumericUpDown_正常_DEV_5_W.Value)
            W_TextWrite.WriteLine(NumericUpDown_特1_DEV_5_W.Value)
            W_TextWrite.WriteLine(NumericUpDown_特2_DEV_5_W.Value)
            W_TextWrite.WriteLine(NumericUpDown_正常_DEV_1_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_特1_DEV_1_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_特2_DEV_1_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_正常_DEV_2_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_特1_DEV_2_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_特2_DEV_2_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_正常_DEV_3_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_特1_DEV_3_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_特2_DEV_3_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_正常_DEV_4_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_特1_DEV_4_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_特2_DEV_4_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_正常_DEV_5_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_特1_DEV_5_N.Value)
            W_TextWrite.WriteLine(NumericUpDown_特2_DEV_5_N.Value)
            W_TextWrite.WriteLine(CheckBox_FRShield.Checked)
        Finally
            ' Close flushes the buffered text. Without it, trailing lines could be missing from
            ' the file.
            W_TextWrite.Close()
        End Try
    End Sub
    ''' <summary>
    ''' F_COM_TrueOrFlase is cleared on entry and set to True only when the port cannot be opened,
    ''' so it reports the failure. If the port is already open, it is reused as is.
    ''' </summary>
    Public Sub RSR232_Start(ByVal com As Byte, ByVal page As Byte, ByVal add As Byte) '起始命令
        F_COM_TrueOrFlase = False
        Try

            If SerialPort1.IsOpen = False Then
                SerialPort1.Open()
            End If
        Catch ex As Exception
            ' A message is shown only for the en and zh-CHS languages. Any other Language value
            ' still sets the failure flag, but shows nothing.
            Select Case Language
                Case "en"
                    MsgBox("Can not open serial port, check whether the port is occupied by other programs!!!", MsgBoxStyle.Exclamation, Type)
                Case "zh-CHS"
                    MsgBox("无法打开串口,请检查端口是否被其它程序占用!!!", MsgBoxStyle.Exclamation, Type)
            End Select
            F_COM_TrueOrFlase = True
            Return
        End Try

        ' All shared transfer state is reset before the start byte is sent, because sending that
        ' byte is the final step of this method.
        F_RSR232_End = False
        F_RSR232_EndOver = False
        rsr232Add_index = 0
        COM_Count = 0
        Timer1.Enabled = True
        RSR232Time = C_UART_TIMEOUT
        Time_Count = 0
        ' page is a Byte, but multiplying by the Integer 256 widens it, so the linear address
        ' cannot overflow. For example, page 1 and add 0 give 256, and if the block length were 16
        ' the channel number would be 16. The / operator is floating division.
        ChannelNo = (page * 256 + add) / C_UART_RWDATALength '求参数对应的通道号
        JianDouValue = 0
        RSR232Com = com
        RSR232Page = page
        RSR232Add = add
        RSR232ByteJS = C_UART_RWDATALength
        ' DataTAB_Index and rsr232Add_index start at 0. Get_RSR232_Address increments or steps
        ' them before use.
        Rsr232Received_JS = 1
        DataTAB_Index = 0
        Rsr232ReceivedBuffe_Index = 0
        Get_Parrword()
        UART_Send_COM_START()
    End Sub
    Public Sub UART_Send_COM_START()
        ' DiscardNull makes SerialPort1 drop received 0x00 bytes. The start command is a single
        ' byte with no page, address or checksum.
        SerialPort1.DiscardNull = True
        Rsr232SendBuffe(0) = C_UART_COM_START
        SerialPort1.Write(Rsr232SendBuffe, 0, 1)
    End Sub
    ''' <summary>
    ''' RSR232_Exit runs first. It leaves RSR232Com untouched, so the Select below still sees the
    ''' command of the transfer that timed out. Commands other than read or write close no dialog.
    ''' </summary>
    Public Sub RSR232_OverTime_Exit()
        RSR232_Exit()
        Select Case RSR232Com

            Case C_UART_COM_READDATA '读
                Call FormClose("读频提示框")
            Case C_UART_COM_WRITEDATA
                Call FormClose("写频提示框")

        End Select
    End Sub
    ''' <summary>
    ''' This resets the transfer counters and flags to their idle values. The 500 ms Thread.Sleep
    ''' and DoEvents run on the calling thread before the port closes. If the port is already
    ''' closed, the close step is skipped.
    ''' </summary>
    Public Sub RSR232_Exit()
        Timer1.Enabled = False
        F_RSR232_End = False
        F_RSR232_EndOver = False
        RSR232Time = C_UART_TIMEOUT
        Time_Count = 0
        RSR232Stact = 0
        RSR232Page = 0
        RSR232Add = 0
        Rsr232Received_JS = 1
        SerialPort1.DiscardNull = True
        If SerialPort1.IsOpen Then
            Thread.Sleep(500)
            Application.DoEvents()
            SerialPort1.Close()
        End If
    End Sub
    ''' <summary>
    ''' XORs bytes 0 to Index-1 of DataBuf, and an Index of 0 gives 0. For example, 0x01, 0x02 and
    ''' 0x04 give 0x07.
    ''' </summary>
    Public Function Get_XOR(ByVal DataBuf() As Byte, ByVal Index As Integer)
        Dim AorResult As Byte = &H0
        Dim G As Integer
        For G = 0 To Index - 1
            AorResult = AorResult Xor DataBuf(G)
        Next
        Get_XOR = AorResult

    End Function
    ''' <summary>
    ''' This builds a six-byte frame: command byte, page, address, a length of 1, the one data byte
    ''' CloseCom, and an XOR checksum. Byte 0 is always C_UART_COM_CLOSE, whatever CloseCom holds.
    ''' </summary>
    Public Sub RSR232_SendCom(ByVal CloseCom As Byte)
        Rsr232SendBuffe(0) = C_UART_COM_CLOSE
        Rsr232SendBuffe(1) = RSR232Page
        Rsr232SendBuffe(2) = RSR232Add
        Rsr232SendBuffe(3) = 1
        Rsr232SendBuffe(4) = CloseCom
        ' The checksum covers only the first five bytes, so it never includes itself.
        Rsr232SendBuffe(5) = Get_XOR(Rsr232SendBuffe, 5)
        SerialPort1.Write(Rsr232SendBuffe, 0, 6)
    End Sub
    ''' <summary>
    ''' Only one branch runs per call, chosen in priority order: debug table, then password table,
    ''' then the serial-number sequence, then linear stepping. Each call either sets the next
    ''' RSR232Page and RSR232Add or sets F_RSR232_End.
    ''' </summary>
    Public Sub Get_RSR232_Address()
        If F_Debugging Then
            ' The index is incremented before the table is read. Since RSR232_Start sets it to 0,
            ' this code never picks entry 0, and the end flag is raised once the index passes
            ' UBound.
            DataTAB_Index += 1
            If DataTAB_Index > UBound(Debug_I2CAddress_TAB) Then
                F_RSR232_End = True
            Else
                ' Each table entry is a linear address split into page and offset. For example,
                ' 0x0213 gives page 2 and add 0x13.
                RSR232Page = Debug_I2CAddress_TAB(DataTAB_Index) \ 256
                RSR232Add = Debug_I2CAddress_TAB(DataTAB_Index) Mod 256
            End If

        ElseIf F_WriteParrword Or F_ReadParrword Then
            DataTAB_Index += 1
            If DataTAB_Index > UBound(Parrword_I2CAddress_TAB) Then
                F_RSR232_End = True
            Else
                RSR232Page = Parrword_I2CAddress_TAB(DataTAB_Index) \ 256
                RSR232Add = Parrword_I2CAddress_TAB(DataTAB_Index) Mod 256
            End If
        ElseIf F_ReadSerialNo Then
            ' The serial-number read visits page 2 add 80. If CheckBox_Write_Range is checked, it
            ' also visits page 0 add 128. It then clears F_ReadSerialNo and jumps to page 11 add
            ' 0, and later calls continue in the linear branch from that point.
            Select Case rsr232Add_index
                Case 0
                    RSR232Page = 2
                    RSR232Add = 80
                    rsr232Add_index = 1
                Case 1
                    If CheckBox_Write_Range.Checked = False Then
                        F_ReadSerialNo = False
                        RSR232Page = 11
                        RSR232Add = 0
                    Else
                        RSR232Page = 0
                        RSR232Add = 128
                        rsr232Add_index += 1
                    End If

                Case 2
                    F_ReadSerialNo = False
                    RSR232Page = 11
                    RSR232Add = 0
            End Select

        Else
            ' The sum is taken in Int32 so it cannot overflow a Byte, and any carry moves into the
            ' page. For example, add 240 plus 32 gives 272, which means page + 1 and add 16.
            Dim nextadd As Int32 = CInt(RSR232Add) + RSR232ByteJS
            If nextadd >= 256 Then
                RSR232Page += (nextadd \ 256)
                RSR232Add = nextadd Mod 256
            Else
                RSR232Add = nextadd
            End If

            ' Every listed case sets the same limit of 0x2010 (8208). For any other RSR232Com,
            ' add_lim stays 0, so the check below ends the transfer at once.
            Dim add_lim As Int32
            Select Case RSR232Com
                Case C_UART_COM_WRITEDATA
                    If Type_Mode <> 0 Then
                        add_lim = &H2010
                    Else
                        add_lim = &H2010
                    End If
                Case C_UART_COM_READDATA
                    If Type_Mode <> 0 Then
                        add_lim = &H2010
                    Else
                        add_lim = &H2010
                    End If
            End Select
            ' This stops once the linear address reaches the limit. Page 0x20 add 0x10 gives 8208,
            ' which ends the transfer, while page 0x20 add 0 gives 8192, which continues.
            If RSR232Page * 256 + RSR232Add >= add_lim Then
                F_RSR232_End = True
            End If
        End If
    End Sub
End Class

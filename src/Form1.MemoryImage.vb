' Moves settings between the form's controls and Channel_Data_Byte, the byte image of the radio's
' memory. Channel_Data_Read decodes the image into controls, and Channel_Data_Write encodes the
' controls back. Both pick one of three branches: the calibration view when F_Debugging is set,
' otherwise the three password bytes or the full user view, chosen by F_ReadParrword or
' F_WriteParrword. Most of the write merges into the bytes already in the image through Bits_Write
' and Reg_Write, so bits the read does not display keep whatever the image holds when the write
' runs. Each small private helper owns one storage format: big-endian 16-bit words, masked bytes,
' register words, six-character table texts or padded raw bytes.
#Region "Imports"
Imports System.IO.Ports
Imports System.Text
#End Region

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Only reads Channel_Data_Byte and never changes it. Every address and mask here has a twin in
    ''' Channel_Data_Write, and a change made on one side must be made on the other or values will
    ''' not survive a read and write round trip.
    ''' </summary>
    Public Sub Channel_Data_Read()
        Dim n_i As Integer
        Dim n As Integer
        Dim n_addr As Integer
        Dim serial_no() As Byte

        n_addr = 0
        ReDim serial_no(5)

        Dim pass_hex As String
        Dim nchar8() As Byte

        ' The calibration branch is tested first, so F_ReadParrword is only consulted when
        ' F_Debugging is False.
        If F_Debugging = False Then
            If F_ReadParrword = False Then
                ' The record at C_FRAddress has the same 16-byte layout as each channel record:
                ' receive frequency at +0, transmit at +4, decode and encode tones at +8 and +10,
                ' flag bytes at +12 and +13.
                TextBox接收频率.Text = Channel_Freq(C_FRAddress)
                TextBox发射频率.Text = Channel_Freq(C_FRAddress + 4)
                ComboBox亚音频解码.Text = CTCSS_DCS_Freq(C_FRAddress + 8, ComboBox亚音频解码.Items(0))
                ComboBox亚音频编码.Text = CTCSS_DCS_Freq(C_FRAddress + 10, ComboBox亚音频编码.Items(0))
                ' Flag byte +12 packs five fields: bits 0-1, 2, 4, 5 and 7, taken in the order of
                ' the five combo boxes. For example, 0x26 gives indexes 2, 1, 0, 1 and 0. Bits 3
                ' and 6 are not shown here.
                ComboBox繁忙禁发.SelectedIndex = Channel_Data_Byte(C_FRAddress + 12) And (Bit0 Or Bit1)
                ComboBox宽窄带.SelectedIndex = (Channel_Data_Byte(C_FRAddress + 12) And Bit2) >> 2
                ComboBox扫描添加.SelectedIndex = (Channel_Data_Byte(C_FRAddress + 12) And Bit4) >> 4
                ComboBox发射功率.SelectedIndex = (Channel_Data_Byte(C_FRAddress + 12) And Bit5) >> 5
                ComboBoxDTMF.SelectedIndex = (Channel_Data_Byte(C_FRAddress + 12) And Bit7) >> 7
                ComboBox倒频.SelectedIndex = (Channel_Data_Byte(C_FRAddress + 13) And Bit5) >> 5
                ' Byte +13 carries a two-bit field in bits 3-4, giving 0..3, and a one-bit field
                ' in bit 5; its other bits are not shown.
                ComboBox差频方向.SelectedIndex = (Channel_Data_Byte(C_FRAddress + 13) And (Bit3 Or Bit4)) >> 3
                TextBox差频值.Text = SFT_Freq(C_OFFSETAddress)

                ' Channel i's record starts at i * 16 + C_CHAddress and its name at i * 8 +
                ' C_CHNameAddress. Channel 2, for example, uses C_CHAddress + 32 and
                ' C_CHNameAddress + 16.
                For i = 0 To CHSUM - 1 Step 1

                    DataGridView1.Item("Column接收频率", i).Value() = Channel_Freq(i * 16 + C_CHAddress)
                    DataGridView1.Item("Column发射频率", i).Value() = Channel_Freq(i * 16 + C_CHAddress + 4)

                    ' A row is shown as empty when its receive cell came back "" or when its bit
                    ' in the save table at C_CHSaveTabAddress is clear. In that case Channel_Nop
                    ' handles the row and none of the other columns are filled from the record.
                    F_None = False
                    If "" = DataGridView1.Item("Column接收频率", i).Value() Then
                        F_None = True
                    End If
                    If CHStatus_Read(i, C_CHSaveTabAddress) Then
                    Else
                        F_None = True
                    End If
                    If F_None Then
                        Channel_Nop(i)
                    Else
                        ' A DataGridViewComboBoxCell only displays values that are in its column's
                        ' Items, so a tone string not yet listed is added first. The column's list
                        ' therefore grows with every new tone found in the image.
                        If Column亚音频解码.Items.Contains(CTCSS_DCS_Freq((i * 16 + C_CHAddress + 8), Column亚音频解码.Items(0))) Then
                        Else
                            Column亚音频解码.Items.Add(CTCSS_DCS_Freq((i * 16 + C_CHAddress + 8), Column亚音频解码.Items(0)))
                        End If
                        DataGridView1.Item("Column亚音频解码", i).Value() = CTCSS_DCS_Freq((i * 16 + C_CHAddress + 8), Column亚音频解码.Items(0))

                        If Column亚音频编码.Items.Contains(CTCSS_DCS_Freq((i * 16 + C_CHAddress + 10), Column亚音频编码.Items(0))) Then
                        Else
                            Column亚音频编码.Items.Add(CTCSS_DCS_Freq((i * 16 + C_CHAddress + 10), Column亚音频编码.Items(0)))
                        End If
                        DataGridView1.Item("Column亚音频编码", i).Value() = CTCSS_DCS_Freq((i * 16 + C_CHAddress + 10), Column亚音频编码.Items(0))
                        ' Each decoded bit field is used as an index into the column's Items. A
                        ' field value beyond the last item throws ArgumentOutOfRangeException, so
                        ' each column needs as many items as its field can encode.
                        DataGridView1.Item("Column繁忙禁发", i).Value() = Column繁忙禁发.Items(Channel_Data_Byte(i * 16 + C_CHAddress + 12) And (Bit0 Or Bit1))
                        DataGridView1.Item("Column宽窄带", i).Value() = Column宽窄带.Items((Channel_Data_Byte(i * 16 + C_CHAddress + 12) And Bit2) >> 2)
                        DataGridView1.Item("Column扫描添加", i).Value() = Column扫描添加.Items((Channel_Data_Byte(i * 16 + C_CHAddress + 12) And Bit4) >> 4)
                        DataGridView1.Item("Column发射功率", i).Value() = Column发射功率.Items((Channel_Data_Byte(i * 16 + C_CHAddress + 12) And Bit5) >> 5)
                        DataGridView1.Item("ColumnDTMF", i).Value() = ColumnDTMF.Items((Channel_Data_Byte(i * 16 + C_CHAddress + 12) And Bit7) >> 7)
                        DataGridView1.Item("Column倒频", i).Value() = Column倒频.Items((Channel_Data_Byte(i * 16 + C_CHAddress + 13) And Bit5) >> 5)
                        DataGridView1.Item("Column信道别名", i).Value() = Channel_Name(i * 8 + C_CHNameAddress)
                    End If
                Next

                ' Settings block at C_FRAddress - 96: whole bytes hold SelectedIndex values
                ' directly, and bytes +6 to +9 hold bit fields.
                n_addr = C_FRAddress - 96
                ComboBox自动关机.SelectedIndex = Channel_Data_Byte(n_addr)
                ComboBox静噪等级.SelectedIndex = Channel_Data_Byte(n_addr + 1)
                ComboBox声控增益.SelectedIndex = Channel_Data_Byte(n_addr + 2)
                ComboBox超时禁发.SelectedIndex = Channel_Data_Byte(n_addr + 3)
                ComboBox声控延时.SelectedIndex = Channel_Data_Byte(n_addr + 4)
                ComboBox优先信道.SelectedIndex = Channel_Data_Byte(n_addr + 5)
                ComboBox消除尾音.SelectedIndex = Channel_Data_Byte(n_addr + 6) And (Bit0 Or Bit1)
                ComboBoxPTTID发射.SelectedIndex = (Channel_Data_Byte(n_addr + 6) And (Bit2 Or Bit3)) >> 2
                ' And with one Bit constant leaves either 0 or that bit's value, and the implicit
                ' conversion to Boolean turns any nonzero value into True. The lines below that
                ' shift first get the same result.
                CheckBox侧音.Checked = Channel_Data_Byte(n_addr + 6) And Bit4
                CheckBox按键音.Checked = Channel_Data_Byte(n_addr + 7) And Bit0
                CheckBox省电.Checked = Channel_Data_Byte(n_addr + 7) And Bit1
                ComboBox紧急呼叫开关.SelectedIndex = (Channel_Data_Byte(n_addr + 7) And (Bit6 Or Bit7)) >> 6
                ComboBox扫描模式.SelectedIndex = Channel_Data_Byte(n_addr + 8) And (Bit0 Or Bit1)
                CheckBox收音机自动切换.Checked = (Channel_Data_Byte(n_addr + 8) And Bit2) >> 2
                ComboBox键盘锁.SelectedIndex = (Channel_Data_Byte(n_addr + 8) And Bit3) >> 3
                CheckBox显示信道别名.Checked = (Channel_Data_Byte(n_addr + 8) And Bit4) >> 4
                CheckBox显示PTTID.Checked = Channel_Data_Byte(n_addr + 8) And Bit5
                CheckBox键锁定.Checked = Channel_Data_Byte(n_addr + 8) And Bit6
                CheckBox扩频.Checked = Channel_Data_Byte(n_addr + 8) And Bit7
                ComboBox背光灯.SelectedIndex = Channel_Data_Byte(n_addr + 9) And (Bit0 Or Bit1)
                ComboBox工作模式.SelectedIndex = (Channel_Data_Byte(n_addr + 9) And (Bit2 Or Bit3)) >> 2

                CheckBox启用收音机.Checked = (Channel_Data_Byte(n_addr + 9) And Bit7) >> 7

                ComboBoxCall铃.SelectedIndex = Channel_Data_Byte(n_addr + 10)
                ComboBox发射结束音.SelectedIndex = Channel_Data_Byte(n_addr + 11)
                ComboBox紧急信道.SelectedIndex = Channel_Data_Byte(n_addr + 12)
                ComboBox步进频率.SelectedIndex = Channel_Data_Byte(n_addr + 13)
                ComboBox背光灯模式.SelectedIndex = Channel_Data_Byte(n_addr + 15)
                ' Five delay bytes at 3267..3271 are shown multiplied by 10, so a stored 5 appears
                ' as "50".
                n_addr = 3267
                ComboBox预载波时间.Text = Channel_Data_Byte(n_addr) * 10
                ComboBox首位DTMF码延时.Text = Channel_Data_Byte(n_addr + 1) * 10
                ComboBox特殊码延时.Text = Channel_Data_Byte(n_addr + 2) * 10
                ComboBox数码间隔时间.Text = Channel_Data_Byte(n_addr + 3) * 10
                ComboBox数码延时时间.Text = Channel_Data_Byte(n_addr + 4) * 10

                ' First power-on text at 3104: six bytes, each an index into ASCII_TAB. A byte
                ' above UBound(ASCII_TAB), such as an erased FF, adds nothing, so the box can end
                ' up shorter than six characters.
                n_addr = 3200 - 6 * 16
                TextBox开机显示2.Text = ""
                For n = 0 To 5 Step 1
                    If Channel_Data_Byte(n + n_addr) > UBound(ASCII_TAB) Then
                        TextBox开机显示2.Text() += ""
                    Else
                        TextBox开机显示2.Text() += ASCII_TAB(Channel_Data_Byte(n + n_addr))
                    End If
                Next
                ' Second power-on text at 3112, decoded the same way.
                n_addr = 3200 - 88
                TextBox开机显示1.Text = ""
                For n = 0 To 5 Step 1
                    If Channel_Data_Byte(n + n_addr) > UBound(ASCII_TAB) Then
                        TextBox开机显示1.Text() += ""
                    Else
                        TextBox开机显示1.Text() += ASCII_TAB(Channel_Data_Byte(n + n_addr))
                    End If
                Next

                ' PTT ID at 3152: up to 16 indexes into DTMF_Disp_TBL. The first FF ends the code,
                ' and bytes above the table's bound are skipped without ending it.
                n_addr = 3200 - 6 * 8
                TextBoxPTTID.Text = ""
                For n = 0 To 15 Step 1
                    If Channel_Data_Byte(n + n_addr) = &HFF Then
                        Exit For
                    Else
                        If Channel_Data_Byte(n + n_addr) > UBound(DTMF_Disp_TBL) Then
                            TextBoxPTTID.Text() += ""
                        Else
                            TextBoxPTTID.Text() += DTMF_Disp_TBL(Channel_Data_Byte(n + n_addr))
                        End If
                    End If
                Next

                ' Serial number at 40..47. Each FF becomes a space (&H20), and RTrim then drops
                ' trailing spaces, so the FF padding from Bytes_Write disappears: "AB12" stored as
                ' 41 42 31 32 FF FF FF FF reads back as "AB12".
                n_addr = 40
                ReDim serial_no(7)
                For n = 0 To 7 Step 1
                    serial_no(n) = Channel_Data_Byte(n + n_addr)
                    If serial_no(n) = &HFF Then
                        serial_no(n) = &H20
                    End If
                Next
                TextBox电子串号.Text = RTrim(System.Text.Encoding.Default.GetChars(serial_no))

                '频段模式
                n_addr = 3200 + 160
                ' Band count and band number sit at 3360 and 3361 as SelectedIndex values.
                ComboBox频段数.SelectedIndex = Channel_Data_Byte(n_addr)
                ComboBox频段号.SelectedIndex = Channel_Data_Byte(n_addr + 1)

                ' Each band password is three bytes shown as two hex digits per byte, with
                ' BitConverter's dashes removed. Bytes 12 34 56 at 3365..3367 become "123456". The
                ' second password is at 3369..3371.
                n_addr = 3200 + 164
                pass_hex = System.BitConverter.ToString(Channel_Data_Byte, n_addr + 1, 3)
                pass_hex = pass_hex.Replace("-", "")
                TextBox频段1密码.Text = pass_hex

                pass_hex = System.BitConverter.ToString(Channel_Data_Byte, n_addr + 5, 3)
                pass_hex = pass_hex.Replace("-", "")
                TextBox频段2密码.Text = pass_hex

                ' The first three characters of each band frequency; a band whose frequency is
                ' erased or out of range leaves its box empty.
                Try
                    TextBox频段频率1.Text = Mid(Channel_Freq(C_I2C_ADD_CHDATA_BandNo1), 1, 3)
                    TextBox频段2频率.Text = Mid(Channel_Freq(C_I2C_ADD_CHDATA_BandNo2), 1, 3)
                Catch ex As Exception
                End Try
            Else
                ' Password branch: only three bytes from C_ParrwordAddress are copied into the
                ' eight-byte array before it is decoded with Encoding.Default.
                n_addr = C_ParrwordAddress
                ReDim nchar8(7)
                For n = 0 To 2 Step 1
                    nchar8(n) = Channel_Data_Byte(n + n_addr)
                Next

                TextBox显示写频密码.Text = System.Text.Encoding.Default.GetChars(nchar8)
            End If
        Else
            ' Calibration branch. The maximum of the frequency range is at 128 and the minimum at
            ' 132, the same order that Range_Spread_Write uses.
            n_addr = &H80
            TextBoxMaxFreqRang.Text = Channel_Freq(n_addr)
            TextBoxMinFreqRang.Text = Channel_Freq(n_addr + 4)

            ' Seven voltage bytes at 176..182, shown as plain numbers.
            n_addr = &HB0
            TextBox待机低压.Text = Channel_Data_Byte(n_addr)
            TextBox待机1级.Text = Channel_Data_Byte(n_addr + 1)
            TextBox待机2级.Text = Channel_Data_Byte(n_addr + 2)
            TextBox发射低压.Text = Channel_Data_Byte(n_addr + 3)
            TextBox发射1级.Text = Channel_Data_Byte(n_addr + 4)
            TextBox发射2级.Text = Channel_Data_Byte(n_addr + 5)
            TextBox发射最高电压.Text = Channel_Data_Byte(n_addr + 6)

            ' Three big-endian 16-bit frequencies at 608..613, each high byte times 256 plus low
            ' byte: bytes 01 90 give 400.
            n_addr = &H260
            TextBox低频率.Text = Channel_Data_Byte(n_addr) * 256 + Channel_Data_Byte(n_addr + 1)
            TextBox中频率.Text = Channel_Data_Byte(n_addr + 2) * 256 + Channel_Data_Byte(n_addr + 3)
            TextBox高频率.Text = Channel_Data_Byte(n_addr + 4) * 256 + Channel_Data_Byte(n_addr + 5)

            ' Power bytes follow the frequencies as one contiguous run: high power at 614..616,
            ' middle at 617..619, low at 620..622. The crystal byte is at 624, and 623 is not used
            ' here.
            TextBox低频率高功率.Text = Channel_Data_Byte(n_addr + 6)
            TextBox中频率高功率.Text = Channel_Data_Byte(n_addr + 7)
            TextBox高频率高功率.Text = Channel_Data_Byte(n_addr + 8)

            n_addr = 617
            TextBox低频率中功率.Text = Channel_Data_Byte(n_addr)
            TextBox中频率中功率.Text = Channel_Data_Byte(n_addr + 1)
            TextBox高频率中功率.Text = Channel_Data_Byte(n_addr + 2)

            n_addr = 620
            TextBox低频率低功率.Text = Channel_Data_Byte(n_addr)
            TextBox中频率低功率.Text = Channel_Data_Byte(n_addr + 1)
            TextBox高频率低功率.Text = Channel_Data_Byte(n_addr + 2)
            n_addr = 624
            TextBox晶体偏差.Text = Channel_Data_Byte(n_addr)

            ' Register words from 640: slot s keeps its high byte at 640 + s + 1 and its low byte
            ' at 640 + s + 2. Reg_Write uses the same rule.
            n_addr = 640

            n_i = Channel_Data_Byte(n_addr + 12 + 1)
            n_i = n_i << 8
            n_i = n_i Or Channel_Data_Byte(n_addr + 12 + 1 + 1)
            ' Slot 12 holds two fields: bits 6-10 and bits 11-14. For example, the word 0x2A40
            ' gives 9 and 5.
            NumericUpDown_pga_gain.Value = (n_i >> 6) And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4)
            NumericUpDown_pow_gain.Value = (n_i >> 11) And 15

            n_i = Channel_Data_Byte(n_addr + 32 + 1)
            n_i = n_i << 8
            n_i = n_i Or Channel_Data_Byte(n_addr + 32 + 1 + 1)
            ' Slot 32: only the low byte of the word is shown.
            NumericUpDown_40H.Value = n_i And &HFF

            n_i = Channel_Data_Byte(n_addr + 36 + 1)
            n_i = n_i << 8
            n_i = n_i Or Channel_Data_Byte(n_addr + 36 + 1 + 1)
            ' Slot 36 holds a flag in bit 14, a seven-bit field in bits 0-6 and another in bits
            ' 7-13. Bit 15 is not shown.
            If n_i And &H4000 Then
                CheckBox_41H_14BIT.Checked = True
            Else
                CheckBox_41H_14BIT.Checked = False
            End If
            NumericUpDown_voice_gain_tx.Value = (n_i) And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)
            NumericUpDown_voice_gain_rx.Value = (n_i >> 7) And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)

            n_i = Channel_Data_Byte(n_addr + 40 + 1)
            n_i = n_i << 8
            n_i = n_i Or Channel_Data_Byte(n_addr + 40 + 1 + 1)
            ' Slot 40: only bits 8-11 are shown. For example, the word 0x1234 gives 2.
            NumericUpDown_gain_tx.Value = (n_i >> 8) And 15

            ' Wide block at 864, using the same slot rule: slot s is read from 864 + s + 1 and 864
            ' + s + 2.
            n_addr = 864
            n = Channel_Data_Byte(n_addr + 1 + 12)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 12)
            ' Mask &HFC0 selects bits 6-11, so this field runs from 0 to 63.
            NumericUpDown_w_agc_target_pwr.Value = (n And &HFC0) >> 6

            n = Channel_Data_Byte(n_addr + 1 + 16)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 16)
            NumericUpDown_w_agc_thd.Value = n And 31

            n = Channel_Data_Byte(n_addr + 1 + 20)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 20)
            ' n holds at most 16 bits, so the FFFF half of the mask never matches anything and
            ' only bit 10 (&H400) is tested, the same bit that Noise_Write writes.
            If n And &HFFFF0400 Then
                CheckBoxsq_fm_modu_w.Checked = True
            Else
                CheckBoxsq_fm_modu_w.Checked = False
            End If

            n = Channel_Data_Byte(n_addr + 1 + 24)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 24)
            ' Slots 24, 28, 40 and 44 each hold two seven-bit fields: bits 0-6 for the low box and
            ' bits 7-13 for the high box.
            NumericUpDownpkdet_th_l_w.Value = n And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)
            NumericUpDownpkdet_th_h_w.Value = (n >> 7) And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)

            n = Channel_Data_Byte(n_addr + 1 + 28)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 28)
            NumericUpDownrssi3_th_l_w.Value = n And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)
            NumericUpDownrssi3_th_h_w.Value = (n >> 7) And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)

            n = Channel_Data_Byte(n_addr + 1 + 32)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 32)
            ' As above, only bit 5 (&H20) can match.
            If n And &HFFFF0020 Then
                CheckBoxsq_pkdet_w.Checked = True
            Else
                CheckBoxsq_pkdet_w.Checked = False
            End If

            n = Channel_Data_Byte(n_addr + 1 + 36)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 36)
            ' The opening threshold takes every bit from 7 up, nine bits in all, and the closing
            ' threshold takes bits 0-6. For example, 0x1A05 shows 52 and 5.
            TextBox宽带噪声开启阀值.Text = (n >> 7)
            TextBox宽带关闭阀值.Text = n And &H7F

            n = Channel_Data_Byte(n_addr + 1 + 40)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 40)
            NumericUpDownnnoise2_th_l_w.Value = n And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)
            NumericUpDownnoise2_th_h_w.Value = (n >> 7) And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)

            n = Channel_Data_Byte(n_addr + 1 + 44)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 44)
            NumericUpDownwnmodu_th_l_w.Value = n And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)
            NumericUpDownmodu_th_h_w.Value = (n >> 7) And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)


            ' Narrow block at 944, with the same slot offsets and fields as the wide block.
            n_addr = 864 + 80
            n = Channel_Data_Byte(n_addr + 1 + 12)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 12)
            NumericUpDown_n_agc_target_pwr.Value = (n And &HFC0) >> 6

            n = Channel_Data_Byte(n_addr + 1 + 16)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 16)
            NumericUpDown_n_agc_thd.Value = n And 31

            n = Channel_Data_Byte(n_addr + 1 + 20)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 20)
            If n And &HFFFF0400 Then
                CheckBoxsq_fm_modu_n.Checked = True
            Else
                CheckBoxsq_fm_modu_n.Checked = False
            End If

            n = Channel_Data_Byte(n_addr + 1 + 24)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 24)
            NumericUpDownpkdet_th_l_n.Value = n And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)
            NumericUpDownpkdet_th_h_n.Value = (n >> 7) And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)

            n = Channel_Data_Byte(n_addr + 1 + 28)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 28)
            NumericUpDownrssi3_th_l_n.Value = n And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)
            NumericUpDownrssi3_th_h_n.Value = (n >> 7) And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)

            n = Channel_Data_Byte(n_addr + 1 + 32)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 32)
            If n And &HFFFF0020 Then
                CheckBoxsq_pkdet_n.Checked = True
            Else
                CheckBoxsq_pkdet_n.Checked = False
            End If

            n = Channel_Data_Byte(n_addr + 1 + 36)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 36)
            TextBox窄带开启阀值.Text = (n >> 7)
            TextBox窄带关闭阀值.Text = n And &H7F

            n = Channel_Data_Byte(n_addr + 1 + 40)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 40)
            NumericUpDownnnoise2_th_l_n.Value = n And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)
            NumericUpDownnoise2_th_h_n.Value = (n >> 7) And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)

            n = Channel_Data_Byte(n_addr + 1 + 44)
            n = n << 8 Or Channel_Data_Byte(n_addr + 2 + 44)
            NumericUpDownwnmodu_th_l_n.Value = n And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)
            NumericUpDownmodu_th_h_n.Value = (n >> 7) And (Bit0 Or Bit1 Or Bit2 Or Bit3 Or Bit4 Or Bit5 Or Bit6)

            n_addr = 1024 + 32
            ' Squelch levels 1 and 9 are stored at 1057 and 1065 as 137 minus the shown value, so
            ' a stored 100 shows 37.
            TextBox调试静噪等级1级.Text = 137 - Channel_Data_Byte(n_addr + 1)
            TextBox调试静噪等级9级.Text = 137 - Channel_Data_Byte(n_addr + 9)
            '----------------
            n_addr = 1024 + 96
            ' VOX levels 1 and 9 are at 1120 and 1128.
            TextBox调试VOX等级1级.Text = Channel_Data_Byte(n_addr + 0)
            TextBox调试VOX等级9级.Text = Channel_Data_Byte(n_addr + 8)
            n_addr = 1024 + 112
            ' This line depends on the level-1 box filled just above, so that line has to run
            ' first. With level 1 at 40 and a stored 5, the box shows 35.
            TextBoxVOX关闭阀值.Text = CDbl(TextBox调试VOX等级1级.Text) - Channel_Data_Byte(n_addr + 0)
            '-----------
            n_addr = 1024 + 128
            ' Wide deviation bytes at 1152..1158 and narrow ones at 1168..1174, shown as plain
            ' numbers.
            TextBox宽频偏.Text = Channel_Data_Byte(n_addr + 0)
            TextBox宽CTC频偏.Text = Channel_Data_Byte(n_addr + 1)
            TextBox宽DCS频偏.Text = Channel_Data_Byte(n_addr + 2)
            TextBox宽DTMF幅度.Text = Channel_Data_Byte(n_addr + 3)
            TextBox宽1750幅度.Text = Channel_Data_Byte(n_addr + 4)
            TextBox宽4095MHZ频偏.Text = Channel_Data_Byte(n_addr + 5)
            TextBox宽4550MHZ频偏.Text = Channel_Data_Byte(n_addr + 6)
            n_addr = 1024 + 144
            TextBox窄频偏.Text = Channel_Data_Byte(n_addr + 0)
            TextBox窄CTC频偏.Text = Channel_Data_Byte(n_addr + 1)
            TextBox窄DCS频偏.Text = Channel_Data_Byte(n_addr + 2)
            TextBox窄DTMF幅度.Text = Channel_Data_Byte(n_addr + 3)
            TextBox窄1750幅度.Text = Channel_Data_Byte(n_addr + 4)
            TextBox窄4095MHZ频偏.Text = Channel_Data_Byte(n_addr + 5)
            TextBox窄4550MHZ频偏.Text = Channel_Data_Byte(n_addr + 6)
            '-----------
            n_addr = 1024 + 160
            ' Fifteen bytes at 1184..1198, five groups of three taken in the order 正常, 特1, 特2. The
            ' narrow set follows at 1200..1214.
            NumericUpDown_正常_DEV_1_W.Value = Channel_Data_Byte(n_addr + 0)
            NumericUpDown_特1_DEV_1_W.Value = Channel_Data_Byte(n_addr + 1)
            NumericUpDown_特2_DEV_1_W.Value = Channel_Data_Byte(n_addr + 2)
            NumericUpDown_正常_DEV_2_W.Value = Channel_Data_Byte(n_addr + 3)
            NumericUpDown_特1_DEV_2_W.Value = Channel_Data_Byte(n_addr + 4)
            NumericUpDown_特2_DEV_2_W.Value = Channel_Data_Byte(n_addr + 5)
            NumericUpDown_正常_DEV_3_W.Value = Channel_Data_Byte(n_addr + 6)
            NumericUpDown_特1_DEV_3_W.Value = Channel_Data_Byte(n_addr + 7)
            NumericUpDown_特2_DEV_3_W.Value = Channel_Data_Byte(n_addr + 8)
            NumericUpDown_正常_DEV_4_W.Value = Channel_Data_Byte(n_addr + 9)
            NumericUpDown_特1_DEV_4_W.Value = Channel_Data_Byte(n_addr + 10)
            NumericUpDown_特2_DEV_4_W.Value = Channel_Data_Byte(n_addr + 11)
            NumericUpDown_正常_DEV_5_W.Value = Channel_Data_Byte(n_addr + 12)
            NumericUpDown_特1_DEV_5_W.Value = Channel_Data_Byte(n_addr + 13)
            NumericUpDown_特2_DEV_5_W.Value = Channel_Data_Byte(n_addr + 14)

            n_addr = 1024 + 176
            NumericUpDown_正常_DEV_1_N.Value = Channel_Data_Byte(n_addr + 0)
            NumericUpDown_特1_DEV_1_N.Value = Channel_Data_Byte(n_addr + 1)
            NumericUpDown_特2_DEV_1_N.Value = Channel_Data_Byte(n_addr + 2)
            NumericUpDown_正常_DEV_2_N.Value = Channel_Data_Byte(n_addr + 3)
            NumericUpDown_特1_DEV_2_N.Value = Channel_Data_Byte(n_addr + 4)
            NumericUpDown_特2_DEV_2_N.Value = Channel_Data_Byte(n_addr + 5)
            NumericUpDown_正常_DEV_3_N.Value = Channel_Data_Byte(n_addr + 6)
            NumericUpDown_特1_DEV_3_N.Value = Channel_Data_Byte(n_addr + 7)
            NumericUpDown_特2_DEV_3_N.Value = Channel_Data_Byte(n_addr + 8)
            NumericUpDown_正常_DEV_4_N.Value = Channel_Data_Byte(n_addr + 9)
            NumericUpDown_特1_DEV_4_N.Value = Channel_Data_Byte(n_addr + 10)
            NumericUpDown_特2_DEV_4_N.Value = Channel_Data_Byte(n_addr + 11)
            NumericUpDown_正常_DEV_5_N.Value = Channel_Data_Byte(n_addr + 12)
            NumericUpDown_特1_DEV_5_N.Value = Channel_Data_Byte(n_addr + 13)
            NumericUpDown_特2_DEV_5_N.Value = Channel_Data_Byte(n_addr + 14)

            ' Eight 16-byte squelch tables from 1280. Only the level-1 and level-9 bytes, at +1
            ' and +9 of each table, are shown.
            n_addr = 1024 + 256
            NumericUpDown_SQL1_49H_OPEN.Value = Channel_Data_Byte(n_addr + 0 + 1)
            NumericUpDown_SQL9_49H_OPEN.Value = Channel_Data_Byte(n_addr + 0 + 9)
            NumericUpDown_SQL1_49H_SHUT.Value = Channel_Data_Byte(n_addr + 16 + 1)
            NumericUpDown_SQL9_49H_SHUT.Value = Channel_Data_Byte(n_addr + 16 + 9)
            NumericUpDown_SQL1_NOISE_OPEN.Value = Channel_Data_Byte(n_addr + 32 + 1)
            NumericUpDown_SQL9_NOISE_OPEN.Value = Channel_Data_Byte(n_addr + 32 + 9)
            NumericUpDown_SQL1_NOISE_SHUT.Value = Channel_Data_Byte(n_addr + 48 + 1)
            NumericUpDown_SQL9_NOISE_SHUT.Value = Channel_Data_Byte(n_addr + 48 + 9)

            NumericUpDown_SQL1_49H_OPEN_N.Value = Channel_Data_Byte(n_addr + 64 + 1)
            NumericUpDown_SQL9_49H_OPEN_N.Value = Channel_Data_Byte(n_addr + 64 + 9)
            NumericUpDown_SQL1_49H_SHUT_N.Value = Channel_Data_Byte(n_addr + 80 + 1)
            NumericUpDown_SQL9_49H_SHUT_N.Value = Channel_Data_Byte(n_addr + 80 + 9)
            NumericUpDown_SQL1_NOISE_OPEN_N.Value = Channel_Data_Byte(n_addr + 96 + 1)
            NumericUpDown_SQL9_NOISE_OPEN_N.Value = Channel_Data_Byte(n_addr + 96 + 9)
            NumericUpDown_SQL1_NOISE_SHUT_N.Value = Channel_Data_Byte(n_addr + 112 + 1)
            NumericUpDown_SQL9_NOISE_SHUT_N.Value = Channel_Data_Byte(n_addr + 112 + 9)

            ' One six-byte entry per DataGridView2 row from 1408: a big-endian frequency, then
            ' four Items indexes. Row 2, for example, starts at 1420. The grid's RowCount decides
            ' how many entries are read.
            For n = 0 To DataGridView2.RowCount - 1 Step 1
                DataGridView2.Item("Column1_Freq", n).Value() = Channel_Data_Byte(n_addr + 128 + n * 6 + 0) * 256 + Channel_Data_Byte(n_addr + 128 + n * 6 + 1)
                DataGridView2.Item("Column1_W_RSSI", n).Value() = Column1_W_RSSI.Items(Channel_Data_Byte(n_addr + 128 + n * 6 + 2))
                DataGridView2.Item("Column1_W_NOISE", n).Value() = Column1_W_NOISE.Items(Channel_Data_Byte(n_addr + 128 + n * 6 + 3))
                DataGridView2.Item("Column1_N_RSSI", n).Value() = Column1_N_RSSI.Items(Channel_Data_Byte(n_addr + 128 + n * 6 + 4))
                DataGridView2.Item("Column1_N_NOISE", n).Value() = Column1_N_NOISE.Items(Channel_Data_Byte(n_addr + 128 + n * 6 + 5))

            Next

            ' Two spread bands: minimum and maximum of the first at 3236 and 3240, of the second
            ' at 3244 and 3248.
            n_addr = 3200 + 36

            TextBoxSpread_MinBrand_1.Text = Channel_Freq(n_addr)
            TextBoxSpread_MaxBrand_1.Text = Channel_Freq(n_addr + 4)

            n_addr = 3200 + 44

            TextBoxSpread_MinBrand_2.Text = Channel_Freq(n_addr)
            TextBoxSpread_MaxBrand_2.Text = Channel_Freq(n_addr + 4)

            n_addr = 3200 + 54
            ' Bit 0 of 3254 maps directly to its check box. Bit 1 is inverted: set means
            ' CheckBox_FRShield is clear.
            CheckBoxChangeSTEPEn.Checked = Channel_Data_Byte(n_addr) And Bit0
            If Channel_Data_Byte(n_addr) And Bit1 Then
                CheckBox_FRShield.Checked = False
            Else
                CheckBox_FRShield.Checked = True
            End If
            n_addr = 3200 + 55
            ' F_Type_Mode is cleared, as when a file is opened, so the mode's presets do not
            ' overwrite the range and spread values just read.
            F_Type_Mode = False
            ComboBoxSpread_Type_Mode.SelectedIndex = Channel_Data_Byte(n_addr)
            F_Type_Mode = True
        End If
    End Sub

    ''' <summary>
    ''' Fills Channel_Data_Byte from the form before a write: the inverse of Channel_Data_Read,
    ''' with the same three branches. Bits the read does not show keep their old value, except in
    ''' channel records, which are rebuilt whole.
    ''' </summary>
    Public Sub Channel_Data_Write()
        Dim n_addr As Integer
        Dim n As Integer
        Dim i As Integer
        Dim scan As Integer
        Dim rx As Double
        Dim tx As Double
        Dim s As String

        ' Mirrors the read's branches. In the user branch, channel records are rebuilt whole,
        ' while settings bytes are merged through Bits_Write so that bits outside each mask
        ' survive.
        If F_Debugging = False Then
            If F_WriteParrword = False Then
                ' The VFO record at 3376, laid out like a channel record; its offset is at 3256. Val
                ' gives 0 for an empty box.
                Channel_Freq_Write(C_FRAddress, Val(TextBox接收频率.Text))
                Channel_Freq_Write(C_FRAddress + 4, Val(TextBox发射频率.Text))
                CTCSS_DCS_Freq_Write(C_FRAddress + 8, ComboBox亚音频解码.Text)
                CTCSS_DCS_Freq_Write(C_FRAddress + 10, ComboBox亚音频编码.Text)
                ' CH_Flag_Write rebuilds both flag bytes from scratch, so bits 3 and 6 of +12 and
                ' the unshown bits of +13 become 0 here.
                CH_Flag_Write(C_FRAddress, ComboBox繁忙禁发.SelectedIndex, ComboBox宽窄带.SelectedIndex, ComboBox扫描添加.SelectedIndex,
                              ComboBox发射功率.SelectedIndex, ComboBoxDTMF.SelectedIndex, ComboBox倒频.SelectedIndex, ComboBox差频方向.SelectedIndex)
                SFT_Freq_Write(C_OFFSETAddress, Val(TextBox差频值.Text))

                ' A channel without a receive frequency is erased: record and name all FF, in-use
                ' and scan-add bits cleared. Val gives 0 for an empty transmit cell, read back as "".
                For i = 0 To CHSUM - 1 Step 1
                    n_addr = i * 16 + C_CHAddress
                    ' The scan index is taken before the empty test, so the scan table is updated
                    ' for erased rows as well as for filled ones.
                    scan = Column扫描添加.Items.IndexOf(DataGridView1.Item("Column扫描添加", i).Value())
                    If "" = DataGridView1.Item("Column接收频率", i).Value() Then
                        For n = 0 To 15 Step 1
                            Channel_Data_Byte(n_addr + n) = &HFF
                        Next
                        For n = 0 To 7 Step 1
                            Channel_Data_Byte(i * 8 + C_CHNameAddress + n) = &HFF
                        Next
                        CHStatus_Write(i, "删除", C_CHSaveTabAddress)
                    Else
                        ' Val reads the leading number of the cell's text and gives 0 when the
                        ' text does not start with one.
                        rx = Val(DataGridView1.Item("Column接收频率", i).Value())
                        tx = Val(DataGridView1.Item("Column发射频率", i).Value())
                        Channel_Freq_Write(n_addr, rx)
                        Channel_Freq_Write(n_addr + 4, tx)
                        CTCSS_DCS_Freq_Write(n_addr + 8, DataGridView1.Item("Column亚音频解码", i).Value())
                        CTCSS_DCS_Freq_Write(n_addr + 10, DataGridView1.Item("Column亚音频编码", i).Value())
                        ' The offset direction is not taken from a grid column; Get_SFT_Flag
                        ' derives it from the receive and transmit frequencies.
                        CH_Flag_Write(n_addr, Column繁忙禁发.Items.IndexOf(DataGridView1.Item("Column繁忙禁发", i).Value()),
                                      Column宽窄带.Items.IndexOf(DataGridView1.Item("Column宽窄带", i).Value()),
                                      scan,
                                      Column发射功率.Items.IndexOf(DataGridView1.Item("Column发射功率", i).Value()),
                                      ColumnDTMF.Items.IndexOf(DataGridView1.Item("ColumnDTMF", i).Value()),
                                      Column倒频.Items.IndexOf(DataGridView1.Item("Column倒频", i).Value()), Get_SFT_Flag(rx, tx))
                        ' Bytes 14 and 15 of every written record are set to FF.
                        Channel_Data_Byte(n_addr + 14) = &HFF
                        Channel_Data_Byte(n_addr + 15) = &HFF
                        ' Six name characters, then two FF bytes.
                        Text6_Write(i * 8 + C_CHNameAddress, DataGridView1.Item("Column信道别名", i).Value())
                        Channel_Data_Byte(i * 8 + C_CHNameAddress + 6) = &HFF
                        Channel_Data_Byte(i * 8 + C_CHNameAddress + 7) = &HFF
                        CHStatus_Write(i, "添加", C_CHSaveTabAddress)
                    End If
                    ' Index 1 adds the channel to the scan list; 0, or -1 for an empty row, removes it.
                    If scan = 1 Then
                        CHStatus_Write(i, "添加", C_CHScanAddTabAddress)
                    Else
                        CHStatus_Write(i, "删除", C_CHScanAddTabAddress)
                    End If
                Next

                n_addr = C_FRAddress - 96
                ' Settings bytes 3280..3295 with the read's masks; offset 14 is left alone.
                Channel_Data_Byte(n_addr) = ComboBox自动关机.SelectedIndex
                Channel_Data_Byte(n_addr + 1) = ComboBox静噪等级.SelectedIndex
                Channel_Data_Byte(n_addr + 2) = ComboBox声控增益.SelectedIndex
                Channel_Data_Byte(n_addr + 3) = ComboBox超时禁发.SelectedIndex
                Channel_Data_Byte(n_addr + 4) = ComboBox声控延时.SelectedIndex
                Channel_Data_Byte(n_addr + 5) = ComboBox优先信道.SelectedIndex
                ' For example, with the old byte 0xE5 and values 1, 1 and unchecked, the value is
                ' 5, and (0xE5 And Not &H1F) Or 5 gives 0xE5 back. Bits 5-7 are always kept.
                Bits_Write(n_addr + 6, &H1F, ComboBox消除尾音.SelectedIndex Or ComboBoxPTTID发射.SelectedIndex << 2 Or
                           If(CheckBox侧音.Checked, Bit4, 0))
                ' Mask &HC3 covers bits 0, 1, 6 and 7; bits 2-5 keep their old value.
                Bits_Write(n_addr + 7, &HC3, If(CheckBox按键音.Checked, Bit0, 0) Or If(CheckBox省电.Checked, Bit1, 0) Or
                           ComboBox紧急呼叫开关.SelectedIndex << 6)
                Bits_Write(n_addr + 8, &HFF, ComboBox扫描模式.SelectedIndex Or If(CheckBox收音机自动切换.Checked, Bit2, 0) Or
                           ComboBox键盘锁.SelectedIndex << 3 Or If(CheckBox显示信道别名.Checked, Bit4, 0) Or
                           If(CheckBox显示PTTID.Checked, Bit5, 0) Or If(CheckBox键锁定.Checked, Bit6, 0) Or If(CheckBox扩频.Checked, Bit7, 0))
                ' Mask &H8F covers bits 0-3 and 7; bits 4-6 keep their old value.
                Bits_Write(n_addr + 9, &H8F, ComboBox背光灯.SelectedIndex Or ComboBox工作模式.SelectedIndex << 2 Or
                           If(CheckBox启用收音机.Checked, Bit7, 0))
                Channel_Data_Byte(n_addr + 10) = ComboBoxCall铃.SelectedIndex
                Channel_Data_Byte(n_addr + 11) = ComboBox发射结束音.SelectedIndex
                Channel_Data_Byte(n_addr + 12) = ComboBox紧急信道.SelectedIndex
                Channel_Data_Byte(n_addr + 13) = ComboBox步进频率.SelectedIndex
                Channel_Data_Byte(n_addr + 15) = ComboBox背光灯模式.SelectedIndex
                n_addr = 3267
                ' The five delays are stored in units of 10.
                Channel_Data_Byte(n_addr) = CByte(ComboBox预载波时间.Text / 10)
                Channel_Data_Byte(n_addr + 1) = CByte(ComboBox首位DTMF码延时.Text / 10)
                Channel_Data_Byte(n_addr + 2) = CByte(ComboBox特殊码延时.Text / 10)
                Channel_Data_Byte(n_addr + 3) = CByte(ComboBox数码间隔时间.Text / 10)
                Channel_Data_Byte(n_addr + 4) = CByte(ComboBox数码延时时间.Text / 10)

                ' Power-on texts: second line at 3104, first line at 3112.
                Text6_Write(3200 - 6 * 16, TextBox开机显示2.Text)
                Text6_Write(3200 - 88, TextBox开机显示1.Text)

                ' PTT ID: up to 16 DTMF codes from 3152, the rest FF.
                n_addr = 3200 - 6 * 8
                ' UCase makes lowercase letters map like uppercase ones. Each character goes to
                ' GetDTMFNum by its code, and characters beyond the sixteenth are dropped.
                s = UCase(TextBoxPTTID.Text)
                For n = 0 To 15 Step 1
                    If n < Len(s) Then
                        Channel_Data_Byte(n + n_addr) = GetDTMFNum(Asc(Mid(s, n + 1, 1)))
                    Else
                        Channel_Data_Byte(n + n_addr) = &HFF
                    End If
                Next

                ' FF padding is what the read turns back into trimmed spaces, so a short serial
                ' number round-trips unchanged.
                Bytes_Write(40, 8, TextBox电子串号.Text)

                '频段模式
                n_addr = 3200 + 160
                Channel_Data_Byte(n_addr) = ComboBox频段数.SelectedIndex
                Channel_Data_Byte(n_addr + 1) = ComboBox频段号.SelectedIndex
                ' An empty band box leaves its bytes as they are.
                If TextBox频段1密码.Text <> "" Then IntegerToBcd(n_addr + 4, CInt(TextBox频段1密码.Text))
                If TextBox频段2密码.Text <> "" Then IntegerToBcd(n_addr + 8, CInt(TextBox频段2密码.Text))
                If TextBox频段频率1.Text <> "" Then BandFreqReset(C_I2C_ADD_CHDATA_BandNo1, CDbl(TextBox频段频率1.Text))
                If TextBox频段2频率.Text <> "" Then BandFreqReset(C_I2C_ADD_CHDATA_BandNo2, CDbl(TextBox频段2频率.Text))

                ' Range_Spread_Write runs in the user branch too, so the six range and spread
                ' boxes need numeric text even in a user write; CDbl of an empty box throws.
                Range_Spread_Write()
            Else
                ' Only the new password at 172..174; the rest of 160..175 is sent as it stands.
                Bytes_Write(C_ParrwordAddress, 3, TextBox确认新密码.Text)
            End If
        Else
            ' Calibration branch, following the read's layout from address 128 upward.
            Range_Spread_Write()
            Boxes_Write(&HB0, TextBox待机低压, TextBox待机1级, TextBox待机2级, TextBox发射低压, TextBox发射1级, TextBox发射2级, TextBox发射最高电压)

            ' Power table at 608: three 16-bit frequencies, then high, mid and low power bytes.
            n_addr = &H260
            ' CInt accepts only values up to 65535 that fit the two bytes Word16_Write splits them
            ' into.
            Word16_Write(n_addr, CInt(TextBox低频率.Text))
            Word16_Write(n_addr + 2, CInt(TextBox中频率.Text))
            Word16_Write(n_addr + 4, CInt(TextBox高频率.Text))
            ' Nine boxes fill 614..622 in order, the same contiguous run that the read splits into
            ' three triples.
            Boxes_Write(n_addr + 6, TextBox低频率高功率, TextBox中频率高功率, TextBox高频率高功率, TextBox低频率中功率, TextBox中频率中功率,
                        TextBox高频率中功率, TextBox低频率低功率, TextBox中频率低功率, TextBox高频率低功率)
            ' Byte 623 is not written by this branch.
            Channel_Data_Byte(624) = CByte(TextBox晶体偏差.Text)

            ' Register words from 640; only the bits the read shows change.
            n_addr = 640
            ' With 9 and 5 this writes 0x2A40 into bits 6-14, the word from the read's example.
            ' Bits 0-5 and bit 15 keep their old value.
            Reg_Write(n_addr + 12, &H7FC0, CInt(NumericUpDown_pga_gain.Value) << 6 Or CInt(NumericUpDown_pow_gain.Value) << 11)
            ' Only the low byte of slot 32 changes.
            Reg_Write(n_addr + 32, &HFF, NumericUpDown_40H.Value)
            ' Mask &H7FFF covers the flag and both seven-bit gains; bit 15 is kept.
            Reg_Write(n_addr + 36, &H7FFF, If(CheckBox_41H_14BIT.Checked, &H4000, 0) Or CInt(NumericUpDown_voice_gain_tx.Value) Or
                      CInt(NumericUpDown_voice_gain_rx.Value) << 7)
            ' With the old word 0x1234 and a gain of 7, (0x1234 And Not &HF00) Or &H700 gives
            ' 0x1734.
            Reg_Write(n_addr + 40, &HF00, CInt(NumericUpDown_gain_tx.Value) << 8)
            ' Wide block first, then the narrow block 80 bytes later, each with the same slot
            ' offsets as the read.
            Noise_Write(864, NumericUpDown_w_agc_target_pwr.Value, NumericUpDown_w_agc_thd.Value, CheckBoxsq_fm_modu_w.Checked,
                        NumericUpDownpkdet_th_l_w.Value, NumericUpDownpkdet_th_h_w.Value, NumericUpDownrssi3_th_l_w.Value,
                        NumericUpDownrssi3_th_h_w.Value, CheckBoxsq_pkdet_w.Checked, CInt(TextBox宽带噪声开启阀值.Text),
                        CInt(TextBox宽带关闭阀值.Text), NumericUpDownnnoise2_th_l_w.Value, NumericUpDownnoise2_th_h_w.Value,
                        NumericUpDownwnmodu_th_l_w.Value, NumericUpDownmodu_th_h_w.Value)
            Noise_Write(864 + 80, NumericUpDown_n_agc_target_pwr.Value, NumericUpDown_n_agc_thd.Value, CheckBoxsq_fm_modu_n.Checked,
                        NumericUpDownpkdet_th_l_n.Value, NumericUpDownpkdet_th_h_n.Value, NumericUpDownrssi3_th_l_n.Value,
                        NumericUpDownrssi3_th_h_n.Value, CheckBoxsq_pkdet_n.Checked, CInt(TextBox窄带开启阀值.Text),
                        CInt(TextBox窄带关闭阀值.Text), NumericUpDownnnoise2_th_l_n.Value, NumericUpDownnoise2_th_h_n.Value,
                        NumericUpDownwnmodu_th_l_n.Value, NumericUpDownmodu_th_h_n.Value)

            ' Squelch bytes hold 137 minus the shown value; the VOX off byte at 1136 is level 1
            ' minus the shown threshold.
            Channel_Data_Byte(1024 + 32 + 1) = 137 - CInt(TextBox调试静噪等级1级.Text)
            Channel_Data_Byte(1024 + 32 + 9) = 137 - CInt(TextBox调试静噪等级9级.Text)
            Channel_Data_Byte(1024 + 96) = CByte(TextBox调试VOX等级1级.Text)
            Channel_Data_Byte(1024 + 96 + 8) = CByte(TextBox调试VOX等级9级.Text)
            ' A threshold larger than level 1 makes the difference negative, which a Byte cannot
            ' hold.
            Channel_Data_Byte(1024 + 112) = CInt(TextBox调试VOX等级1级.Text) - CInt(TextBoxVOX关闭阀值.Text)

            ' Seven bytes from 1152 and seven from 1168, in the read's order.
            Boxes_Write(1024 + 128, TextBox宽频偏, TextBox宽CTC频偏, TextBox宽DCS频偏, TextBox宽DTMF幅度, TextBox宽1750幅度,
                        TextBox宽4095MHZ频偏, TextBox宽4550MHZ频偏)
            Boxes_Write(1024 + 144, TextBox窄频偏, TextBox窄CTC频偏, TextBox窄DCS频偏, TextBox窄DTMF幅度, TextBox窄1750幅度,
                        TextBox窄4095MHZ频偏, TextBox窄4550MHZ频偏)
            ' Fifteen NumericUpDown values per set, written to 1184..1198 and 1200..1214 in the
            ' read's order.
            Boxes_Write(1024 + 160, NumericUpDown_正常_DEV_1_W, NumericUpDown_特1_DEV_1_W, NumericUpDown_特2_DEV_1_W,
                        NumericUpDown_正常_DEV_2_W, NumericUpDown_特1_DEV_2_W, NumericUpDown_特2_DEV_2_W,
                        NumericUpDown_正常_DEV_3_W, NumericUpDown_特1_DEV_3_W, NumericUpDown_特2_DEV_3_W,
                        NumericUpDown_正常_DEV_4_W, NumericUpDown_特1_DEV_4_W, NumericUpDown_特2_DEV_4_W,
                        NumericUpDown_正常_DEV_5_W, NumericUpDown_特1_DEV_5_W, NumericUpDown_特2_DEV_5_W)
            Boxes_Write(1024 + 176, NumericUpDown_正常_DEV_1_N, NumericUpDown_特1_DEV_1_N, NumericUpDown_特2_DEV_1_N,
                        NumericUpDown_正常_DEV_2_N, NumericUpDown_特1_DEV_2_N, NumericUpDown_特2_DEV_2_N,
                        NumericUpDown_正常_DEV_3_N, NumericUpDown_特1_DEV_3_N, NumericUpDown_特2_DEV_3_N,
                        NumericUpDown_正常_DEV_4_N, NumericUpDown_特1_DEV_4_N, NumericUpDown_特2_DEV_4_N,
                        NumericUpDown_正常_DEV_5_N, NumericUpDown_特1_DEV_5_N, NumericUpDown_特2_DEV_5_N)

            ' Squelch tables from 1280: calculate_ad puts level 1 at +1 and level 9 at +9.
            n_addr = 1024 + 256
            calculate_ad(n_addr + 0, NumericUpDown_SQL1_49H_OPEN.Value, NumericUpDown_SQL9_49H_OPEN.Value)
            calculate_ad(n_addr + 16, NumericUpDown_SQL1_49H_SHUT.Value, NumericUpDown_SQL9_49H_SHUT.Value)
            calculate_ad(n_addr + 32, NumericUpDown_SQL1_NOISE_OPEN.Value, NumericUpDown_SQL9_NOISE_OPEN.Value)
            calculate_ad(n_addr + 48, NumericUpDown_SQL1_NOISE_SHUT.Value, NumericUpDown_SQL9_NOISE_SHUT.Value)
            calculate_ad(n_addr + 64, NumericUpDown_SQL1_49H_OPEN_N.Value, NumericUpDown_SQL9_49H_OPEN_N.Value)
            calculate_ad(n_addr + 80, NumericUpDown_SQL1_49H_SHUT_N.Value, NumericUpDown_SQL9_49H_SHUT_N.Value)
            calculate_ad(n_addr + 96, NumericUpDown_SQL1_NOISE_OPEN_N.Value, NumericUpDown_SQL9_NOISE_OPEN_N.Value)
            calculate_ad(n_addr + 112, NumericUpDown_SQL1_NOISE_SHUT_N.Value, NumericUpDown_SQL9_NOISE_SHUT_N.Value)

            ' DataGridView2 rows from 1408, 6 bytes each: 16-bit frequency, then four Items indexes.
            For n = 0 To DataGridView2.RowCount - 1 Step 1
                ' IndexOf returns -1 for a value that is not in Items, which a Byte cannot hold.
                ' Each cell therefore has to show one of its column's items.
                Word16_Write(n_addr + 128 + n * 6, CInt(DataGridView2.Item("Column1_Freq", n).Value()))
                Channel_Data_Byte(n_addr + 128 + n * 6 + 2) = Column1_W_RSSI.Items.IndexOf(DataGridView2.Item("Column1_W_RSSI", n).Value())
                Channel_Data_Byte(n_addr + 128 + n * 6 + 3) = Column1_W_NOISE.Items.IndexOf(DataGridView2.Item("Column1_W_NOISE", n).Value())
                Channel_Data_Byte(n_addr + 128 + n * 6 + 4) = Column1_N_RSSI.Items.IndexOf(DataGridView2.Item("Column1_N_RSSI", n).Value())
                Channel_Data_Byte(n_addr + 128 + n * 6 + 5) = Column1_N_NOISE.Items.IndexOf(DataGridView2.Item("Column1_N_NOISE", n).Value())
            Next
        End If
    End Sub

    ''' <summary>
    ''' Frequency range (128, 132) and spread block (3236..3255). Both write branches send these.
    ''' Bit 1 of 3254 is set when the FR shield box is clear.
    ''' </summary>
    Private Sub Range_Spread_Write()
        ' The maximum goes to 128 and the minimum to 132, the same order as the read.
        Channel_Freq_Write(&H80, CDbl(TextBoxMaxFreqRang.Text))
        Channel_Freq_Write(&H80 + 4, CDbl(TextBoxMinFreqRang.Text))
        Channel_Freq_Write(3200 + 36, CDbl(TextBoxSpread_MinBrand_1.Text))
        Channel_Freq_Write(3200 + 40, CDbl(TextBoxSpread_MaxBrand_1.Text))
        Channel_Freq_Write(3200 + 44, CDbl(TextBoxSpread_MinBrand_2.Text))
        Channel_Freq_Write(3200 + 48, CDbl(TextBoxSpread_MaxBrand_2.Text))
        ' Only bits 0 and 1 of 3254 change. A checked FR shield clears bit 1 and an unchecked one
        ' sets it, the inverse that the read applies.
        Bits_Write(3200 + 54, Bit0 Or Bit1, If(CheckBoxChangeSTEPEn.Checked, Bit0, 0) Or If(CheckBox_FRShield.Checked, 0, Bit1))
        ' The type mode index is written as a whole byte.
        Channel_Data_Byte(3200 + 55) = ComboBoxSpread_Type_Mode.SelectedIndex
    End Sub

    ''' <summary>
    ''' Flag bytes +12 and +13 of the 16-byte record at add, with the read's masks; the bits it
    ''' does not show are 0, as BandFreqReset leaves them.
    ''' </summary>
    Private Sub CH_Flag_Write(ByVal add As Integer, ByVal busy As Integer, ByVal band As Integer, ByVal scan As Integer,
                              ByVal power As Integer, ByVal dtmf As Integer, ByVal rev As Integer, ByVal sft As Integer)
        ' Each argument is masked to its field width before it is shifted, so one field cannot
        ' spill into another. With busy 2, band 1, scan 0, power 1 and DTMF 0, byte +12 becomes
        ' 0x26; a direction of 2 with rev 1 gives 0x30 in byte +13. A SelectedIndex of -1 becomes
        ' all ones in its field.
        Channel_Data_Byte(add + 12) = (busy And 3) Or (band And 1) << 2 Or (scan And 1) << 4 Or (power And 1) << 5 Or (dtmf And 1) << 7
        Channel_Data_Byte(add + 13) = (sft And 3) << 3 Or (rev And 1) << 5
    End Sub

    ''' <summary>
    ''' Sets the bits of mask in the byte at add from value and keeps the others.
    ''' </summary>
    Private Sub Bits_Write(ByVal add As Integer, ByVal mask As Integer, ByVal value As Integer)
        ' For example, with the old byte 0xF0, mask &H0F and value 5, (0xF0 And Not &H0F) Or 5
        ' gives 0xF5. Value bits outside the mask are dropped.
        Channel_Data_Byte(add) = (Channel_Data_Byte(add) And Not mask) Or (value And mask)
    End Sub

    ''' <summary>
    ''' The same for a register word: high byte at slot+1, low byte at slot+2.
    ''' </summary>
    Private Sub Reg_Write(ByVal slot As Integer, ByVal mask As Integer, ByVal value As Integer)
        ' CInt is needed first: VB keeps a shifted Byte as a Byte and masks the shift count to
        ' 0..7, so a Byte shifted by 8 would come back unchanged.
        Dim w As Integer = CInt(Channel_Data_Byte(slot + 1)) << 8 Or Channel_Data_Byte(slot + 2)
        ' The merged word goes back to the same slot + 1 and slot + 2 pair that the read uses.
        Word16_Write(slot + 1, (w And Not mask) Or (value And mask))
    End Sub

    ''' <summary>
    ''' One of the two squelch register blocks (864 wide, 944 narrow), word slots +12 to +44.
    ''' </summary>
    Private Sub Noise_Write(ByVal add As Integer, ByVal agc_pwr As Integer, ByVal agc_thd As Integer, ByVal fm_modu As Boolean,
                            ByVal pkdet_l As Integer, ByVal pkdet_h As Integer, ByVal rssi3_l As Integer, ByVal rssi3_h As Integer,
                            ByVal sq_pkdet As Boolean, ByVal open As Integer, ByVal close As Integer, ByVal noise2_l As Integer,
                            ByVal noise2_h As Integer, ByVal modu_l As Integer, ByVal modu_h As Integer)
        ' Each mask equals the field that the read extracts, so the other bits in each word
        ' survive.
        Reg_Write(add + 12, &HFC0, agc_pwr << 6)
        Reg_Write(add + 16, 31, agc_thd)
        Reg_Write(add + 20, &H400, If(fm_modu, &H400, 0))
        Reg_Write(add + 24, &H3FFF, pkdet_l Or pkdet_h << 7)
        Reg_Write(add + 28, &H3FFF, rssi3_l Or rssi3_h << 7)
        Reg_Write(add + 32, &H20, If(sq_pkdet, &H20, 0))
        ' The mask covers the whole word: open fills bits 7-15 and close bits 0-6. A close value
        ' above 127 would set open's bits, so only 0..127 round-trips.
        Reg_Write(add + 36, &HFFFF, open << 7 Or close)
        Reg_Write(add + 40, &H3FFF, noise2_l Or noise2_h << 7)
        Reg_Write(add + 44, &H3FFF, modu_l Or modu_h << 7)
    End Sub

    ''' <summary>
    ''' A 16-bit value, high byte first.
    ''' </summary>
    Private Sub Word16_Write(ByVal add As Integer, ByVal value As Integer)
        ' High byte first: 400 becomes 01 and 90 in hex. A value above 65535 gives a high byte
        ' over 255, which the Byte cannot hold.
        Channel_Data_Byte(add) = value >> 8
        Channel_Data_Byte(add + 1) = value And &HFF
    End Sub

    ''' <summary>
    ''' One byte per control from add: a NumericUpDown gives its Value, any other its Text.
    ''' </summary>
    Private Sub Boxes_Write(ByVal add As Integer, ByVal ParamArray boxes() As Control)
        ' The controls fill consecutive bytes in the order passed. Both Decimal and Text are
        ' converted to Byte, rounding and throwing outside 0..255.
        For n As Integer = 0 To UBound(boxes)
            If TypeOf boxes(n) Is NumericUpDown Then
                Channel_Data_Byte(add + n) = CType(boxes(n), NumericUpDown).Value
            Else
                Channel_Data_Byte(add + n) = CByte(boxes(n).Text)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Six characters as ASCII_TAB indexes, padded with the space (43). A character not in the
    ''' table gives 255, which the read skips.
    ''' </summary>
    Private Sub Text6_Write(ByVal add As Integer, ByVal s As String)
        ' Characters after the sixth are ignored. Padding with UBound(ASCII_TAB) stays inside the
        ' read's range, so the read adds that table entry for every padded byte.
        For n As Integer = 0 To 5
            If n < Len(s) Then
                Channel_Data_Byte(add + n) = GetASCIIIndex(Mid(s, n + 1, 1))
            Else
                Channel_Data_Byte(add + n) = UBound(ASCII_TAB)
            End If
        Next
    End Sub

    ''' <summary>
    ''' count bytes of s in Encoding.Default, padded with FF as Get_Parrword does.
    ''' </summary>
    Private Sub Bytes_Write(ByVal add As Integer, ByVal count As Integer, ByVal s As String)
        ' An empty string gives UBound -1, so every byte becomes FF. Characters that
        ' Encoding.Default encodes in several bytes use up count faster, and any bytes beyond
        ' count are dropped.
        Dim b() As Byte = System.Text.Encoding.Default.GetBytes(s)
        For n As Integer = 0 To count - 1
            If n > UBound(b) Then
                Channel_Data_Byte(add + n) = &HFF
            Else
                Channel_Data_Byte(add + n) = b(n)
            End If
        Next
    End Sub


End Class

' Loads and saves the form's settings through the File menu, and turns the toolbar buttons into
' shortcuts for menu items. Saving asks for a .dac path and passes it to WriteLine_Text.
' ReadLine_Text reads a plain text file one value per line, in a fixed order: header settings,
' then CHSUM channel rows of DataGridView1, then a long run of options and tuning values, then the
' DataGridView2 rows and a last group of values. No line in the file names its field, so the read
' order must match the write order exactly. Two fixed names, 信道表 and 语言, are opened from the
' program's folder.
Imports MyTool1

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub 保存SToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 保存SToolStripMenuItem.Click
        ' Commits the cell being edited so the last typed value is in the grid before it is
        ' written. Without this, an edit still in progress would not be saved.
        DataGridView1.EndEdit()
        ' Clears the name so the dialog does not offer the name from an earlier save.
        SaveFileDialog1.FileName = ""
        SaveFileDialog1.Title = "保存"
        ' The filter has a single entry, so FilterIndex 1 below selects it and the dialog lists
        ' only .dac files.
        SaveFileDialog1.Filter = "f_save files (*.dac)|*.dac"
        Try
            ' The folder of the last opened file. With no file opened yet GetDirectoryName throws,
            ' and the dialog starts in C:\ instead.
            SaveFileDialog1.InitialDirectory = IO.Path.GetDirectoryName(OpenFileDialog1.FileName)
        Catch ex As Exception
            ' Fallback used when there is no usable last-opened path.
            SaveFileDialog1.InitialDirectory = "C:\"
        End Try
        SaveFileDialog1.FilterIndex = 1
        ' With both prompts set, the dialog asks before creating a new file and also before
        ' replacing an existing one.
        SaveFileDialog1.CreatePrompt = True
        SaveFileDialog1.OverwritePrompt = True
        ' Only OK writes the file. Cancel leaves the form and the disk unchanged.
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            WriteLine_Text(SaveFileDialog1.FileName)
        End If
    End Sub

    Private Sub 退出XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出XToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each toolbar button fires its menu item with PerformClick, so the button and the menu item
    ''' share one handler.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        新建NToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        打开OToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        保存SToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        写频WToolStripMenuItem.PerformClick()
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        读频RToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Fills the form from a file by assigning each line to a control in turn. Exceptions in the
    ''' header or channel part reach the caller. Exceptions in the later part are swallowed, so a
    ''' shorter or damaged file still loads its first values.
    ''' </summary>
    Public Sub ReadLine_Text(ByVal File_Name As String)
        ' sp indexes the channel rows, i indexes the DataGridView2 rows, and spmin marks a channel
        ' whose two frequency lines are both empty.
        Dim sp As Integer = 0, i As Integer, spmin As Boolean = False
        Dim MyStreamReader As System.IO.StreamReader

        ' Only the exact names 信道表 and 语言 are looked up next to the executable. Any other name is
        ' passed straight to StreamReader, so a relative path resolves against the current
        ' directory.
        If File_Name = "信道表" Then
            MyStreamReader = System.IO.File.OpenText(Application.StartupPath & "\" & "信道表")
        ElseIf File_Name = "语言" Then
            MyStreamReader = System.IO.File.OpenText(Application.StartupPath & "\" & "语言")
        Else
            MyStreamReader = New System.IO.StreamReader(File_Name)
        End If
        ' The language file holds one value: its first line goes into Language. The method then
        ' returns before the outer Try, so the reader must be closed here.
        If File_Name = "语言" Then
            Language = MyStreamReader.ReadLine
            MyStreamReader.Close()
            Exit Sub
        End If
        Try
            ' The header reads are outside the inner Try, so a missing or badly formed line here
            ' throws to the caller.
            TabControl1.Width = MyStreamReader.ReadLine
            ' Width values and SelectedIndex values take the line text through implicit
            ' conversion. A non-numeric line throws and ends the load. An index outside a combo
            ' box's item range throws as well.
            Width = MyStreamReader.ReadLine
            TextBox接收频率.Text = MyStreamReader.ReadLine
            TextBox发射频率.Text = MyStreamReader.ReadLine
            ComboBox亚音频解码.Text = MyStreamReader.ReadLine
            ComboBox亚音频编码.Text = MyStreamReader.ReadLine
            ComboBox繁忙禁发.SelectedIndex = MyStreamReader.ReadLine
            ComboBox宽窄带.SelectedIndex = MyStreamReader.ReadLine
            ComboBox扫描添加.SelectedIndex = MyStreamReader.ReadLine
            ComboBox发射功率.SelectedIndex = MyStreamReader.ReadLine
            ComboBoxDTMF.SelectedIndex = MyStreamReader.ReadLine
            ComboBox倒频.SelectedIndex = MyStreamReader.ReadLine
            ComboBox差频方向.SelectedIndex = MyStreamReader.ReadLine
            TextBox差频值.Text = MyStreamReader.ReadLine

            ' Reads one block of lines for each of CHSUM channels. DataGridView1 must already have
            ' at least CHSUM rows, or Item throws.
            For sp = 0 To CHSUM - 1
                spmin = False
                DataGridView1.Item("Column接收频率", sp).Value = MyStreamReader.ReadLine
                DataGridView1.Item("Column发射频率", sp).Value = MyStreamReader.ReadLine
                ' A line missing at end of file comes back as Nothing, which compares equal to ""
                ' here. Reading past the end therefore marks the channel as empty instead of
                ' failing.
                If DataGridView1.Item("Column接收频率", sp).Value = "" Then
                    If DataGridView1.Item("Column发射频率", sp).Value = "" Then
                        spmin = True
                    End If
                End If
                ' An empty channel still takes its nine lines, copied into the cells as raw text.
                ' The index lookup below is skipped, so a blank line stays blank and cannot throw.
                If spmin = True Then
                    DataGridView1.Item("Column亚音频解码", sp).Value = MyStreamReader.ReadLine
                    DataGridView1.Item("Column亚音频编码", sp).Value = MyStreamReader.ReadLine
                    DataGridView1.Item("Column繁忙禁发", sp).Value = MyStreamReader.ReadLine
                    DataGridView1.Item("Column宽窄带", sp).Value = MyStreamReader.ReadLine
                    DataGridView1.Item("Column扫描添加", sp).Value = MyStreamReader.ReadLine
                    DataGridView1.Item("Column发射功率", sp).Value = MyStreamReader.ReadLine
                    DataGridView1.Item("ColumnDTMF", sp).Value = MyStreamReader.ReadLine
                    DataGridView1.Item("Column倒频", sp).Value = MyStreamReader.ReadLine
                    DataGridView1.Item("Column信道别名", sp).Value = MyStreamReader.ReadLine
                Else
                    DataGridView1.Item("Column亚音频解码", sp).Value = MyStreamReader.ReadLine
                    ' A tone read from the file is added to the column's item list when it is
                    ' missing. This keeps each cell value among the column's items, as a combo box
                    ' cell requires, so unlisted tones from the file still display.
                    If Column亚音频解码.Items.Contains(DataGridView1.Item("Column亚音频解码", sp).Value) Then
                    Else
                        Column亚音频解码.Items.Add(DataGridView1.Item("Column亚音频解码", sp).Value)
                    End If
                    DataGridView1.Item("Column亚音频编码", sp).Value = MyStreamReader.ReadLine
                    If Column亚音频编码.Items.Contains(DataGridView1.Item("Column亚音频编码", sp).Value) Then
                    Else
                        Column亚音频编码.Items.Add(DataGridView1.Item("Column亚音频编码", sp).Value)
                    End If
                    ' For these columns the line is a position in the column's Items, not the text
                    ' itself. For example, the line "1" stores the second item. A number outside
                    ' the list throws, which aborts the whole load.
                    DataGridView1.Item("Column繁忙禁发", sp).Value = Column繁忙禁发.Items(MyStreamReader.ReadLine)
                    DataGridView1.Item("Column宽窄带", sp).Value = Column宽窄带.Items(MyStreamReader.ReadLine)
                    DataGridView1.Item("Column扫描添加", sp).Value = Column扫描添加.Items(MyStreamReader.ReadLine)
                    DataGridView1.Item("Column发射功率", sp).Value = Column发射功率.Items(MyStreamReader.ReadLine)
                    DataGridView1.Item("ColumnDTMF", sp).Value = ColumnDTMF.Items(MyStreamReader.ReadLine)
                    DataGridView1.Item("Column倒频", sp).Value = Column倒频.Items(MyStreamReader.ReadLine)
                    DataGridView1.Item("Column信道别名", sp).Value = MyStreamReader.ReadLine
                End If
            Next
            ' Everything from here on is optional. The first value that fails to convert, or that
            ' falls outside a control's range, stops the reading silently. Controls read before
            ' that point keep the file's values, and the rest keep what they showed before.
            Try


                ' Past the end of the file ReadLine returns Nothing, which converts to 0 for
                ' indexes and numbers and to False for check boxes. A file written with fewer
                ' values therefore resets these controls, or throws into the catch when 0 is out
                ' of range.
                ComboBox自动关机.SelectedIndex = MyStreamReader.ReadLine
                ComboBox静噪等级.SelectedIndex = MyStreamReader.ReadLine
                ComboBox声控增益.SelectedIndex = MyStreamReader.ReadLine
                ComboBox超时禁发.SelectedIndex = MyStreamReader.ReadLine
                ComboBox声控延时.SelectedIndex = MyStreamReader.ReadLine
                ComboBox优先信道.SelectedIndex = MyStreamReader.ReadLine
                ComboBox消除尾音.SelectedIndex = MyStreamReader.ReadLine
                ComboBoxPTTID发射.SelectedIndex = MyStreamReader.ReadLine
                ' Checked accepts "True"/"False" as well as numeric text, where any non-zero
                ' number means checked.
                CheckBox侧音.Checked = MyStreamReader.ReadLine
                CheckBox按键音.Checked = MyStreamReader.ReadLine
                CheckBox省电.Checked = MyStreamReader.ReadLine
                ComboBox紧急呼叫开关.SelectedIndex = MyStreamReader.ReadLine
                ComboBox扫描模式.SelectedIndex = MyStreamReader.ReadLine
                CheckBox收音机自动切换.Checked = MyStreamReader.ReadLine
                ComboBox键盘锁.SelectedIndex = MyStreamReader.ReadLine
                CheckBox显示信道别名.Checked = MyStreamReader.ReadLine
                CheckBox显示PTTID.Checked = MyStreamReader.ReadLine
                CheckBox键锁定.Checked = MyStreamReader.ReadLine
                CheckBox扩频.Checked = MyStreamReader.ReadLine
                ComboBox背光灯.SelectedIndex = MyStreamReader.ReadLine
                ComboBox工作模式.SelectedIndex = MyStreamReader.ReadLine
                ComboBox背光灯模式.SelectedIndex = MyStreamReader.ReadLine
                CheckBox启用收音机.Checked = MyStreamReader.ReadLine
                ComboBoxCall铃.SelectedIndex = MyStreamReader.ReadLine
                ComboBox发射结束音.SelectedIndex = MyStreamReader.ReadLine
                ComboBox紧急信道.SelectedIndex = MyStreamReader.ReadLine
                ComboBox步进频率.SelectedIndex = MyStreamReader.ReadLine
                ComboBox预载波时间.SelectedIndex = MyStreamReader.ReadLine
                ComboBox首位DTMF码延时.SelectedIndex = MyStreamReader.ReadLine
                ComboBox特殊码延时.SelectedIndex = MyStreamReader.ReadLine
                ComboBox数码间隔时间.SelectedIndex = MyStreamReader.ReadLine()
                ComboBox数码延时时间.SelectedIndex = MyStreamReader.ReadLine()
                ' Text boxes take the line as it stands, with no checks, so these assignments only
                ' stop on an exception raised elsewhere.
                TextBox开机显示2.Text = MyStreamReader.ReadLine()
                TextBox开机显示1.Text = MyStreamReader.ReadLine()
                TextBoxPTTID.Text = MyStreamReader.ReadLine()
                TextBox电子串号.Text = MyStreamReader.ReadLine()
                TextBoxMaxFreqRang.Text = MyStreamReader.ReadLine()
                TextBoxMinFreqRang.Text = MyStreamReader.ReadLine
                TextBox显示写频密码.Text = MyStreamReader.ReadLine
                '待机电池电压
                TextBox待机低压.Text = MyStreamReader.ReadLine
                TextBox待机1级.Text = MyStreamReader.ReadLine
                TextBox待机2级.Text = MyStreamReader.ReadLine
                '发射电池电压
                TextBox发射低压.Text = MyStreamReader.ReadLine
                TextBox发射1级.Text = MyStreamReader.ReadLine
                TextBox发射2级.Text = MyStreamReader.ReadLine
                TextBox发射最高电压.Text = MyStreamReader.ReadLine

                TextBox低频率.Text = MyStreamReader.ReadLine
                TextBox中频率.Text = MyStreamReader.ReadLine
                TextBox高频率.Text = MyStreamReader.ReadLine

                TextBox低频率高功率.Text = MyStreamReader.ReadLine
                TextBox中频率高功率.Text = MyStreamReader.ReadLine
                TextBox高频率高功率.Text = MyStreamReader.ReadLine

                TextBox低频率中功率.Text = MyStreamReader.ReadLine
                TextBox中频率中功率.Text = MyStreamReader.ReadLine
                TextBox高频率中功率.Text = MyStreamReader.ReadLine

                TextBox低频率低功率.Text = MyStreamReader.ReadLine
                TextBox中频率低功率.Text = MyStreamReader.ReadLine
                TextBox高频率低功率.Text = MyStreamReader.ReadLine
                TextBox晶体偏差.Text = MyStreamReader.ReadLine

                CheckBoxsq_fm_modu_w.Checked = MyStreamReader.ReadLine
                CheckBoxsq_pkdet_w.Checked = MyStreamReader.ReadLine
                ' NumericUpDown.Value throws when the number lies outside the control's
                ' Minimum..Maximum. One out-of-range value ends the optional part here.
                NumericUpDownpkdet_th_h_w.Value = MyStreamReader.ReadLine
                NumericUpDownpkdet_th_l_w.Value = MyStreamReader.ReadLine
                NumericUpDownrssi3_th_h_w.Value = MyStreamReader.ReadLine
                NumericUpDownrssi3_th_l_w.Value = MyStreamReader.ReadLine
                NumericUpDownnoise2_th_h_w.Value = MyStreamReader.ReadLine
                NumericUpDownnnoise2_th_l_w.Value = MyStreamReader.ReadLine
                NumericUpDownmodu_th_h_w.Value = MyStreamReader.ReadLine
                NumericUpDownwnmodu_th_l_w.Value = MyStreamReader.ReadLine

                ' The wide-band group above and this narrow-band group use the same ten-line
                ' layout, so both must stay in the same order as the writer's.
                CheckBoxsq_fm_modu_n.Checked = MyStreamReader.ReadLine
                CheckBoxsq_pkdet_n.Checked = MyStreamReader.ReadLine
                NumericUpDownpkdet_th_h_n.Value = MyStreamReader.ReadLine
                NumericUpDownpkdet_th_l_n.Value = MyStreamReader.ReadLine
                NumericUpDownrssi3_th_h_n.Value = MyStreamReader.ReadLine
                NumericUpDownrssi3_th_l_n.Value = MyStreamReader.ReadLine
                NumericUpDownnoise2_th_h_n.Value = MyStreamReader.ReadLine
                NumericUpDownnnoise2_th_l_n.Value = MyStreamReader.ReadLine
                NumericUpDownmodu_th_h_n.Value = MyStreamReader.ReadLine
                NumericUpDownwnmodu_th_l_n.Value = MyStreamReader.ReadLine

                TextBox调试静噪等级1级.Text = MyStreamReader.ReadLine
                TextBox调试静噪等级9级.Text = MyStreamReader.ReadLine
                TextBox宽带噪声开启阀值.Text = MyStreamReader.ReadLine
                TextBox宽带关闭阀值.Text = MyStreamReader.ReadLine
                TextBox窄带开启阀值.Text = MyStreamReader.ReadLine
                TextBox窄带关闭阀值.Text = MyStreamReader.ReadLine

                TextBox调试VOX等级1级.Text = MyStreamReader.ReadLine
                TextBox调试VOX等级9级.Text = MyStreamReader.ReadLine
                TextBoxVOX关闭阀值.Text = MyStreamReader.ReadLine

                TextBox宽频偏.Text = MyStreamReader.ReadLine
                TextBox宽CTC频偏.Text = MyStreamReader.ReadLine
                TextBox宽DCS频偏.Text = MyStreamReader.ReadLine
                TextBox宽DTMF幅度.Text = MyStreamReader.ReadLine
                TextBox宽1750幅度.Text = MyStreamReader.ReadLine
                TextBox宽4095MHZ频偏.Text = MyStreamReader.ReadLine
                TextBox宽4550MHZ频偏.Text = MyStreamReader.ReadLine

                TextBox窄频偏.Text = MyStreamReader.ReadLine
                TextBox窄CTC频偏.Text = MyStreamReader.ReadLine
                TextBox窄DCS频偏.Text = MyStreamReader.ReadLine
                TextBox窄DTMF幅度.Text = MyStreamReader.ReadLine
                TextBox窄1750幅度.Text = MyStreamReader.ReadLine
                TextBox窄4095MHZ频偏.Text = MyStreamReader.ReadLine
                TextBox窄4550MHZ频偏.Text = MyStreamReader.ReadLine

                ' Gain values go into NumericUpDown controls, so each must fit the control's
                ' configured range.
                NumericUpDown_pow_gain.Value = MyStreamReader.ReadLine
                NumericUpDown_pga_gain.Value = MyStreamReader.ReadLine

                NumericUpDown_gain_tx.Value = MyStreamReader.ReadLine
                NumericUpDown_voice_gain_tx.Value = MyStreamReader.ReadLine
                NumericUpDown_40H.Value = MyStreamReader.ReadLine
                NumericUpDown_voice_gain_rx.Value = MyStreamReader.ReadLine
                CheckBox_41H_14BIT.Checked = MyStreamReader.ReadLine

                TextBoxSpread_MinBrand_1.Text = MyStreamReader.ReadLine
                TextBoxSpread_MaxBrand_1.Text = MyStreamReader.ReadLine
                TextBoxSpread_MinBrand_2.Text = MyStreamReader.ReadLine
                TextBoxSpread_MaxBrand_2.Text = MyStreamReader.ReadLine

                ' Another positional index. It must be valid for the items the combo box has at
                ' load time.
                ComboBoxSpread_Type_Mode.SelectedIndex = MyStreamReader.ReadLine

                CheckBoxChangeSTEPEn.Checked = MyStreamReader.ReadLine

                CheckBox整机快捷键.Checked = MyStreamReader.ReadLine
                CheckBox写频快捷键Alt.Checked = MyStreamReader.ReadLine

                TextBox频段1密码.Text = MyStreamReader.ReadLine
                TextBox频段2密码.Text = MyStreamReader.ReadLine

                ' The band count and band number are set as indexes before the two band
                ' frequencies that follow them.
                ComboBox频段数.SelectedIndex = MyStreamReader.ReadLine
                ComboBox频段号.SelectedIndex = MyStreamReader.ReadLine

                TextBox频段频率1.Text = MyStreamReader.ReadLine
                TextBox频段2频率.Text = MyStreamReader.ReadLine


                ' Sixteen squelch values in a row, with the wide-band eight first and the
                ' narrow-band eight second. Swapping any two changes which control gets which
                ' number.
                NumericUpDown_SQL1_49H_OPEN.Value = MyStreamReader.ReadLine
                NumericUpDown_SQL9_49H_OPEN.Value = MyStreamReader.ReadLine
                NumericUpDown_SQL1_49H_SHUT.Value = MyStreamReader.ReadLine
                NumericUpDown_SQL9_49H_SHUT.Value = MyStreamReader.ReadLine
                NumericUpDown_SQL1_NOISE_OPEN.Value = MyStreamReader.ReadLine
                NumericUpDown_SQL9_NOISE_OPEN.Value = MyStreamReader.ReadLine
                NumericUpDown_SQL1_NOISE_SHUT.Value = MyStreamReader.ReadLine
                NumericUpDown_SQL9_NOISE_SHUT.Value = MyStreamReader.ReadLine
                NumericUpDown_SQL1_49H_OPEN_N.Value = MyStreamReader.ReadLine
                NumericUpDown_SQL9_49H_OPEN_N.Value = MyStreamReader.ReadLine
                NumericUpDown_SQL1_49H_SHUT_N.Value = MyStreamReader.ReadLine
                NumericUpDown_SQL9_49H_SHUT_N.Value = MyStreamReader.ReadLine
                NumericUpDown_SQL1_NOISE_OPEN_N.Value = MyStreamReader.ReadLine
                NumericUpDown_SQL9_NOISE_OPEN_N.Value = MyStreamReader.ReadLine
                NumericUpDown_SQL1_NOISE_SHUT_N.Value = MyStreamReader.ReadLine
                NumericUpDown_SQL9_NOISE_SHUT_N.Value = MyStreamReader.ReadLine


                ' The number of five-line groups read depends on how many rows DataGridView2 has
                ' now, not on the file, so both sides must agree on the row count. For example,
                ' with 10 rows the loop takes 50 lines.
                For i = 0 To DataGridView2.RowCount - 1
                    DataGridView2.Item("Column1_Freq", i).Value = MyStreamReader.ReadLine
                    ' As with the channel grid, the four value columns store the item at the given
                    ' position. Only the frequency column keeps the raw text.
                    DataGridView2.Item("Column1_W_RSSI", i).Value = Column1_W_RSSI.Items(MyStreamReader.ReadLine)
                    DataGridView2.Item("Column1_W_NOISE", i).Value = Column1_W_NOISE.Items(MyStreamReader.ReadLine)
                    DataGridView2.Item("Column1_N_RSSI", i).Value = Column1_N_RSSI.Items(MyStreamReader.ReadLine)
                    DataGridView2.Item("Column1_N_NOISE", i).Value = Column1_N_NOISE.Items(MyStreamReader.ReadLine)
                Next
                ' This password box is filled separately from TextBox显示写频密码 read earlier; each
                ' takes its own line.
                TextBox写频密码.Text = MyStreamReader.ReadLine
                NumericUpDown_w_agc_target_pwr.Value = MyStreamReader.ReadLine
                NumericUpDown_w_agc_thd.Value = MyStreamReader.ReadLine
                NumericUpDown_n_agc_target_pwr.Value = MyStreamReader.ReadLine
                NumericUpDown_n_agc_thd.Value = MyStreamReader.ReadLine
                CheckBox_Write_Range.Checked = MyStreamReader.ReadLine
                ' Fifteen wide-band values in groups of three per level, followed by fifteen
                ' narrow-band values in the same order.
                NumericUpDown_正常_DEV_1_W.Value = MyStreamReader.ReadLine
                NumericUpDown_特1_DEV_1_W.Value = MyStreamReader.ReadLine
                NumericUpDown_特2_DEV_1_W.Value = MyStreamReader.ReadLine
                NumericUpDown_正常_DEV_2_W.Value = MyStreamReader.ReadLine
                NumericUpDown_特1_DEV_2_W.Value = MyStreamReader.ReadLine
                NumericUpDown_特2_DEV_2_W.Value = MyStreamReader.ReadLine
                NumericUpDown_正常_DEV_3_W.Value = MyStreamReader.ReadLine
                NumericUpDown_特1_DEV_3_W.Value = MyStreamReader.ReadLine
                NumericUpDown_特2_DEV_3_W.Value = MyStreamReader.ReadLine
                NumericUpDown_正常_DEV_4_W.Value = MyStreamReader.ReadLine
                NumericUpDown_特1_DEV_4_W.Value = MyStreamReader.ReadLine
                NumericUpDown_特2_DEV_4_W.Value = MyStreamReader.ReadLine
                NumericUpDown_正常_DEV_5_W.Value = MyStreamReader.ReadLine
                NumericUpDown_特1_DEV_5_W.Value = MyStreamReader.ReadLine
                NumericUpDown_特2_DEV_5_W.Value = MyStreamReader.ReadLine

                NumericUpDown_正常_DEV_1_N.Value = MyStreamReader.ReadLine
                NumericUpDown_特1_DEV_1_N.Value = MyStreamReader.ReadLine
                NumericUpDown_特2_DEV_1_N.Value = MyStreamReader.ReadLine
                NumericUpDown_正常_DEV_2_N.Value = MyStreamReader.ReadLine
                NumericUpDown_特1_DEV_2_N.Value = MyStreamReader.ReadLine
                NumericUpDown_特2_DEV_2_N.Value = MyStreamReader.ReadLine
                NumericUpDown_正常_DEV_3_N.Value = MyStreamReader.ReadLine
                NumericUpDown_特1_DEV_3_N.Value = MyStreamReader.ReadLine
                NumericUpDown_特2_DEV_3_N.Value = MyStreamReader.ReadLine
                NumericUpDown_正常_DEV_4_N.Value = MyStreamReader.ReadLine
                NumericUpDown_特1_DEV_4_N.Value = MyStreamReader.ReadLine
                NumericUpDown_特2_DEV_4_N.Value = MyStreamReader.ReadLine
                NumericUpDown_正常_DEV_5_N.Value = MyStreamReader.ReadLine
                NumericUpDown_特1_DEV_5_N.Value = MyStreamReader.ReadLine
                NumericUpDown_特2_DEV_5_N.Value = MyStreamReader.ReadLine

                ' The last value in the file. Anything written after it is left unread.
                CheckBox_FRShield.Checked = MyStreamReader.ReadLine

            Catch ex As Exception

            End Try
        Finally
            ' Runs also when a read before the inner Try throws, so the file is never left open.
            MyStreamReader.Close()
        End Try

    End Sub
End Class

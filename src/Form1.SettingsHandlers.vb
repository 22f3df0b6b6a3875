' Drives the form's settings controls: it keeps ComboBox工作模式, ComboBox频段数 and ComboBox频段号
' consistent, turns the band fields on or off from the spread options, checks and reformats tone
' entries typed into the grid and the two tone combo boxes, and rebuilds default channel rows. It
' also writes raw bytes into the shared Channel_Data_Byte image through BandFreqReset,
' IntegerToBcd and calculate_ad. Many handlers assign SelectedIndex or Checked on controls whose
' own handlers then run, so one change can cascade: mode 0 of ComboBoxSpread_Type_Mode runs the
' factory reset, and ComboBox频段数 refills ComboBox频段号, whose handler may force it back to 0. The
' operation buttons only set the shared mode flags before opening a modal dialog.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Delegate Sub DelegateForm(ByVal name As String)

#Region "程序主体界面显示"
    ''' <summary>
    ''' When CheckBox频率模式开 is unchecked, index 1 is not allowed and is forced back to 0, and that
    ''' assignment raises this handler again before the outer call continues. Whenever the final
    ''' index is not 1, ComboBox频段号 is reset to its first entry, so only index 1 keeps the current
    ''' band number.
    ''' </summary>
    Private Sub ComboBox工作模式_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox工作模式.SelectedIndexChanged
        '-------------------------
        '设置工作模式
        ' [0-单频]
        ' [1-双频]
        '当前频段 [1-单频段]  [2-双频段]
        '-------------------------
        '判断是否频率模式
        If CheckBox频率模式开.Checked Then  '是
        Else                                '否
            If Me.ComboBox工作模式.SelectedIndex = 1 Then
                Me.ComboBox工作模式.SelectedIndex = 0
            End If
        End If
        If Me.ComboBox工作模式.SelectedIndex = 1 Then '=1时
            Exit Sub
        End If
        ComboBox频段号.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Unchecking pulls ComboBox工作模式 from 1 back to 0, which runs that combo's handler and so also
    ''' resets ComboBox频段号 to 0; checking the box changes nothing.
    ''' </summary>
    Private Sub CheckBox频率模式开_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox频率模式开.CheckedChanged
        '判断是否频率模式
        If CheckBox频率模式开.Checked Then  '是频率模式,不设置
            Exit Sub
        Else                                '不是频率模式,到默认设置
            If Me.ComboBox工作模式.SelectedIndex = 1 Then
                Me.ComboBox工作模式.SelectedIndex = 0
            End If
        End If

    End Sub
    ''' <summary>
    ''' Fills 80 channel records of 16 bytes each, starting at Address, so Address through
    ''' Address + 1279 is written. Bytes 0-3 and 4-7 take the same frequency, bytes 8-11 are set
    ''' to 255, byte 12 to 52 and byte 13 to 0.
    ''' </summary>
    Public Sub BandFreqReset(ByVal Address As Integer, ByVal Freq As Double)
        Dim Index As Integer

        ' Record Index starts at Address + Index * 16. For example, Index 2 starts at Address + 32.
        For Index = 0 To 79
            'Channel_LOCK写接收信道
            Channel_Freq_Write((Address + (Index * 16)), Freq)
            '写发射信道
            Channel_Freq_Write((Address + (Index * 16)) + 4, Freq)
            '解码
            Channel_Data_Byte((Address + (Index * 16)) + 9) = 255
            Channel_Data_Byte((Address + (Index * 16)) + 8) = 255
            Channel_Data_Byte((Address + (Index * 16)) + 11) = 255
            Channel_Data_Byte((Address + (Index * 16)) + 10) = 255
            '设置发射功率
            Channel_Data_Byte((Address + (Index * 16)) + 12) = 52
            '宽窄带 与 扫描添加
            Channel_Data_Byte((Address + (Index * 16)) + 13) = 0
            ' Each channel is 0.0125 above the previous one. With Freq = 245.0 the 80th channel
            ' gets 245.0 + 79 * 0.0125 = 245.9875, the same upper value that type mode 0 shows as
            ' its range.
            Freq = Freq + 0.0125
        Next
    End Sub
    ''' <summary>
    ''' Each of the five buttons below sets exactly one of F_Debugging, F_Debugging_Type,
    ''' F_WriteParrword and F_ReadParrword to True and clears the other three before the modal
    ''' dialog opens; this one pairs F_Debugging with 写频提示框.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        F_Debugging_Type = False
        F_Debugging = True
        F_WriteParrword = False
        F_ReadParrword = False
        写频提示框.ShowDialog()

    End Sub
    ''' <summary>
    ''' Same F_Debugging flag as Button3, but opens 读频提示框 instead of 写频提示框.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        F_Debugging = True
        F_Debugging_Type = False
        F_WriteParrword = False
        F_ReadParrword = False
        读频提示框.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the write dialog with F_Debugging_Type as the only flag set.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        F_Debugging_Type = True
        F_Debugging = False
        F_WriteParrword = False
        F_ReadParrword = False
        写频提示框.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the write dialog with only F_WriteParrword set.
    ''' </summary>
    Private Sub Button密码修改_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button密码修改.Click
        F_Debugging_Type = False
        F_Debugging = False
        F_WriteParrword = True
        F_ReadParrword = False
        写频提示框.ShowDialog()

    End Sub

    ''' <summary>
    ''' Opens the read dialog with only F_ReadParrword set.
    ''' </summary>
    Private Sub Button读密码_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button读密码.Click
        F_Debugging_Type = False
        F_Debugging = False
        F_WriteParrword = False
        F_ReadParrword = True
        读频提示框.ShowDialog()

    End Sub
    Private Sub DataGridView1_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DataGridView1.CellValidating
        Dim I_temp As Integer
        I_temp = DataGridView1.CurrentCell.RowIndex
        If (DataGridView1.CurrentCell.ColumnIndex <> 2) And (DataGridView1.CurrentCell.ColumnIndex <> 3) Then
            Exit Sub
        End If
        If ((e.FormattedValue = "") Or (Column亚音频编码.Items.IndexOf(e.FormattedValue) = 0)) Then
            Exit Sub
        End If
        Dim tone As Double
        Dim StrData As String
        If (e.FormattedValue.Substring(0, 1) = "D") Then
            StrData = e.FormattedValue
            '长度判断
            If StrData.Length <> 5 Then
                Exit Sub
            End If
            '头判断
            If StrData.Substring(0, 1) <> "D" Then
                Exit Sub
            End If
            '最后一位
            If (StrData.Substring(4, 1) = "N") Or (StrData.Substring(4, 1) = "I") Then

            Else
                Exit Sub
            End If
        Else
            Try
                tone = CDbl(e.FormattedValue)
            Catch ex As Exception
                Exit Sub
            End Try
            If tone > 254.1 Or tone < 63 Then
                Exit Sub
            End If
            ' The format forces one decimal place: 100 becomes "100.0", 88.5 stays "88.5" and
            ' 67.04 becomes "67.0".
            StrData = String.Format("{0:###.0}", tone)
        End If
        ' Column 2 feeds Column亚音频解码 and column 3 feeds Column亚音频编码, and each branch also adds the
        ' text to the other column so both lists stay alike; a combo box cell can only show values
        ' present in its Items. Example: typing 100 in column 2 when "100.0" is not listed adds
        ' "100.0" to both lists and sets the cell to it.
        If DataGridView1.CurrentCell.ColumnIndex = 2 Then

            If Not Column亚音频解码.Items.Contains(e.FormattedValue) = True Then
                ' 亚音频解码第一项添加文本
                If Not Column亚音频解码.Items.Contains(StrData) Then Column亚音频解码.Items.Add(StrData)
                '   填该单元的内容
                DataGridView1.Item("Column亚音频解码", I_temp).Value = StrData
                If Not Column亚音频编码.Items.Contains(StrData) = True Then
                    Column亚音频编码.Items.Add(StrData)
                End If
            End If
        End If
        If DataGridView1.CurrentCell.ColumnIndex = 3 Then

            If Not Column亚音频编码.Items.Contains(e.FormattedValue) = True Then
                If Not Column亚音频编码.Items.Contains(StrData) Then Column亚音频编码.Items.Add(StrData)
                DataGridView1.Item("Column亚音频编码", I_temp).Value = StrData
                If Not Column亚音频解码.Items.Contains(StrData) = True Then
                    Column亚音频解码.Items.Add(StrData)
                End If
            End If
        End If
    End Sub
#End Region

#Region "亚音格式化数算法"
    ''' <summary>
    ''' Lets through only upper-case D, N and I, digits, the dot and Backspace, so a lower-case d
    ''' cannot start a code; every other key is swallowed by setting Handled.
    ''' </summary>
    Private Sub ComboBox亚音频编码_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox亚音频编码.KeyPress
        If e.KeyChar = "D" Or e.KeyChar = "N" Or e.KeyChar = "I" Or Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub



    Private Sub ComboBox亚音频解码_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ComboBox亚音频解码.Validating
        Dim StrData As String
        Dim tone As Double
        StrData = Me.ComboBox亚音频解码.Text
        If (StrData.StartsWith("D", StringComparison.Ordinal)) Then

            If StrData.Length <> 5 Then
                Me.ComboBox亚音频解码.Text = Me.ComboBox亚音频解码.Items.Item(0)
                Exit Sub
            End If
            '最后一位
            If (StrData.Substring(4, 1) = "N") Or (StrData.Substring(4, 1) = "I") Then

            Else
                Me.ComboBox亚音频解码.Text = Me.ComboBox亚音频解码.Items.Item(0)
                Exit Sub
            End If

        Else
            Try
                tone = CDbl(StrData)
            Catch ex As Exception
                Me.ComboBox亚音频解码.Text = Me.ComboBox亚音频解码.Items.Item(0)
                Exit Sub
            End Try

            If tone > 254.1 Or tone < 63 Then
                Me.ComboBox亚音频解码.Text = Me.ComboBox亚音频解码.Items.Item(0)
                Exit Sub
            End If
            Me.ComboBox亚音频解码.Text = String.Format("{0:###.0}", tone)
        End If
    End Sub
    ''' <summary>
    ''' Same key filter as ComboBox亚音频编码_KeyPress.
    ''' </summary>
    Private Sub ComboBox亚音频解码_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox亚音频解码.KeyPress
        If e.KeyChar = "D" Or e.KeyChar = "N" Or e.KeyChar = "I" Or Char.IsDigit(e.KeyChar) Or e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' The same rules as ComboBox亚音频解码_Validating, for the text of ComboBox亚音频编码.
    ''' </summary>
    Private Sub ComboBox亚音频编码_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ComboBox亚音频编码.Validating
        Dim StrData As String
        Dim tone As Double
        StrData = Me.ComboBox亚音频编码.Text
        If (StrData.StartsWith("D", StringComparison.Ordinal)) Then

            If StrData.Length <> 5 Then
                Me.ComboBox亚音频编码.Text = Me.ComboBox亚音频编码.Items.Item(0)
                Exit Sub
            End If
            '最后一位
            If (StrData.Substring(4, 1) = "N") Or (StrData.Substring(4, 1) = "I") Then

            Else
                Me.ComboBox亚音频编码.Text = Me.ComboBox亚音频编码.Items.Item(0)
                Exit Sub
            End If

        Else
            Try
                tone = CDbl(StrData)
            Catch ex As Exception
                Me.ComboBox亚音频编码.Text = Me.ComboBox亚音频编码.Items.Item(0)
                Exit Sub
            End Try

            If tone > 254.1 Or tone < 63 Then
                Me.ComboBox亚音频编码.Text = Me.ComboBox亚音频编码.Items.Item(0)
                Exit Sub
            End If
            Me.ComboBox亚音频编码.Text = String.Format("{0:###.0}", tone)
        End If
    End Sub
#End Region



#Region "频段1密码"
    ''' <summary>
    ''' Only digits and Backspace pass in the four band frequency and password boxes; the LostFocus
    ''' handlers below then check the length.
    ''' </summary>
    Private Sub TextBox频段频率1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox频段频率1.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox频段2频率_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox频段2频率.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox频段1密码_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox频段1密码.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox频段2密码_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox频段2密码.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = ChrW(Keys.Back) Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' A band frequency must have exactly three digits; any other length, empty included, is
    ''' replaced with 246 here and with 244 for TextBox频段2频率, the Integer being converted implicitly
    ''' to the Text string.
    ''' </summary>
    Private Sub TextBox频段频率1_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox频段频率1.LostFocus
        If TextBox频段频率1.Text.Length <> 3 Then
            TextBox频段频率1.Text = 246
        End If
    End Sub
    Private Sub TextBox频段2频率_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox频段2频率.LostFocus
        If TextBox频段2频率.Text.Length <> 3 Then
            TextBox频段2频率.Text = 244
        End If
    End Sub
    ''' <summary>
    ''' The password boxes need exactly six digits; any other length restores a fixed six-digit
    ''' default, a different one for each band.
    ''' </summary>
    Private Sub TextBox频段1密码_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox频段1密码.LostFocus
        If TextBox频段1密码.Text.Length <> 6 Then
            TextBox频段1密码.Text = 771081
        End If
    End Sub
    Private Sub TextBox频段2密码_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox频段2密码.LostFocus
        If TextBox频段2密码.Text.Length <> 6 Then
            TextBox频段2密码.Text = 771082
        End If
    End Sub
#End Region

#Region "频段扩频 频段数 频段号 设置"


    ''' <summary>
    ''' Checking disables the six band controls and unchecking re-enables them.
    ''' ComboBoxSpread_Type_Mode_SelectedIndexChanged writes the same Enabled properties, so
    ''' whichever handler ran last decides their state.
    ''' </summary>
    Private Sub CheckBox扩频_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox扩频.CheckedChanged
        If CheckBox扩频.Checked Then
            Me.TextBox频段频率1.Enabled = False
            Me.TextBox频段2频率.Enabled = False
            Me.TextBox频段1密码.Enabled = False
            Me.TextBox频段2密码.Enabled = False
            Me.ComboBox频段号.Enabled = False
            Me.ComboBox频段数.Enabled = False
        Else
            Me.TextBox频段频率1.Enabled = True
            Me.TextBox频段2频率.Enabled = True
            Me.TextBox频段1密码.Enabled = True
            Me.TextBox频段2密码.Enabled = True
            Me.ComboBox频段号.Enabled = True
            Me.ComboBox频段数.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds ComboBox频段号 with one entry per band, numbered from 0, and selects the last. That
    ''' assignment runs ComboBox频段号_SelectedIndexChanged, which may pull the selection back to 0:
    ''' choosing three bands selects 2, and 2 survives only when ComboBoxSpread_Type_Mode is 0 and
    ''' ComboBox工作模式 is 1.
    ''' </summary>
    Private Sub ComboBox频段数_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox频段数.SelectedIndexChanged
        Select Case Me.ComboBox频段数.SelectedIndex
            Case 0    '频段数为 1

                '频段号添加并设置
                Me.ComboBox频段号.Items.Clear()
                Me.ComboBox频段号.Items.Add(0)
                Me.ComboBox频段号.SelectedIndex = 0


            Case 1    '频段数 = 2

                '频段号添加并设置
                Me.ComboBox频段号.Items.Clear()
                Me.ComboBox频段号.Items.Add(0)
                Me.ComboBox频段号.Items.Add(1)
                Me.ComboBox频段号.SelectedIndex = 1


            Case 2   '频段数 = 3


                '频段号添加并设置
                Me.ComboBox频段号.Items.Clear()
                Me.ComboBox频段号.Items.Add(0)
                Me.ComboBox频段号.Items.Add(1)
                Me.ComboBox频段号.Items.Add(2)
                Me.ComboBox频段号.SelectedIndex = 2


        End Select
    End Sub
    ''' <summary>
    ''' A band number other than 0 stays selected only in ComboBoxSpread_Type_Mode 0 with
    ''' ComboBox工作模式 at 1; otherwise it is forced to 0. Setting 0 raises this event once more, and
    ''' the nested call changes nothing, so it stops there.
    ''' </summary>
    Private Sub ComboBox频段号_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox频段号.SelectedIndexChanged
        If ComboBoxSpread_Type_Mode.SelectedIndex = 0 Then
            If Me.ComboBox工作模式.SelectedIndex = 1 Then

            Else
                ComboBox频段号.SelectedIndex = 0
            End If
        Else
            ComboBox频段号.SelectedIndex = 0
        End If

    End Sub
#End Region

    '整单位为 多个fBCD码算法
    Sub IntegerToBcd(ByVal add As Integer, ByVal value As Integer)
        '-------------------------------------------------------
        '--- 解释 ---
        'add    要改写的首地址
        'value  要改写的值
        'FBCD    值、例如123456改写 bcd 为：12 34 56 前三位需要多少位个重复
        '-------------------------------------------------------
        Dim temp As Integer

        '-----------1---11-21 不要算法 调试
        temp = (value \ 10000)
        ' Packs six decimal digits two per byte, most significant first: value 123456 gives temp
        ' 12 and &H12 at add+1, 3456 \ 100 = 34 and &H34 at add+2, then 56 and &H56 at add+3. A
        ' value of 1,000,000 or more makes the first temp exceed 99, which no longer fits as two
        ' digits in one byte.
        Channel_Data_Byte(add + 1) = (temp \ 10) << 4 Or temp Mod 10
        temp = ((value Mod 10000) \ 100)
        Channel_Data_Byte(add + 2) = (temp \ 10) << 4 Or temp Mod 10
        temp = ((value Mod 10000) Mod 100)
        Channel_Data_Byte(add + 3) = (temp \ 10) << 4 Or temp Mod 10
        '功能
        Channel_Data_Byte(add + 0) = 0
    End Sub


    ''' <summary>
    ''' Rows 0 to 79 get default channel data and every later row up to CHSUM - 1 is blanked, so the
    ''' grid must have at least CHSUM rows. The start comes from TextBoxMinFreqRang, converted
    ''' implicitly to Double, so that text must be numeric. Row N holds start + N * 0.0125 with five
    ''' decimals: from 245, row 0 shows "245.00000" and row 1 "245.01250", the format also hiding
    ''' drift from repeated adding. Power and scan take their list's second entry, the other lists
    ''' their first, and aliases run CH.001 to CH.080.
    ''' </summary>
    Private Sub 恢复出厂设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 恢复出厂设置ToolStripMenuItem.Click
        '恢复出厂设置
        Dim Index As Integer
        Dim FrequRange As Double
        '参数放在此区
        Type_Option_Reset() '程序默认值、出场设置
        FrequRange = (TextBoxMinFreqRang.Text)
        For Index = 0 To CHSUM - 1
            If Index < 80 Then
                DataGridView1.Item("Column接收频率", Index).Value = String.Format("{0:000.00000}", FrequRange)
                DataGridView1.Item("Column发射频率", Index).Value = DataGridView1.Item("Column接收频率", Index).Value
                DataGridView1.Item("Column亚音频解码", Index).Value = Column亚音频解码.Items.Item(0)
                DataGridView1.Item("Column亚音频编码", Index).Value = Column亚音频编码.Items.Item(0)
                DataGridView1.Item("Column发射功率", Index).Value = Column发射功率.Items.Item(1)
                DataGridView1.Item("Column宽窄带", Index).Value = Column宽窄带.Items.Item(0)
                DataGridView1.Item("Column扫描添加", Index).Value = Column扫描添加.Items.Item(1)
                DataGridView1.Item("Column繁忙禁发", Index).Value = Column繁忙禁发.Items.Item(0)
                DataGridView1.Item("ColumnDTMF", Index).Value = ColumnDTMF.Items.Item(0)
                DataGridView1.Item("Column倒频", Index).Value = Column倒频.Items.Item(0)
                DataGridView1.Item("Column信道别名", Index).Value = "CH." + String.Format("{0:000}", Index + 1)
                FrequRange = FrequRange + 0.0125
            Else
                DataGridView1.Item("Column接收频率", Index).Value = ""
                DataGridView1.Item("Column发射频率", Index).Value = ""
                DataGridView1.Item("Column亚音频解码", Index).Value = ""
                DataGridView1.Item("Column亚音频编码", Index).Value = ""
                DataGridView1.Item("Column发射功率", Index).Value = ""
                DataGridView1.Item("Column宽窄带", Index).Value = ""
                DataGridView1.Item("Column扫描添加", Index).Value = ""
                DataGridView1.Item("Column繁忙禁发", Index).Value = ""
                DataGridView1.Item("ColumnDTMF", Index).Value = ""
                DataGridView1.Item("Column倒频", Index).Value = ""
                DataGridView1.Item("Column信道别名", Index).Value = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Type_Mode mirrors the chosen index for other code. Index 0 enables all six band controls;
    ''' any other index leaves only TextBox频段1密码 enabled. While F_Type_Mode is True the range boxes
    ''' are refilled for the mode, and only mode 0 also rebuilds the grid.
    ''' </summary>
    Private Sub ComboBoxSpread_Type_Mode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxSpread_Type_Mode.SelectedIndexChanged

        Type_Mode = ComboBoxSpread_Type_Mode.SelectedIndex       '扩频当前不频段

        If ComboBoxSpread_Type_Mode.SelectedIndex = 0 Then
            Me.TextBox频段频率1.Enabled = True
            Me.TextBox频段2频率.Enabled = True
            Me.TextBox频段1密码.Enabled = True
            Me.TextBox频段2密码.Enabled = True
            Me.ComboBox频段号.Enabled = True
            Me.ComboBox频段数.Enabled = True
        Else
            Me.TextBox频段频率1.Enabled = False
            Me.TextBox频段2频率.Enabled = False
            Me.TextBox频段1密码.Enabled = True
            Me.TextBox频段2密码.Enabled = False
            Me.ComboBox频段号.Enabled = False
            Me.ComboBox频段数.Enabled = False
        End If


        If F_Type_Mode = True Then          '为处理   显示范围

            Select Case ComboBoxSpread_Type_Mode.SelectedIndex
                ' The range texts are set before 恢复出厂设置ToolStripMenuItem_Click runs because that
                ' method reads TextBoxMinFreqRang, so the grid restarts at 245.00000. Unchecking
                ' CheckBoxChangeSTEPEn also disables ComboBox步进频率 through its handler.
                Case 0
                    TextBoxMinFreqRang.Text = "245.00000"
                    TextBoxMaxFreqRang.Text = "245.98750"
                    TextBoxSpread_MinBrand_1.Text = "244.00000"
                    TextBoxSpread_MaxBrand_1.Text = "247.00000"
                    TextBoxSpread_MinBrand_2.Text = "245.00000"
                    TextBoxSpread_MaxBrand_2.Text = "245.98750"
                    CheckBoxChangeSTEPEn.Checked = False
                    TextBox低频率.Text = "244.00000"
                    TextBox中频率.Text = "246.00000"
                    TextBox高频率.Text = "247.00000"
                    恢复出厂设置ToolStripMenuItem_Click(sender, e)
                ' This and the remaining indices only change the range boxes and enable the step
                ' combo; existing grid rows keep their old frequencies.
                Case 1
                    TextBoxMinFreqRang.Text = "136.00000"
                    TextBoxMaxFreqRang.Text = "174.00000"
                    TextBoxSpread_MinBrand_1.Text = "136.00000"
                    TextBoxSpread_MaxBrand_1.Text = "174.00000"
                    TextBoxSpread_MinBrand_2.Text = "144.00000"
                    TextBoxSpread_MaxBrand_2.Text = "147.00000"
                    CheckBoxChangeSTEPEn.Checked = True

                    TextBox低频率.Text = "136.00000"
                    TextBox中频率.Text = "155.00000"
                    TextBox高频率.Text = "174.00000"
                Case Else
                    TextBoxMinFreqRang.Text = "400.00000"
                    TextBoxMaxFreqRang.Text = "470.00000"
                    TextBoxSpread_MinBrand_1.Text = "400.00000"
                    TextBoxSpread_MaxBrand_1.Text = "470.00000"
                    TextBoxSpread_MinBrand_2.Text = "400.00000"
                    TextBoxSpread_MaxBrand_2.Text = "470.00000"
                    CheckBoxChangeSTEPEn.Checked = True

                    TextBox低频率.Text = "400.00000"
                    TextBox中频率.Text = "435.00000"
                    TextBox高频率.Text = "470.00000"
            End Select
        End If
    End Sub

    Private Sub CheckBoxChangeSTEPEn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxChangeSTEPEn.CheckedChanged
        If CheckBoxChangeSTEPEn.Checked Then
            ComboBox步进频率.Enabled = True
        Else
            ComboBox步进频率.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Tab 0 is sized for the grid: narrower when ComboBoxSpread_Type_Mode is 0 (grid 775, tab 792,
    ''' form 825) and wider otherwise (855, 872, 905); every other tab uses 950 and 981. Sizes
    ''' follow a tab switch, not a later mode change.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Select Case TabControl1.SelectedIndex
            Case 0
                Select Case ComboBoxSpread_Type_Mode.SelectedIndex
                    Case 0
                        Me.DataGridView1.Width = 775
                        TabControl1.Width = 792
                        Width = 825
                    Case Else
                        Me.DataGridView1.Width = 855
                        Me.TabControl1.Width = 872
                        Me.Width = 905

                End Select
            Case Else
                Me.TabControl1.Width = 950
                Me.Width = 981
        End Select

    End Sub


    Private Sub ToolStripButton5_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.MouseEnter

    End Sub

    Private Sub ToolStripButton5_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.MouseLeave

    End Sub

    ''' <summary>
    ''' Writes ten bytes from Add: Add and Add+1 both hold frist_ad, Add+9 holds end_ad, and the
    ''' bytes between step linearly in eighths. The two branches keep each UInt32 subtraction
    ''' non-negative. Division is floating-point and the Byte conversion rounds half to even, so
    ''' frist_ad 0 and end_ad 10 give 0, 0, 1, 2, 4, 5, 6, 8, 9, 10. Both inputs must be at most 255
    ''' to fit.
    ''' </summary>
    Sub calculate_ad(ByVal Add As UInt32, ByVal frist_ad As UInt32, ByVal end_ad As UInt32)
        Dim lopp As Integer
        If end_ad > frist_ad Then
            For lopp = 0 To 8
                Channel_Data_Byte(Add + 1 + lopp) = (end_ad - frist_ad) * lopp / 8 + frist_ad
            Next
        Else
            For lopp = 0 To 8
                Channel_Data_Byte(Add + 1 + lopp) = frist_ad - (frist_ad - end_ad) * lopp / 8
            Next
        End If
        Channel_Data_Byte(Add + 0) = frist_ad
        Channel_Data_Byte(Add + 9) = end_ad
    End Sub

    ''' <summary>
    ''' Only the Delete key reaches Channel_CLR; other keys keep the grid's default handling.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        '删除
        If e.KeyCode = Keys.Delete Then
            Channel_CLR()
        End If
    End Sub
End Class

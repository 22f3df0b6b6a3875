' Backs the main form's channel table and the controls around it: start-up defaults, frequency
' checking, keystroke filters, serial-port choice and the menu handlers. A typed frequency goes
' from DataGridView1_CellEndEdit into Input_Freq_culi. That method calls Freq_Change_Value to
' range-check the value and snap it to a 5K or 6.25K grid, then sets F_Freq. CellEndEdit reads
' F_Freq to choose between filling the row with defaults (Channel_Reset) and blanking it
' (Channel_Nop). An empty receive-frequency cell marks an unused channel everywhere in this code.
' Form1_Load caches CHNameColumnIndex and fills the port list, and the grid and port handlers
' depend on both.
Imports System.IO.Ports
Imports System

Imports System.Runtime.InteropServices
Imports System.Security.Permissions

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keyboard shortcuts work only while the matching check box is ticked and 写频提示框.Button1 is
    ''' enabled. Its Timer1 is started before the click handler is invoked directly.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.F8) Then
            If (CheckBox整机快捷键.Checked = True) Then
                If (写频提示框.Button1.Enabled = True) Then
                    写频提示框.Timer1.Enabled = True
                    Button4_Click(sender, e)
                End If
            End If
        End If
        ' The ControlKey shortcut uses the same gating as F8 but routes to ToolStripButton4_Click.
        If (e.KeyCode = Keys.ControlKey) Then
            If (CheckBox写频快捷键Alt.Checked = True) Then
                If (写频提示框.Button1.Enabled = True) Then
                    写频提示框.Timer1.Enabled = True
                    ToolStripButton4_Click(sender, e)
                End If
            End If
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim row As Integer
        Dim Rx_Label As String

        Dim i As Integer

        ' The channel grid gets one row per channel (CHSUM), and the second grid gets a fixed 12
        ' rows.
        DataGridView1.RowCount = CHSUM
        DataGridView2.RowCount = 12
        ComboBoxSpread_Type_Mode.SelectedIndex = 1

        '----------------------------------------------
        Call Type_Option_Reset()
        ' Setting Parent to Nothing takes these tab pages out of TabControl1, so they are hidden
        ' at start.
        Me.TabPage3.Parent = Nothing
        Me.TabPage4.Parent = Nothing
        Me.TabPage5.Parent = Nothing
        Me.TabPage6.Parent = Nothing
        '----------------------------------------------
        For row = 0 To DataGridView2.RowCount - 1
            ' Row labels run from 130 to 240 in steps of 10. Row 0 gives "130", row 11 gives
            ' "240", formatted to three digits.
            i = 130 + 10 * row
            Rx_Label = String.Format("{0:000}", i)
            Me.DataGridView2("Column1_Freq", row).Value = Rx_Label
            Me.DataGridView2("Column1_W_RSSI", row).Value = Me.Column1_W_RSSI.Items(0)
            Me.DataGridView2("Column1_W_NOISE", row).Value = Me.Column1_W_NOISE.Items(0)
            Me.DataGridView2("Column1_N_RSSI", row).Value = Me.Column1_N_RSSI.Items(0)
            Me.DataGridView2("Column1_N_NOISE", row).Value = Me.Column1_N_NOISE.Items(0)
        Next
        ' GetSerialPortNames always leaves at least one entry ("COM1" as fallback), so selecting
        ' index 0 right after cannot fail.
        Call GetSerialPortNames()
        '--------------------------------
        COMToolStripMenuItem.ComboBox.SelectedIndex = 0
        COM_Count = 0
        COM_SelectIndex = COMToolStripMenuItem.ComboBox.SelectedIndex
        SerialPort1.PortName = COMToolStripMenuItem.ComboBox.Text
        ToolStripStatusLabel端口.Text = COMToolStripMenuItem.ComboBox.Text

        ' If reading the "语言" entry throws, WriteLine_Text is called with the same key and
        ' Language keeps whatever value it already had.
        Try
            Call ReadLine_Text("语言")
        Catch ex As Exception
            Call WriteLine_Text("语言")
        End Try

        ' Language values other than "zh-CHS" and "en" run neither handler.
        Select Case Language
            Case "zh-CHS"
                ToolStripLabel1_Click(sender, e)
            Case "en"
                ToolStripLabel2_Click(sender, e)
        End Select

        ' The alias column's index is cached so Select Case in CellEndEdit and the test in
        ' Cells_KeyPress can match it. Both read this field, so it must be set before the user
        ' edits a cell.
        CHNameColumnIndex = DataGridView1.Item("Column信道别名", 0).ColumnIndex
        ' SelectedIndex was set to 1 above, so this branch runs only if code called in between has
        ' changed it to 0.
        If (ComboBoxSpread_Type_Mode.SelectedIndex = 0) Then
            Call 恢复出厂设置ToolStripMenuItem_Click(sender, e)
            Call CheckBox扩频_CheckedChanged(sender, e)
        End If
        Call TabControl1_SelectedIndexChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Validates and normalises the frequency cell named by Rx_or_Tx_freq in the current row.
    ''' F_Freq is left True only when a valid snapped value was written back, and CellEndEdit reads
    ''' F_Freq right after this returns.
    ''' </summary>
    Public Sub Input_Freq_culi(ByVal Rx_or_Tx_freq As String)
        Dim input_current As Double
        Dim Change_Freq As Double
        Dim row_index As Integer

        row_index = DataGridView1.CurrentCell.RowIndex
        Try
            ' Assigning the cell's Object value to a Double throws for text that is not a number,
            ' such as "abc". The Catch then warns, clears the cell and marks the input invalid.
            input_current = DataGridView1.Item(Rx_or_Tx_freq, row_index).Value
        Catch ex As Exception
            Call MsgBox_Freq()
            F_Freq = False
            DataGridView1.Item(Rx_or_Tx_freq, row_index).Value = ""
            Exit Sub
        End Try
        F_Freq = True
        Change_Freq = Freq_Change_Value(input_current, MaxFreq, MinFreq)
        ' Freq_Change_Value returns 0 for an out-of-range frequency, so 0 is treated as a
        ' rejection rather than a real value.
        If (0 = Change_Freq) Then
            Call MsgBox_Freq()
            DataGridView1.Item(Rx_or_Tx_freq, row_index).Value = ""
            F_Freq = False
        Else
            DataGridView1.Item(Rx_or_Tx_freq, row_index).Value = String.Format("{0:000.00000}", Change_Freq)
        End If
    End Sub

    Public Sub MsgBox_Freq()
        Select Case Language
            Case "en"
                MsgBox("In the receiving frequency and transmitting frequency enter multiple 5K and 6.25K, and between the maximum and minimum", MsgBoxStyle.Exclamation, Type)
            Case "zh-CHS"
                MsgBox("请在接收频率和发射频率框中输入5K和6.25K的倍数,并在最大值和最小值之间", MsgBoxStyle.Exclamation, Type)
        End Select
    End Sub

    ''' <summary>
    ''' Converts a frequency to an integer count of 0.00001 units, checks it against the limits and
    ''' snaps it to the nearer 5K (500) or 6.25K (625) step. It returns the snapped value back in
    ''' the input's scale, or 0 when out of range. The function has no As clause, so it returns
    ''' Object.
    ''' </summary>
    Public Function Freq_Change_Value(ByVal Freq As Double, ByVal MaxFreq_Temp As Double, ByVal MinFreq_Temp As Double)
        Dim FreqValue As String
        Dim IntFreqValue As Integer
        Dim cha5K As Integer
        Dim cha625K As Integer
        Dim cha_Temp As Integer
        Dim Value_5K As Integer
        Dim Value_625K As Integer

        FreqValue = String.Format("{0:000.00000}", Freq)
        ' The fixed format drops the decimal point. For example, 145.0123 becomes "145.01230", and
        ' the two substrings join into "14501230".
        IntFreqValue = CInt(FreqValue.Substring(0, 3) + FreqValue.Substring(4, 5))
        cha5K = IntFreqValue Mod 500 '500为5K的100倍
        cha625K = IntFreqValue Mod 625 '625为6.25K的100倍

        ' The limits are divided by 10 before comparing, so MaxFreq and MinFreq are held in units
        ' ten times finer than IntFreqValue.
        If (MaxFreq_Temp / 10 >= IntFreqValue And IntFreqValue >= MinFreq_Temp / 10) Then
            ' VB "/" divides as Double, and assigning to an Integer rounds to nearest with ties to
            ' even. For 14501230, 14501230/625 = 23201.97 rounds to 23202, giving 14501250.
            cha_Temp = IntFreqValue / 625
            If (cha625K > 1250) Then cha_Temp += 1
            Value_625K = cha_Temp * 625

            ' Same rounding on the 5K grid. 14501230/500 = 29002.46 rounds to 29002, giving
            ' 14501000.
            cha_Temp = IntFreqValue / 500
            If (cha5K > 1000) Then cha_Temp += 1
            Value_5K = cha_Temp * 500

            ' The nearer grid point wins, and a tie goes to 6.25K. In the example the differences
            ' are 20 and 230, so the result is 14501250, which returns as 145.0125.
            If (Math.Abs(Value_625K - IntFreqValue) > Math.Abs(Value_5K - IntFreqValue)) Then
                IntFreqValue = Value_5K
            Else
                IntFreqValue = Value_625K
            End If
        Else
            IntFreqValue = 0
        End If

        Return IntFreqValue / 100000

    End Function

    ''' <summary>
    ''' Puts every option control back to its default index or text. Form1_Load and
    ''' 新建NToolStripMenuItem_Click both call it. Each SelectedIndex must exist in its combo box's
    ''' item list, or the assignment throws.
    ''' </summary>
    Public Sub Type_Option_Reset()
        ComboBox自动关机.SelectedIndex = 0
        ComboBox静噪等级.SelectedIndex = 5
        ComboBox声控增益.SelectedIndex = 0
        ComboBox超时禁发.SelectedIndex = 1
        ComboBox声控延时.SelectedIndex = 2
        ComboBox优先信道.SelectedIndex = 0
        ComboBox消除尾音.SelectedIndex = 1
        ComboBoxPTTID发射.SelectedIndex = 0
        CheckBox侧音.Checked = True
        CheckBox按键音.Checked = True
        CheckBox省电.Checked = True
        ComboBox紧急呼叫开关.SelectedIndex = 0
        ComboBox扫描模式.SelectedIndex = 1
        CheckBox收音机自动切换.Checked = False
        ComboBox键盘锁.SelectedIndex = 0
        CheckBox显示信道别名.Checked = False
        CheckBox显示PTTID.Checked = False
        CheckBox键锁定.Checked = False
        CheckBox扩频.Checked = True
        ComboBox背光灯.SelectedIndex = 0

        ComboBox工作模式.SelectedIndex = 1

        CheckBox启用收音机.Checked = False

        ComboBoxCall铃.SelectedIndex = 0
        ComboBox发射结束音.SelectedIndex = 0
        ComboBox紧急信道.SelectedIndex = 0
        ComboBox步进频率.SelectedIndex = 3
        ComboBox预载波时间.SelectedIndex = 0
        ComboBox首位DTMF码延时.SelectedIndex = 1
        ComboBox特殊码延时.SelectedIndex = 1
        ComboBox数码间隔时间.SelectedIndex = 1
        ComboBox数码延时时间.SelectedIndex = 1
        TextBox开机显示1.Text = "TC3674"
        TextBox开机显示2.Text = " TCCOM"
        TextBoxPTTID.Text = ""
        TextBox电子串号.Text = ""

        '2015.4.18
        TextBox接收频率.Text = TextBoxMinFreqRang.Text
        TextBox发射频率.Text = TextBoxMinFreqRang.Text

        ComboBox亚音频解码.SelectedIndex = 0
        ComboBox亚音频编码.SelectedIndex = 0
        ComboBox繁忙禁发.SelectedIndex = 0

        ComboBox宽窄带.SelectedIndex = 0
        ComboBox扫描添加.SelectedIndex = 1
        ComboBox发射功率.SelectedIndex = 1
        ComboBox倒频.SelectedIndex = 0
        ComboBoxDTMF.SelectedIndex = 0


        TextBox差频值.Text = "000.00000"
        ComboBox差频方向.SelectedIndex = 0

        ComboBox背光灯模式.SelectedIndex = 2
        ComboBox频段数.SelectedIndex = 0
        ComboBox频段号.SelectedIndex = 0

        CheckBox_FRShield.Checked = True
    End Sub


    ''' <summary>
    ''' Gives the current row default settings after a valid receive frequency is entered. The
    ''' transmit frequency copies the receive frequency, and each drop-down column takes a fixed
    ''' item index.
    ''' </summary>
    Public Sub Channel_Reset()
        Dim Ch_No_Rest As Integer
        Ch_No_Rest = DataGridView1.CurrentCell.RowIndex '复位信道编号

        DataGridView1.Item("Column发射频率", Ch_No_Rest).Value = DataGridView1.Item("Column接收频率", Ch_No_Rest).Value
        DataGridView1.Item("Column亚音频解码", Ch_No_Rest).Value = Me.Column亚音频解码.Items(0)
        DataGridView1.Item("Column亚音频编码", Ch_No_Rest).Value = Me.Column亚音频编码.Items(0)
        DataGridView1.Item("Column繁忙禁发", Ch_No_Rest).Value = Me.Column繁忙禁发.Items(0)

        DataGridView1.Item("Column宽窄带", Ch_No_Rest).Value = Me.Column宽窄带.Items(0)
        DataGridView1.Item("Column扫描添加", Ch_No_Rest).Value = Me.Column扫描添加.Items(1)
        DataGridView1.Item("Column发射功率", Ch_No_Rest).Value = Me.Column发射功率.Items(1)
        DataGridView1.Item("ColumnDTMF", Ch_No_Rest).Value = Me.ColumnDTMF.Items(0)
        DataGridView1.Item("Column倒频", Ch_No_Rest).Value = Me.Column倒频.Items(0)
        ' The alias is built from the 1-based channel number. For example, row 4 gives "CH.005".
        DataGridView1.Item("Column信道别名", Ch_No_Rest).Value = "CH." + String.Format("{0:000}", Ch_No_Rest + 1)
    End Sub

    Public Sub Channel_CLR()
        Dim Ch_No_Clr As Integer
        Ch_No_Clr = DataGridView1.CurrentCell.RowIndex '清除信道编号
        Channel_Nop(Ch_No_Clr)
    End Sub

    ''' <summary>
    ''' Blanks every column of channel Ch_No. The empty receive frequency is what the grid handlers
    ''' read as an unused channel.
    ''' </summary>
    Public Sub Channel_Nop(ByVal Ch_No As Integer)
        DataGridView1.Item("Column接收频率", Ch_No).Value = ""
        DataGridView1.Item("Column发射频率", Ch_No).Value = ""
        DataGridView1.Item("Column亚音频解码", Ch_No).Value = ""
        DataGridView1.Item("Column亚音频编码", Ch_No).Value = ""
        DataGridView1.Item("Column繁忙禁发", Ch_No).Value = ""

        DataGridView1.Item("Column宽窄带", Ch_No).Value = ""
        DataGridView1.Item("Column扫描添加", Ch_No).Value = ""
        DataGridView1.Item("Column发射功率", Ch_No).Value = ""
        DataGridView1.Item("Column倒频", Ch_No).Value = ""
        DataGridView1.Item("ColumnDTMF", Ch_No).Value = ""
        DataGridView1.Item("Column信道别名", Ch_No).Value = ""

    End Sub


    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Dim curRow As Integer
        Dim curCol As Integer
        ' Position comes from CurrentCell rather than from e, so the handler assumes the edited
        ' cell is still current.
        curRow = DataGridView1.CurrentCell.RowIndex
        curCol = DataGridView1.CurrentCell.ColumnIndex
        ' A never-set cell (Nothing) also compares equal to "" in VB's late-bound comparison. So
        ' ending an edit in any column of a channel with no receive frequency wipes the whole row.
        If ("" = DataGridView1.Item("Column接收频率", curRow).Value) Then
            Call Channel_CLR()
            Exit Sub
        End If

        Select Case curCol
            Case 0 '输入是接收信道
                Call Input_Freq_culi("Column接收频率")
                ' An empty transmit frequency means the channel was new. It gets defaults only if
                ' Input_Freq_culi accepted the value, and otherwise it is blanked.
                If ("" = DataGridView1.Item("Column发射频率", curRow).Value) Then
                    If (F_Freq = True) Then
                        Call Channel_Reset()
                    Else
                        Call Channel_CLR()
                    End If
                End If
            Case 1 '输入是发射信道
                Call Input_Freq_culi("Column发射频率")
            Case 2 '输入亚解码
                ' The encode column follows the decode value only while it still holds the list's
                ' first item, so an encode value the user chose is kept.
                If (Me.Column亚音频编码.Items(0) = DataGridView1.Item("Column亚音频编码", curRow).Value) Then
                    DataGridView1.Item("Column亚音频编码", curRow).Value = DataGridView1.Item("Column亚音频解码", curRow).Value
                End If
            ' A non-constant Case is allowed in VB. It is compared after the literal cases 0 to 2.
            Case CHNameColumnIndex
                If ("" = DataGridView1.Item("Column信道别名", curRow).Value) Then
                    DataGridView1.Item("Column信道别名", curRow).Value = ""
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Clicking any cell of an unused channel moves focus to column 0 and opens the editor there,
    ''' so a receive frequency has to be entered before other fields. BeginEdit(True) selects the
    ''' cell's existing text.
    ''' </summary>
    Private Sub DataGridView1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellClick
        Dim curRow As Integer
        curRow = DataGridView1.CurrentCell.RowIndex
        If ("" = DataGridView1.Item("Column接收频率", curRow).Value) Then
            DataGridView1.CurrentCell = DataGridView1.Rows(curRow).Cells(0)
            DataGridView1.BeginEdit(True)
        End If
    End Sub

    Private Sub DataGridView1_EditingControlShowing(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewEditingControlShowingEventArgs) Handles DataGridView1.EditingControlShowing
        Dim tbe As DataGridViewTextBoxEditingControl
        Dim tbe1 As DataGridViewTextBoxEditingControl
        ' The grid reuses its editing controls. Removing the handler before adding it keeps
        ' Cells_KeyPress from being attached more than once.
        If (DataGridView1.CurrentCell.ColumnIndex < 2) Then
            tbe = e.Control
            RemoveHandler tbe.KeyPress, AddressOf Cells_KeyPress
            AddHandler tbe.KeyPress, AddressOf Cells_KeyPress
        ElseIf (DataGridView1.CurrentCell.ColumnIndex = 2) Or (DataGridView1.CurrentCell.ColumnIndex = 3) Then
            ' DropDown style lets a tone value be typed as well as picked, limited to five
            ' characters.
            EditCellComboBox = e.Control
            EditCellComboBox.DropDownStyle = ComboBoxStyle.DropDown
            EditCellComboBox.MaxLength = 5
            EditCellComboBox.AutoCompleteCustomSource.Clear()
            RemoveHandler EditCellComboBox.KeyPress, AddressOf Cells_KeyPress
            AddHandler EditCellComboBox.KeyPress, AddressOf Cells_KeyPress
        ElseIf (DataGridView1.CurrentCell.ColumnIndex = CHNameColumnIndex) Then
            tbe1 = e.Control
            tbe1.CharacterCasing = CharacterCasing.Upper
            ' Resetting this flag lets the invalid-character warning show once per alias edit.
            ' Cells_KeyPress sets it after the first rejected key.
            F_KeyPress = False
            RemoveHandler tbe1.KeyPress, AddressOf Cells_KeyPress
            AddHandler tbe1.KeyPress, AddressOf Cells_KeyPress
        End If
    End Sub

    ''' <summary>
    ''' Filters keystrokes by column. Setting e.Handled to True discards the character before it
    ''' reaches the editor.
    ''' </summary>
    Private Sub Cells_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If (DataGridView1.CurrentCell.ColumnIndex = CHNameColumnIndex) Then
            ' Alias cells accept Backspace, letters, digits and the symbols . + - * / # ?.
            ' Anything else is dropped.
            If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Or Char.IsLetterOrDigit(e.KeyChar) Or (e.KeyChar = ".") Or (e.KeyChar = "+") Or (e.KeyChar = "-") Or (e.KeyChar = "*") Or (e.KeyChar = "/") Or (e.KeyChar = "#") Or (e.KeyChar = "?") Then
                e.Handled = False
            Else
                e.Handled = True
                ' The empty Then branch suppresses repeat warnings during the same edit. The flag
                ' is set to True below whatever the language.
                If (F_KeyPress = True) Then
                ElseIf ("en" = Language) Then
                    MsgBox("Please enter the numbers and letters, special symbols + - * /?.", MsgBoxStyle.Information, Type)
                ElseIf ("zh-CHS" = Language) Then
                    MsgBox("请输入数字和字母,特殊符号+-*/?.", MsgBoxStyle.Information, Type)
                End If

                F_KeyPress = True
            End If
        Else
            ' Frequency and tone cells accept digits, Backspace and ".". Here CurrentCellAddress.X
            ' is the column index.
            If Char.IsDigit(e.KeyChar) Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Or (e.KeyChar = ".") Then
                e.Handled = False
            Else
                If DataGridView1.CurrentCellAddress.X = 2 Or DataGridView1.CurrentCellAddress.X = 3 Then
                    ' Tone columns 2 and 3 also accept the upper-case letters D, N and I.
                    ' Lower-case letters are refused.
                    If (e.KeyChar = "D") Or (e.KeyChar = "N") Or (e.KeyChar = "I") Then
                        e.Handled = False
                    Else
                        e.Handled = True
                    End If
                Else
                    e.Handled = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Allows digits, Backspace and at most one ".". InStr checks the whole current text, so a
    ''' second "." is refused even when it would replace a selection containing the first.
    ''' </summary>
    Private Sub TextBox发射频率_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox发射频率.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Or (e.KeyChar = ".") Then
            If (e.KeyChar = ".") And (InStr(TextBox发射频率.Text, ".") > 0) Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox接收频率_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox接收频率.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Or (e.KeyChar = ".") Then
            If (e.KeyChar = ".") And (InStr(TextBox接收频率.Text, ".") > 0) Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub
    Private Sub TextBox差频值_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox差频值.KeyPress
        If Char.IsDigit(e.KeyChar) Or e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Back) Or (e.KeyChar = ".") Then
            If (e.KeyChar = ".") And (InStr(TextBox差频值.Text, ".") > 0) Then
                e.Handled = True
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub

    '-----COM
    Public Sub GetSerialPortNames()
        Dim sp As String
        For Each sp In My.Computer.Ports.SerialPortNames
            Me.COMToolStripMenuItem.ComboBox.Items.Add(sp)
        Next
        If (Me.COMToolStripMenuItem.ComboBox.Items.Count < 1) Then
            Me.COMToolStripMenuItem.ComboBox.Items.Add("COM1")
        End If
    End Sub

    Private Sub COMToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles COMToolStripMenuItem.Click
        Dim com_temp As String
        ' The previous choice is saved before the list is cleared and rebuilt. It is reselected if
        ' still present, and otherwise the first entry is used.
        com_temp = COMToolStripMenuItem.ComboBox.Text
        Me.COMToolStripMenuItem.ComboBox.Items.Clear()
        Call GetSerialPortNames()
        If (-1 = Me.COMToolStripMenuItem.ComboBox.FindStringExact(com_temp)) Then
            Me.COMToolStripMenuItem.ComboBox.SelectedIndex = 0
        Else
            Me.COMToolStripMenuItem.ComboBox.SelectedIndex = Me.COMToolStripMenuItem.ComboBox.FindStringExact(com_temp)
        End If
        COM_SelectIndex = COMToolStripMenuItem.ComboBox.SelectedIndex
    End Sub

    ''' <summary>
    ''' The chosen port name is committed to SerialPort1 and the status bar only when the pointer
    ''' leaves the menu item, not when the selection changes.
    ''' </summary>
    Private Sub COMToolStripMenuItem_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMToolStripMenuItem.MouseLeave
        ToolStripStatusLabel端口.Text = COMToolStripMenuItem.ComboBox.Text
        SerialPort1.PortName = Me.COMToolStripMenuItem.ComboBox.Text
    End Sub
    '-----COM
    Private Sub GroupBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox1.Paint
        ' Draws a black border by hand with a gap for the caption. The top edge runs from x=1 to
        ' 8, then resumes at the caption's measured width plus 8. y=7 is the height of the top
        ' line.
        e.Graphics.DrawLine(Pens.Black, 1, 7, 8, 7)
        e.Graphics.DrawLine(Pens.Black, e.Graphics.MeasureString(GroupBox1.Text, GroupBox1.Font).Width + 8, 7, GroupBox1.Width - 2, 7)
        e.Graphics.DrawLine(Pens.Black, 1, 7, 1, GroupBox1.Height - 2)
        e.Graphics.DrawLine(Pens.Black, 1, GroupBox1.Height - 2, GroupBox1.Width - 2, GroupBox1.Height - 2)
        e.Graphics.DrawLine(Pens.Black, GroupBox1.Width - 2, 7, GroupBox1.Width - 2, GroupBox1.Height - 2)
    End Sub

    ''' <summary>
    ''' Same hand-drawn border as GroupBox1_Paint, measured against GroupBox4's caption and size.
    ''' </summary>
    Private Sub GroupBox4_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox4.Paint
        e.Graphics.DrawLine(Pens.Black, 1, 7, 8, 7)
        e.Graphics.DrawLine(Pens.Black, e.Graphics.MeasureString(GroupBox4.Text, GroupBox4.Font).Width + 8, 7, GroupBox4.Width - 2, 7)
        e.Graphics.DrawLine(Pens.Black, 1, 7, 1, GroupBox4.Height - 2)
        e.Graphics.DrawLine(Pens.Black, 1, GroupBox4.Height - 2, GroupBox4.Width - 2, GroupBox4.Height - 2)
        e.Graphics.DrawLine(Pens.Black, GroupBox4.Width - 2, 7, GroupBox4.Width - 2, GroupBox4.Height - 2)
    End Sub

    Private Sub DataGridView1_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Dim brush As SolidBrush
        brush = New SolidBrush(DataGridView1.RowHeadersDefaultCellStyle.ForeColor)
        ' Paints the 1-based channel number into each row header, offset 10 and 5 pixels from the
        ' row's corner. The brush is created and disposed on every row paint.
        e.Graphics.DrawString((e.RowIndex + 1).ToString, DataGridView1.DefaultCellStyle.Font, brush, e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 5)
        brush.Dispose()
    End Sub

    '==================
    Private Sub 读频RToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 读频RToolStripMenuItem.Click
        ' EndEdit commits a cell still being edited, so the dialog sees the latest grid values.
        ' The four flags are cleared before the modal dialog opens.
        Me.DataGridView1.EndEdit()
        F_Debugging_Type = False
        F_Debugging = False
        F_WriteParrword = False
        F_ReadParrword = False
        读频提示框.ShowDialog()
    End Sub

    Private Sub 关于TCToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 关于TCToolStripMenuItem.Click
        AboutBox关于.ShowDialog()
    End Sub

    Private Sub 写频WToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 写频WToolStripMenuItem.Click
        ' Same preparation as the read menu: commit any pending edit and clear the four flags,
        ' then show the write dialog modally.
        Me.DataGridView1.EndEdit()
        F_Debugging_Type = False
        F_Debugging = False
        F_WriteParrword = False
        F_ReadParrword = False
        写频提示框.ShowDialog()
    End Sub
    '------------------------
    Private Sub 新建NToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 新建NToolStripMenuItem.Click
        ' Resets all option controls, then blanks every channel row from 0 to CHSUM - 1.
        Dim Count As Integer
        Me.DataGridView1.EndEdit()
        Call Type_Option_Reset()
        For Count = 0 To CHSUM - 1
            Channel_Nop(Count)
        Next
    End Sub

    Private Sub 打开OToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 打开OToolStripMenuItem.Click
        Me.DataGridView1.EndEdit()
        ' F_Type_Mode stays False while the file is loaded and is set True afterwards, before the
        ' tab view is refreshed.
        F_Type_Mode = False
        Me.OpenFileDialog1.FileName = "" '避免打开频道文件时，文件名保存上次保存的文件名
        Me.OpenFileDialog1.Filter = ("f_save files (*.dac)|*.dac")
        Try
            ' The last save path supplies the start folder. If that directory cannot be derived,
            ' the Catch falls back to "C:\".
            Me.OpenFileDialog1.InitialDirectory = IO.Path.GetDirectoryName(Me.SaveFileDialog1.FileName)
        Catch ex As Exception
            Me.OpenFileDialog1.InitialDirectory = "C:\"
        End Try
        Me.OpenFileDialog1.RestoreDirectory = True
        ' These two settings apply to SaveFileDialog1 and affect later saves, not this open
        ' dialog.
        Me.SaveFileDialog1.CreatePrompt = True
        Me.SaveFileDialog1.OverwritePrompt = True

        If (Me.OpenFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
            ' ReadLine_Text runs only when the user confirms a file. Cancelling still restores
            ' F_Type_Mode and refreshes the tab.
            Call ReadLine_Text(Me.OpenFileDialog1.FileName)
        End If
        F_Type_Mode = True
        Call TabControl1_SelectedIndexChanged(sender, e)
    End Sub

End Class

Imports SMP328U04

''' <summary>Reading from the stand-in radio through the read prompt.</summary>
<Collection("Program")>
Public Class RadioTests

    ''' <summary>Two channels with tones and names, the VFO, a few settings and the power-on texts.</summary>
    Private Shared Function Sample() As Byte()
        ' Starting from Blank keeps the password at FF FF FF, so the radio accepts any password
        ' frame. The records below sit 16 bytes apart, starting at 3376.
        Dim b = Blank()
        ' Freq stores 145.5 MHz as 145500000 Hz, bytes 08 AC 27 60, at both 3376 and 3380. The
        ' read shows this value in the VFO receive box as 145.50000.
        Freq(b, 3376, 145.5) : Freq(b, 3380, 145.5)
        b(3384) = &HFF : b(3385) = &HFF : b(3386) = &H3 : b(3387) = &H75
        b(3388) = &H20
        ' These are channel 1's receive and transmit frequencies, 16 bytes after the VFO record.
        Freq(b, 3392, 146.025) : Freq(b, 3396, 146.625)
        b(3400) = &H3 : b(3401) = &H75 : b(3402) = &H28 : b(3403) = &H13
        b(3404) = &H30 : b(3405) = &H8
        ' Channel 2's record starts 16 bytes further on. No record follows it, so grid rows after
        ' it stay empty.
        Freq(b, 3408, 435) : Freq(b, 3412, 435)
        b(3416) = &HFF : b(3417) = &HFF : b(3418) = &HFF : b(3419) = &HFF
        b(3420) = &H4
        b(3296) = &HC0
        ' These four six-byte tables come back as the channel names and power-on texts asserted in
        ' ReadFillsTheGridAndFields.
        For i = 0 To 5
            b(6592 + i) = {17, 24, 22, 14, 43, 43}(i)
            b(6600 + i) = {12, 17, 2, 43, 43, 43}(i)
            b(3112 + i) = {17, 14, 21, 21, 24, 43}(i)
            b(3104 + i) = {32, 24, 27, 21, 13, 43}(i)
        Next
        b(3281) = 3 : b(3293) = 4 : b(3287) = 1 : b(3267) = 5
        Return b
    End Function

    <Fact>
    Public Sub ReadFillsTheGridAndFields()
        Radio(Sample())
        ' New runs first, so every value asserted below can only come from the read.
        Run(Sub() Main.新建NToolStripMenuItem.PerformClick())
        ' Post is used, not Run, because the menu click opens the read prompt; Transfer then
        ' presses its button and waits for it to close.
        Post(Sub() Main.读频RToolStripMenuItem.PerformClick())
        ' Null means no message box came up during the read.
        Assert.Null(Transfer(AddressOf ReadPrompt))
        Dim f = Main
        Assert.Equal("145.50000", Ask(Function() f.TextBox接收频率.Text))
        Assert.Equal("88.5", Ask(Function() f.ComboBox亚音频编码.Text))
        Assert.Equal(1, Ask(Function() f.ComboBox发射功率.SelectedIndex))
        Assert.Equal("146.02500", Ask(Function() CStr(f.DataGridView1.Item("Column接收频率", 0).Value)))
        Assert.Equal("146.62500", Ask(Function() CStr(f.DataGridView1.Item("Column发射频率", 0).Value)))
        Assert.Equal("88.5", Ask(Function() CStr(f.DataGridView1.Item("Column亚音频解码", 0).Value)))
        Assert.Equal("D023N", Ask(Function() CStr(f.DataGridView1.Item("Column亚音频编码", 0).Value)))
        Assert.Equal(f.Column扫描添加.Items(1), Ask(Function() f.DataGridView1.Item("Column扫描添加", 0).Value))
        Assert.Equal("HOME", Ask(Function() CStr(f.DataGridView1.Item("Column信道别名", 0).Value)))
        Assert.Equal(f.Column宽窄带.Items(1), Ask(Function() f.DataGridView1.Item("Column宽窄带", 1).Value))
        Assert.Equal("CH2", Ask(Function() CStr(f.DataGridView1.Item("Column信道别名", 1).Value)))
        Assert.Equal("", Ask(Function() CStr(f.DataGridView1.Item("Column接收频率", 2).Value)))
        Assert.Equal(3, Ask(Function() f.ComboBox静噪等级.SelectedIndex))
        Assert.Equal(4, Ask(Function() f.ComboBox步进频率.SelectedIndex))
        Assert.True(Ask(Function() f.CheckBox按键音.Checked))
        Assert.Equal("50", Ask(Function() f.ComboBox预载波时间.Text))
        Assert.Equal("HELLO ", Ask(Function() f.TextBox开机显示1.Text))
        Assert.Equal("WORLD ", Ask(Function() f.TextBox开机显示2.Text))
    End Sub

    <Fact>
    Public Sub WrongPasswordEndsWithNoDataRead()
        Dim b = Sample()
        ' With bytes 172–174 no longer FF FF FF, the radio answers a password frame with A2 only
        ' when it matches and with A1 otherwise.
        b(172) = AscW("1") : b(173) = AscW("2") : b(174) = AscW("3")
        Radio(b)
        Run(Sub()
                Main.新建NToolStripMenuItem.PerformClick()
                Main.TextBox写频密码.Text = "999"
            End Sub)
        Post(Sub() Main.ToolStripButton5.PerformClick())
        ' ToolStripButton5 opens the same read prompt. The refused password ends in a message box,
        ' which Transfer closes and returns.
        Assert.Equal("TC-3674", Transfer(AddressOf ReadPrompt))
        ' The box is cleared so this password does not carry into later tests on the same form.
        Run(Sub() Main.TextBox写频密码.Text = "")
        Assert.Equal("", Ask(Function() CStr(Main.DataGridView1.Item("Column接收频率", 0).Value)))
        ' The button is enabled again because 读频提示框.Button1_Click re-enables it when
        ' F_COM_TrueOrFlase is set after the start.
        Assert.True(Ask(Function() ReadPrompt().Button1.Enabled))
    End Sub

    <Fact>
    Public Sub APortThatCannotOpenGivesTheButtonBack()
        Radio(Blank())
        ' There is no device behind this name, so opening the port fails.
        Run(Sub() Main.SerialPort1.PortName = Tty & "-missing")
        Post(Sub() Main.读频RToolStripMenuItem.PerformClick())
        Assert.True(WaitFor(Function() ReadPrompt().Visible))
        ' The button is pressed here rather than through Transfer because the prompt stays open
        ' after the failure, and Transfer would wait for it to close.
        Post(Sub() ReadPrompt().Button1.PerformClick())
        Assert.Equal("TC-3674", CloseMessageBox())
        Assert.True(WaitFor(Function() ReadPrompt().Button1.Enabled And F_COM_TrueOrFlase))
        ' The prompt is closed by hand, since no finished transfer closes it.
        Run(Sub() ReadPrompt().Close())
    End Sub

    <Fact>
    Public Sub PortMenuKeepsTheShownPortAfterOneBeforeItIsGone()
        Dim c = Ask(Function() Main.COMToolStripMenuItem.ComboBox)
        Dim last As Object = Nothing
        Run(Sub()
                Raise(Main.COMToolStripMenuItem, "OnClick", EventArgs.Empty)
                ' Putting a vanished entry before the last port shifts that port's index. The
                ' second click must still leave the same port selected, not whatever moves to its
                ' old index.
                last = c.Items(c.Items.Count - 1)
                c.Items.Insert(0, "/dev/gone")
                c.SelectedIndex = c.Items.Count - 1
                Raise(Main.COMToolStripMenuItem, "OnClick", EventArgs.Empty)
            End Sub)
        Assert.Equal(last, Ask(Function() c.SelectedItem))
    End Sub

    <Fact>
    Public Sub PasswordReadShowsTheStoredPassword()
        Dim b = Blank()
        ' The stored password 708 differs from the 999 in the box, yet the password read must
        ' succeed and show the stored bytes.
        b(172) = AscW("7") : b(173) = AscW("0") : b(174) = AscW("8")
        Radio(b)
        Run(Sub() Main.TextBox写频密码.Text = "999")
        Press(Main.Button读密码)
        Assert.Null(Transfer(AddressOf ReadPrompt))
        Run(Sub() Main.TextBox写频密码.Text = "")
        ' The shown text can carry trailing nul characters, which are trimmed before the compare.
        Assert.Equal("708", Ask(Function() Main.TextBox显示写频密码.Text.TrimEnd(ChrW(0))))
    End Sub

    <Fact>
    Public Sub DebugReadFillsTheCalibrationFields()
        Dim b = Blank()
        ' Among these, 70 at 176 comes back as the standby low-voltage text 70, and 01 90 at
        ' 608–609, read high byte first, comes back as 400.
        b(176) = 70 : b(608) = 1 : b(609) = &H90
        b(640 + 13) = &H2A : b(640 + 14) = &H40
        b(1057) = 37 : b(1280 + 1) = 12
        Radio(b)
        ' Press raises OnClick directly because Button2 sits on the factory tab that Form1_Load
        ' detaches.
        Press(Main.Button2)
        Assert.Null(Transfer(AddressOf ReadPrompt))
        Dim f = Main
        ' This matches the 174 MHz upper limit that Blank writes at 128; none of the bytes set in
        ' this test touch it.
        Assert.Equal("174.00000", Ask(Function() f.TextBoxMaxFreqRang.Text))
        Assert.Equal("70", Ask(Function() f.TextBox待机低压.Text))
        Assert.Equal("400", Ask(Function() f.TextBox低频率.Text))
        Assert.Equal(9D, Ask(Function() f.NumericUpDown_pga_gain.Value))
        Assert.Equal(5D, Ask(Function() f.NumericUpDown_pow_gain.Value))
        Assert.Equal("100", Ask(Function() f.TextBox调试静噪等级1级.Text))
        Assert.Equal(12D, Ask(Function() f.NumericUpDown_SQL1_49H_OPEN.Value))
    End Sub
End Class

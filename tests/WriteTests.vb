Imports SMP328U04

''' <summary>Writing the form into the stand-in radio through the write prompt.</summary>
<Collection("Program")>
Public Class WriteTests

    ''' <summary>Factory channels, then channel 1 with a CTCSS and a DCS tone and a name, channel 2 empty.</summary>
    Private Shared Sub FillForm()
        ' Main is one shared form for every test, so the factory reset comes first and stops edits
        ' left by an earlier test from reaching this one's rows.
        Run(Sub()
                Dim f = Main
                f.恢复出厂设置ToolStripMenuItem.PerformClick()
                f.DataGridView1.Item("Column接收频率", 0).Value = "145.50000"
                f.DataGridView1.Item("Column发射频率", 0).Value = "145.50000"
                f.DataGridView1.Item("Column亚音频解码", 0).Value = "88.5"
                ' A combo box cell's value has to be one of its column's items, so "D023N" is
                ' added to the column once if it is missing.
                If Not f.Column亚音频编码.Items.Contains("D023N") Then f.Column亚音频编码.Items.Add("D023N")
                f.DataGridView1.Item("Column亚音频编码", 0).Value = "D023N"
                f.DataGridView1.Item("Column信道别名", 0).Value = "HOME"
                f.Channel_Nop(1)
                f.ComboBox静噪等级.SelectedIndex = 8
                f.TextBox开机显示1.Text = "ABC123"
            End Sub)
    End Sub

    ''' <summary>
    ''' BitConverter.ToString gives hyphen-separated upper-case hex, e.g. bytes 1 and 171 give
    ''' "01-AB", so a failed compare prints the bytes themselves.
    ''' </summary>
    Private Shared Function Bytes(ByVal b() As Byte, ByVal addr As Integer, ByVal n As Integer) As String
        Return BitConverter.ToString(b, addr, n)
    End Function

    <Fact>
    Public Sub ToneCodesGoBothWays()
        Dim f = Main
        ' Each tone is written to address 3384 and read back with "OFF" as the fallback, so a code
        ' that does not read back as written fails here.
        For Each t In {"88.5", "D023N", "D754I", "OFF"}
            Run(Sub() f.CTCSS_DCS_Freq_Write(3384, t))
            Assert.Equal(t, Ask(Function() CStr(f.CTCSS_DCS_Freq(3384, "OFF"))))
        Next
        ' An empty tone is written over "88.5" and must leave 0xFF at 3384, not the earlier tone.
        Run(Sub()
                f.CTCSS_DCS_Freq_Write(3384, "88.5")
                f.CTCSS_DCS_Freq_Write(3384, "")
            End Sub)
        Assert.Equal(&HFF, Channel_Data_Byte(3384))
    End Sub

    <Fact>
    Public Sub WriteStoresTheFormAtItsAddresses()
        Dim b = Blank()
        ' The byte at 3296 is seeded with 0xFF, so the expected 0xBF shows that the write changed
        ' that byte rather than leaving the seed.
        b(3296) = &HFF
        Radio(b)
        FillForm()
        ' Invoke would not return while the modal write prompt is open, so the click is posted and
        ' Transfer works through WritePrompt from the test thread.
        Post(Sub() Main.写频WToolStripMenuItem.PerformClick())
        Assert.Null(Transfer(AddressOf WritePrompt))
        Dim m = Memory()
        Dim e = Blank()
        Freq(e, 0, 145.5)
        ' The expected receive frequency is 145.5 encoded by Freq into a blank buffer, compared
        ' with the four bytes at 3392.
        Assert.Equal(Bytes(e, 0, 4), Bytes(m, 3392, 4))
        Assert.Equal("03-75-28-13", Bytes(m, 3400, 4))
        Assert.Equal("11-18-16-0E-2B-2B", Bytes(m, 6592, 6))
        Assert.Equal(&HBF, m(3296))
        ' Squelch index 8 from FillForm is expected at address 3281.
        Assert.Equal(8, m(3281))
    End Sub

    <Fact>
    Public Sub WriteNewReadGivesBackTheChannelsAndSettings()
        Radio(Blank())
        FillForm()
        Post(Sub() Main.ToolStripButton4.PerformClick())
        Assert.Null(Transfer(AddressOf WritePrompt))
        ' New clears the form before the read, so every value checked afterwards has to come back
        ' from the radio.
        Run(Sub() Main.新建NToolStripMenuItem.PerformClick())
        Post(Sub() Main.读频RToolStripMenuItem.PerformClick())
        Assert.Null(Transfer(AddressOf ReadPrompt))
        Dim f = Main
        Assert.Equal("145.50000", Ask(Function() CStr(f.DataGridView1.Item("Column接收频率", 0).Value)))
        Assert.Equal("88.5", Ask(Function() CStr(f.DataGridView1.Item("Column亚音频解码", 0).Value)))
        Assert.Equal("D023N", Ask(Function() CStr(f.DataGridView1.Item("Column亚音频编码", 0).Value)))
        Assert.Equal("HOME", Ask(Function() CStr(f.DataGridView1.Item("Column信道别名", 0).Value)))
        Assert.Equal("", Ask(Function() CStr(f.DataGridView1.Item("Column接收频率", 1).Value)))
        ' Row 2 keeps its factory frequency, and rows are zero-based, so row 79 is channel 80 with
        ' the name "CH.080".
        Assert.Equal("136.02500", Ask(Function() CStr(f.DataGridView1.Item("Column接收频率", 2).Value)))
        Assert.Equal("CH.080", Ask(Function() CStr(f.DataGridView1.Item("Column信道别名", 79).Value)))
        Assert.Equal(8, Ask(Function() f.ComboBox静噪等级.SelectedIndex))
        Assert.Equal("ABC123", Ask(Function() f.TextBox开机显示1.Text))
    End Sub

    <Fact>
    Public Sub CtrlShortcutWritesWithoutAClick()
        Radio(Blank())
        FillForm()
        ' The shortcut works only while its checkbox is ticked, and it is unticked afterwards so
        ' that key presses in later tests on the shared form do not start a write.
        Run(Sub() Main.CheckBox写频快捷键Alt.Checked = True)
        PressKey(Keys.ControlKey)
        Assert.Null(Transfer(AddressOf WritePrompt, False))
        Run(Sub() Main.CheckBox写频快捷键Alt.Checked = False)
        Assert.Equal("11-18-16-0E-2B-2B", Bytes(Memory(), 6592, 6))
    End Sub

    <Fact>
    Public Sub F8WritesTheSpreadLimitsTooWithoutAClick()
        Radio(Blank())
        FillForm()
        Run(Sub()
                Main.CheckBox整机快捷键.Checked = True
                ' The lower limit of 140 MHz is expected at 3236, encoded the same way as the
                ' channel frequency.
                Main.TextBoxSpread_MinBrand_1.Text = "140.00000"
            End Sub)
        PressKey(Keys.F8)
        Assert.Null(Transfer(AddressOf WritePrompt, False))
        Run(Sub() Main.CheckBox整机快捷键.Checked = False)
        Dim e = Blank()
        Freq(e, 0, 140)
        Assert.Equal(Bytes(e, 0, 4), Bytes(Memory(), 3236, 4))
    End Sub

    <Fact>
    Public Sub PasswordChangeThenPasswordRead()
        Radio(Blank())
        Run(Sub() Main.TextBox确认新密码.Text = "456")
        Press(Main.Button密码修改)
        Assert.Null(Transfer(AddressOf WritePrompt))
        Run(Sub() Main.TextBox确认新密码.Text = "")
        ' The new password "456" is stored as ASCII, so the characters '4', '5', '6' are the bytes
        ' 0x34, 0x35, 0x36 at address 172.
        Assert.Equal("34-35-36", Bytes(Memory(), 172, 3))
        Press(Main.Button读密码)
        Assert.Null(Transfer(AddressOf ReadPrompt))
        ' Trailing NUL characters are dropped before comparing, so only the three typed characters
        ' count.
        Assert.Equal("456", Ask(Function() Main.TextBox显示写频密码.Text.TrimEnd(ChrW(0))))
    End Sub

    <Fact>
    Public Sub CalibrationWriteThenReadGivesBackItsValues()
        Dim b = Blank()
        Radio(b)
        ' Calibration is read first, so the form holds the radio's values before three of them are
        ' edited.
        Press(Main.Button2)
        Assert.Null(Transfer(AddressOf ReadPrompt))
        Dim f = Main
        Run(Sub()
                f.TextBox待机低压.Text = "88"
                f.NumericUpDown_pga_gain.Value = 17
                f.NumericUpDown_SQL9_49H_OPEN.Value = 40
                f.TextBox调试静噪等级1级.Text = "100"
            End Sub)
        Press(f.Button3)
        Assert.Null(Transfer(AddressOf WritePrompt))
        Assert.Equal(88, Memory()(176))
        ' The edited fields are set to 1, so the second read must bring back 88, 17 and 40 from
        ' the radio; the squelch text is not reset, so its check only shows it survived.
        Run(Sub()
                f.TextBox待机低压.Text = "1"
                f.NumericUpDown_pga_gain.Value = 1
                f.NumericUpDown_SQL9_49H_OPEN.Value = 1
            End Sub)
        Press(f.Button2)
        Assert.Null(Transfer(AddressOf ReadPrompt))
        Assert.Equal("88", Ask(Function() f.TextBox待机低压.Text))
        Assert.Equal(17D, Ask(Function() f.NumericUpDown_pga_gain.Value))
        Assert.Equal(40D, Ask(Function() f.NumericUpDown_SQL9_49H_OPEN.Value))
        Assert.Equal("100", Ask(Function() f.TextBox调试静噪等级1级.Text))
    End Sub
End Class

Imports SMP328U04

''' <summary>The program starts, switches language, and its file and grid jobs work.</summary>
<Collection("Program")>
Public Class ProgramTests

    <Fact>
    Public Sub StartsInEnglishWithVisibleTabs()
        Dim f = Main
        ' ToolStripLabel2 switches to English; the title, menus, labels and combo items asserted
        ' below all follow it.
        Run(Sub() f.ToolStripLabel2.PerformClick())
        Assert.Equal("TC-3674 Programming Software", Ask(Function() f.Text))
        Assert.Equal("&File", Ask(Function() f.文件FToolStripMenuItem.Text))
        ' Only two tab pages show because Form1_Load detaches the factory tab. Controls on that
        ' tab are reached through Press instead.
        Assert.Equal(2, Ask(Function() f.TabControl1.TabPages.Count))
        Assert.Equal("Squelch", Ask(Function() f.Label1.Text))
        Assert.Equal("OFF", Ask(Function() CStr(f.ComboBox繁忙禁发.Items(0))))
        Assert.Equal(199, Ask(Function() f.DataGridView1.RowCount))
    End Sub

    <Fact>
    Public Sub LanguageSwitchKeepsTheChannels()
        Dim f = Main
        Run(Sub()
                f.ToolStripLabel2.PerformClick()
                f.恢复出厂设置ToolStripMenuItem.PerformClick()
                ' Row 0's power is set by item, not by text. Switching to Chinese
                ' (ToolStripLabel1) and back must keep it by position, so Items(0) shows 低 in
                ' Chinese and Low in English.
                f.DataGridView1.Item("Column发射功率", 0).Value = f.Column发射功率.Items(0)
                f.ToolStripLabel1.PerformClick()
            End Sub)
        Assert.Equal("信道设置", Ask(Function() f.TabPage1.Text))
        Assert.Equal("文件(&F)", Ask(Function() f.文件FToolStripMenuItem.Text))
        Assert.Equal("新建", Ask(Function() f.ToolStripButton1.Text))
        Assert.Equal("关闭", Ask(Function() CStr(f.ComboBox繁忙禁发.Items(0))))
        Assert.Equal("136.00000", Ask(Function() CStr(f.DataGridView1.Item("Column接收频率", 0).Value)))
        Assert.Equal("低", Ask(Function() CStr(f.DataGridView1.Item("Column发射功率", 0).Value)))
        Run(Sub() f.ToolStripLabel2.PerformClick())
        Assert.Equal("Channels", Ask(Function() f.TabPage1.Text))
        Assert.Equal("Low", Ask(Function() CStr(f.DataGridView1.Item("Column发射功率", 0).Value)))
        ' Row 1 was never touched, so High is the power the factory reset gave it.
        Assert.Equal("High", Ask(Function() CStr(f.DataGridView1.Item("Column发射功率", 1).Value)))
    End Sub

    <Fact>
    Public Sub NewClearsChannelsAndResetsSettings()
        Dim f = Main
        Run(Sub()
                f.恢复出厂设置ToolStripMenuItem.PerformClick()
                f.ComboBox静噪等级.SelectedIndex = 9
                ' New empties the grid and puts squelch back to index 5 from the 9 set here.
                f.新建NToolStripMenuItem.PerformClick()
            End Sub)
        Assert.Equal("", Ask(Function() CStr(f.DataGridView1.Item("Column接收频率", 0).Value)))
        Assert.Equal(5, Ask(Function() f.ComboBox静噪等级.SelectedIndex))
    End Sub

    <Fact>
    Public Sub SaveThenOpenBringsBackChannelsAndSettings()
        Dim f = Main
        Dim file = IO.Path.GetTempFileName()
        Run(Sub()
                f.恢复出厂设置ToolStripMenuItem.PerformClick()
                f.DataGridView1.Item("Column信道别名", 2).Value = "HOME"
                ' An alias of Nothing must come back as an empty string after the save and reopen.
                f.DataGridView1.Item("Column信道别名", 3).Value = Nothing
                f.ComboBox静噪等级.SelectedIndex = 7
                f.CheckBox省电.Checked = False
                ' This saves the file, clears the form with New, then reopens the file, so only
                ' the file can bring the values back.
                f.WriteLine_Text(file)
                f.新建NToolStripMenuItem.PerformClick()
                f.ReadLine_Text(file)
            End Sub)
        Assert.Equal("HOME", Ask(Function() CStr(f.DataGridView1.Item("Column信道别名", 2).Value)))
        ' Row 2 keeps its factory-reset frequency, 136 + 2 × 0.0125 = 136.025 MHz.
        Assert.Equal("136.02500", Ask(Function() CStr(f.DataGridView1.Item("Column接收频率", 2).Value)))
        Assert.Equal("", Ask(Function() CStr(f.DataGridView1.Item("Column信道别名", 3).Value)))
        Assert.Equal(7, Ask(Function() f.ComboBox静噪等级.SelectedIndex))
        Assert.False(Ask(Function() f.CheckBox省电.Checked))
    End Sub

    <Fact>
    Public Sub FactoryResetFillsEightyChannelsFromTheLowerEdge()
        Dim f = Main
        Run(Sub() f.恢复出厂设置ToolStripMenuItem.PerformClick())
        Assert.Equal("136.00000", Ask(Function() CStr(f.DataGridView1.Item("Column接收频率", 0).Value)))
        ' The reset fills channels in 12.5 kHz steps from 136 MHz. Row 79 is 136 + 79 × 0.0125 =
        ' 136.9875, and row 80 is the first one left empty.
        Assert.Equal("136.98750", Ask(Function() CStr(f.DataGridView1.Item("Column发射频率", 79).Value)))
        Assert.Equal("CH.080", Ask(Function() CStr(f.DataGridView1.Item("Column信道别名", 79).Value)))
        Assert.Equal("", Ask(Function() CStr(f.DataGridView1.Item("Column接收频率", 80).Value)))
    End Sub

    <Fact>
    Public Sub ChannelFrequencyIsSnappedOrRefused()
        Dim f = Main
        Run(Sub()
                ' 145.0031 is snapped to 145.00500 here, and the direct call below snaps 145.0064
                ' to 145.00625.
                f.DataGridView1.CurrentCell = f.DataGridView1.Item(0, 5)
                f.DataGridView1.Item(0, 5).Value = "145.0031"
                f.Input_Freq_culi("Column接收频率")
            End Sub)
        Assert.Equal("145.00500", Ask(Function() CStr(f.DataGridView1.Item(0, 5).Value)))
        Assert.Equal(145.00625, Ask(Function() CDbl(f.Freq_Change_Value(145.0064, 600000000, 100000000))))
        ' Post is used, not Run, because 700 is refused with a message box, which would hold a
        ' waiting call until CloseMessageBox shuts it.
        Post(Sub()
                 f.DataGridView1.Item(0, 5).Value = "700"
                 f.Input_Freq_culi("Column接收频率")
             End Sub)
        Assert.Equal("TC-3674", CloseMessageBox())
        ' Once the box is closed, the cell is cleared and F_Freq is false.
        Assert.True(WaitFor(Function() CStr(f.DataGridView1.Item(0, 5).Value) = "" And Not f.F_Freq))
    End Sub
End Class

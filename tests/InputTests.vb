Imports System.ComponentModel

''' <summary>The settings boxes' own key and leave rules, as the user types into them.</summary>
<Collection("Program")>
Public Class InputTests

    ''' <summary>Types the keys into the box (a key is added unless a KeyPress handler swallows it), then leaves it.</summary>
    Private Shared Sub TypeAndLeave(ByVal c As Control, ByVal keys As String)
        ' Starting from an empty box means the result holds only the typed keys that no KeyPress
        ' handler swallowed through e.Handled.
        c.Text = ""
        For Each k In keys
            Dim e As New KeyPressEventArgs(k)
            Raise(c, "OnKeyPress", e)
            If Not e.Handled Then c.Text &= k
        Next
        ' Leaving the box is imitated by raising Validating alone. The box's own rule then
        ' rewrites or clears what was typed.
        Raise(c, "OnValidating", New CancelEventArgs())
    End Sub

    <Fact>
    Public Sub VfoToneBoxesKeepTheirOwnRulesAndAWriteEnds()
        Dim f = Main
        ' A blank image has the erased password FF FF FF, so the radio accepts the password frame
        ' and the write at the end of this test reaches its memory.
        Radio(Blank())
        Run(Sub()
                f.恢复出厂设置ToolStripMenuItem.PerformClick()
                f.ComboBox亚音频解码.Text = "88.5"
                TypeAndLeave(f.ComboBox亚音频编码, "100")
            End Sub)
        Assert.Equal("100.0", Ask(Function() f.ComboBox亚音频编码.Text))
        ' D1x is no tone the box keeps, so it falls back to OFF, and the decode box set earlier
        ' must still read 88.5.
        Run(Sub() TypeAndLeave(f.ComboBox亚音频编码, "D1x"))
        Assert.Equal("OFF", Ask(Function() f.ComboBox亚音频编码.Text))
        Assert.Equal("88.5", Ask(Function() f.ComboBox亚音频解码.Text))
        Post(Sub() f.写频WToolStripMenuItem.PerformClick())
        Assert.Null(Transfer(AddressOf WritePrompt))
        ' A write that succeeds returns no message box. The OFF encode tone then sits in the
        ' radio's image as FF FF at bytes 3386–3387.
        Assert.Equal("FF-FF", BitConverter.ToString(Memory(), 3386, 2))
    End Sub

    <Fact>
    Public Sub PttIdTakesDtmfKeysAndBandCountSetsTheBandNumbers()
        Dim f = Main
        Run(Sub()
                ' The X is swallowed, so typing 12X4 leaves 124. Choosing band count index 1
                ' rebuilds the band-number list as 0 and 1.
                TypeAndLeave(f.TextBoxPTTID, "12X4")
                f.ComboBox频段数.SelectedIndex = 1
            End Sub)
        Assert.Equal("124", Ask(Function() f.TextBoxPTTID.Text))
        Assert.Equal(New Object() {0, 1}, Ask(Function() f.ComboBox频段号.Items.Cast(Of Object).ToArray()))
    End Sub

    <Fact>
    Public Sub VfoFrequencyBoxTakesALoneDotAsEmptyBesideAnEmptyBox()
        Dim f = Main
        Run(Sub()
                f.TextBox发射频率.Text = ""
                TypeAndLeave(f.TextBox接收频率, ".")
                ' LostFocus follows Validating. A lone dot next to the emptied transmit box counts
                ' as empty and ends as 144.00000.
                Raise(f.TextBox接收频率, "OnLostFocus", EventArgs.Empty)
            End Sub)
        Assert.Equal("144.00000", Ask(Function() f.TextBox接收频率.Text))
    End Sub

    <Fact>
    Public Sub MusicTableSkipsCharactersItDoesNotKnow()
        Dim f = Main
        ' Only 1, 2 and 0 add anything: they give the six bytes before the 255 run, while the
        ' space and the comma give none.
        Run(Sub() f.GetMusicTAB("1 2,0", 10, 5))
        Assert.Equal({2, 5, 7, 10, 1, 10, 255, 255}, SMP328U04.Temp_TAB.Take(8).ToArray())
    End Sub
End Class

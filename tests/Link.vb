Imports System.IO
Imports System.Reflection

''' <summary>
''' Starts the stand-in radio behind a pseudo-terminal (stubs/radio-link.sh) once for all tests, points
''' Form1's port at it, and runs the program's transfers the way a user starts them.
''' </summary>
Public Module Link
    Public ReadOnly Tty As String = Path.Combine(Path.GetTempPath(), "smp328u04-test-tty")
    Public ReadOnly Image As String = Path.Combine(Path.GetTempPath(), "smp328u04-test.bin")
    Private link As Process

    Private Sub Start()
        Dim stubs = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(New Uri(GetType(Link).Assembly.CodeBase).LocalPath), "..", "..", "..", "..", "stubs"))
        ' Its output goes nowhere, so a link left running cannot hold the test run's output open.
        link = Process.Start("bash", "-c ""exec bash '" & Path.Combine(stubs, "radio-link.sh") & "' " & Tty & " " & Image & " >/dev/null 2>&1""")
        Dim limit = DateTime.Now.AddSeconds(120)
        While Not File.Exists(Tty) And DateTime.Now < limit
            Threading.Thread.Sleep(100)
        End While
        Assert.True(File.Exists(Tty))
    End Sub

    ''' <summary>Stops the link with SIGTERM, which lets the script take its socat down too.</summary>
    Public Sub StopLink()
        If link IsNot Nothing Then Process.Start("kill", link.Id.ToString).WaitForExit()
    End Sub

    ''' <summary>A blank memory image with an erased password (FF FF FF) and the 136–174 MHz range and spread limits.</summary>
    Public Function Blank() As Byte()
        Dim b(10768) As Byte
        b(172) = &HFF : b(173) = &HFF : b(174) = &HFF
        Freq(b, 128, 174) : Freq(b, 132, 136)
        Freq(b, 3236, 136) : Freq(b, 3240, 174) : Freq(b, 3244, 144) : Freq(b, 3248, 147)
        Return b
    End Function

    ''' <summary>Puts a frequency in MHz at addr, most significant byte first, in Hz.</summary>
    Public Sub Freq(ByVal b() As Byte, ByVal addr As Integer, ByVal mhz As Double)
        Dim hz = CUInt(mhz * 1000000)
        For i = 0 To 3
            b(addr + i) = CByte((hz >> (24 - 8 * i)) And &HFF)
        Next
    End Sub

    ''' <summary>Hands the radio this image (it loads its file on every connection) and links Form1 to it.</summary>
    Public Sub Radio(ByVal b() As Byte)
        If link Is Nothing Then Start()
        File.WriteAllBytes(Image, b)
        Run(Sub() If Main.SerialPort1.PortName <> Tty Then Main.SerialPort1.PortName = Tty)
    End Sub

    ''' <summary>The radio's memory image now.</summary>
    Public Function Memory() As Byte()
        Return File.ReadAllBytes(Image)
    End Function

    Public Function ReadPrompt() As SMP328U04.读频提示框
        Return SMP328U04.My.MyProject.Forms.读频提示框
    End Function

    Public Function WritePrompt() As SMP328U04.写频提示框
        Return SMP328U04.My.MyProject.Forms.写频提示框
    End Function

    ''' <summary>On the UI thread: raises the control's event through its On… method, as Windows Forms does.</summary>
    Public Sub Raise(ByVal c As Object, ByVal name As String, ByVal e As EventArgs)
        c.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {e})
    End Sub

    ''' <summary>Clicks a control as the user would, also one on a factory tab that Form1_Load detaches.</summary>
    Public Sub Press(ByVal c As Object)
        Post(Sub() Raise(c, "OnClick", EventArgs.Empty))
    End Sub

    ''' <summary>Presses a key on Form1 as the user would (KeyPreview sends it to Form1_KeyDown).</summary>
    Public Sub PressKey(ByVal key As Keys)
        Post(Sub() Raise(Main, "OnKeyDown", New KeyEventArgs(key)))
    End Sub

    ''' <summary>
    ''' Waits for the prompt that the user's action opened, presses its button unless the prompt starts by
    ''' itself, and returns once the prompt has closed; a message box on the way is closed and returned.
    ''' </summary>
    Public Function Transfer(ByVal prompt As Func(Of Form), Optional ByVal click As Boolean = True) As String
        Assert.True(WaitFor(Function() prompt().Visible))
        If click Then Post(Sub() DirectCast(prompt().Controls.Find("Button1", True)(0), Button).PerformClick())
        Dim box As String = Nothing
        Assert.True(WaitFor(Function()
                                box = If(TakeMessageBox(), box)
                                Return Not prompt().Visible
                            End Function, 90))
        Return box
    End Function
End Module

' Runs the serial exchange that reads or writes the byte image Channel_Data_Byte in blocks, and
' converts fields of that image to and from display text. Each DataReceived event reads a fixed
' number of bytes, Rsr232Received_JS, and acts on them according to RSR232Stact: 0 waits for the
' handshake answer and sends the password, 1 checks the password answer and sends the first block
' frame, and 2 handles each block reply. The send and receive buffers, the expected count, the
' receive index and the page/address/count fields are shared form state that every step rewrites.
' The helper functions decode or encode frequencies, names, tone codes, channel bitmaps and a
' melody at given offsets of the same image.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging

Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Bytes left in the port stay there until enough have arrived. Each reply is judged by its
    ''' first byte: C_UART_COM_TURE moves on, C_UART_COM_ERROR repeats the last step, and in state 2
    ''' the write-command code opens a read reply.
    ''' </summary>
    Private Sub SerialPort1_DataReceived(ByVal sender As Object, ByVal e As System.IO.Ports.SerialDataReceivedEventArgs) Handles SerialPort1.DataReceived
        Dim I As Integer
        If F_RSR232_End = True Then Exit Sub
        ' With fewer bytes waiting than expected, nothing is consumed, and a later event tries
        ' again.
        If SerialPort1.BytesToRead < Rsr232Received_JS Then
            Exit Sub
        End If
        ' The index is 0 except while the tail of a read reply is collected after its first byte.
        SerialPort1.Read(Rsr232ReceivedBuffe, Rsr232ReceivedBuffe_Index, Rsr232Received_JS)
        Select Case RSR232Stact
            Case 0
                If Rsr232ReceivedBuffe(0) = C_UART_COM_TURE Then
                    RSR232Time = C_UART_TIMEOUT
                    RSR232Stact = 1
                    ' The password answer is read only once 18 bytes are waiting, and state 1
                    ' tests only its first byte.
                    Rsr232Received_JS = 18
                    SerialPort1.DiscardNull = True
                    Rsr232SendBuffe(0) = Parrword_Byte_Tab(0)
                    Rsr232SendBuffe(1) = Parrword_Byte_Tab(1)
                    Rsr232SendBuffe(2) = Parrword_Byte_Tab(2)

                    ' Each frame carries Get_XOR of the bytes before it, placed directly after
                    ' them: here bytes 0 to 2 give byte 3, and 4 bytes are sent.
                    Rsr232SendBuffe(3) = Get_XOR(Rsr232SendBuffe, 3)
                    SerialPort1.Write(Rsr232SendBuffe, 0, 4)
                ElseIf Rsr232ReceivedBuffe(0) = C_UART_COM_ERROR Then
                    ' An error answer restarts the handshake and expects a single byte again.
                    Rsr232Received_JS = 1
                    UART_Send_COM_START()
                End If
            Case 1
                ' Any first byte other than the acknowledge code stops Timer1, shows the message
                ' in the current language and leaves through RSR232_OverTime_Exit.
                If Rsr232ReceivedBuffe(0) <> C_UART_COM_TURE Then
                    Timer1.Enabled = False
                    Select Case Language
                        Case "en"
                            MsgBox("Parrword Error,Failed to respond, please try again!!!", MsgBoxStyle.Exclamation, Type)
                        Case "zh-CHS"
                            MsgBox("写频密码错误，请重输或检测线路!!!", MsgBoxStyle.Exclamation, Type)
                    End Select
                    RSR232_OverTime_Exit()
                    Exit Sub
                End If
                RSR232Time = C_UART_TIMEOUT
                RSR232Stact = 2
                SerialPort1.DiscardNull = False
                ' Header layout is command, page, address, count, and the image offset is page *
                ' 256 + address; for example page &HC with address &HA0 is 3232.
                Rsr232SendBuffe(0) = RSR232Com
                Rsr232SendBuffe(1) = RSR232Page
                Rsr232SendBuffe(2) = RSR232Add
                Rsr232SendBuffe(3) = RSR232ByteJS
                ' JianDouValue grows by the block count each time a block is sent or stored.
                JianDouValue += RSR232ByteJS
                Select Case RSR232Com
                    Case C_UART_COM_WRITEDATA        '写数据(16位)
                        Rsr232Received_JS = 1
                        For I = 0 To Rsr232SendBuffe(3) - 1
                            Rsr232SendBuffe((I) + 4) = Channel_Data_Byte(Rsr232SendBuffe(1) * 256 + Rsr232SendBuffe(2) + I)
                        Next
                        ' The checksum sits at index count + 4 and the frame is count + 5 bytes;
                        ' with count 16 the data fills bytes 4 to 19, the checksum is byte 20, and
                        ' 21 bytes go out.
                        Rsr232SendBuffe((Rsr232SendBuffe(3)) + 4) = Get_XOR(Rsr232SendBuffe, (Rsr232SendBuffe(3)) + 4)
                        SerialPort1.Write(Rsr232SendBuffe, 0, Rsr232SendBuffe(3) + 4 + 1)
                        ' Here the first frame is sent before Get_RSR232_Address is called; state
                        ' 2 calls it before building the frame instead.
                        Get_RSR232_Address()
                    Case C_UART_COM_READDATA        '读数据(16位)
                        Rsr232Received_JS = 1
                        Rsr232SendBuffe(4) = Get_XOR(Rsr232SendBuffe, 4)
                        SerialPort1.Write(Rsr232SendBuffe, 0, 5)
                        Get_RSR232_Address()
                End Select
            Case 2
                SerialPort1.DiscardNull = False
                Select Case RSR232Com
                    Case C_UART_COM_WRITEDATA
                        ' In write mode an acknowledge sends the next block, and an error resends
                        ' the frame still in the buffer.
                        Select Case Rsr232ReceivedBuffe(0)
                            Case C_UART_COM_TURE
                                RSR232Time = C_UART_TIMEOUT
                                JianDouValue += RSR232ByteJS
                                SerialPort1.DiscardNull = False
                                Rsr232Received_JS = 1
                                ' The header is reloaded from the shared fields; the frame is then
                                ' built from whatever bytes 1 to 3 hold after Get_RSR232_Address
                                ' returns.
                                Rsr232SendBuffe(0) = RSR232Com
                                Rsr232SendBuffe(1) = RSR232Page
                                Rsr232SendBuffe(2) = RSR232Add
                                Rsr232SendBuffe(3) = RSR232ByteJS
                                If F_Debugging = True Then GoTo NextAddress
                                If F_Debugging_Type = True Then GoTo NextAddress
                                Dim PC_Temp_Address As Integer = Rsr232SendBuffe(1) * 256 + Rsr232SendBuffe(2)
                                ' At offset 3232 only the buffer moves to &HC * 256 + &HB8 = 3256
                                ' with 8 bytes, leaving RSR232Page and RSR232Add alone. At 3248
                                ' the shared fields move as well, to 3264. Both debugging flags
                                ' bypass this.
                                If PC_Temp_Address = 3232 Then
                                    Rsr232SendBuffe(1) = &HC                   '所属组
                                    Rsr232SendBuffe(2) = &HB8
                                    Rsr232SendBuffe(3) = 8
                                ElseIf PC_Temp_Address = 3232 + 16 Then
                                    RSR232Page = &HC                   '所属组
                                    RSR232Add = &HC0
                                    Rsr232SendBuffe(1) = RSR232Page
                                    Rsr232SendBuffe(2) = RSR232Add
                                End If
NextAddress:
                                Get_RSR232_Address()
                                ' Once the end flag is set, no further frame is sent.
                                If F_RSR232_End = True Then
                                    Exit Sub
                                End If
                                For I = 0 To Rsr232SendBuffe(3) - 1
                                    Rsr232SendBuffe((I) + 4) = Channel_Data_Byte(Rsr232SendBuffe(1) * 256 + Rsr232SendBuffe(2) + I)
                                Next
                                ' Channel blocks are 16 bytes apart from 3392. With CHSUM = 199
                                ' the last one checked starts at 3392 + 198 * 16 = 6560. A block
                                ' whose first 4 bytes are all FF is sent with a count of 1, so the
                                ' frame is 6 bytes.
                                If Rsr232SendBuffe(1) * 256 + Rsr232SendBuffe(2) >= C_CHAddress Then
                                    If Rsr232SendBuffe(1) * 256 + Rsr232SendBuffe(2) <= C_CHAddress + (CHSUM - 1) * 16 Then
                                        If BitConverter.ToString(Rsr232SendBuffe, 4, 4) = "FF-FF-FF-FF" Then
                                            Rsr232SendBuffe(3) = 1
                                        End If
                                    End If
                                End If

                                ' The checksum is placed after the count is possibly cut to 1, so
                                ' a shortened frame is count 1 plus 5 bytes.
                                Rsr232SendBuffe((Rsr232SendBuffe(3)) + 4) = Get_XOR(Rsr232SendBuffe, (Rsr232SendBuffe(3)) + 4)

                                SerialPort1.Write(Rsr232SendBuffe, 0, Rsr232SendBuffe(3) + 4 + 1)
                            Case C_UART_COM_ERROR
                                ' The previous frame is sent again unchanged, with the same
                                ' length.
                                SerialPort1.Write(Rsr232SendBuffe, 0, Rsr232SendBuffe(3) + 4 + 1)
                        End Select
                    Case C_UART_COM_READDATA
                        Select Case Rsr232ReceivedBuffe(0)
                            ' In read mode the device's data reply begins with the write-command
                            ' code, not the acknowledge code.
                            Case C_UART_COM_WRITEDATA                   '读数据(16位)
                                RSR232Time = C_UART_TIMEOUT
                                ' The reply arrives in two reads: first 1 byte, then count + 4
                                ' more placed from index 1. Bytes 1 and 2 then give the offset,
                                ' byte 3 the count, the data starts at byte 4, and the checksum is
                                ' last. With count 16 the second read waits for 20 bytes.
                                If Rsr232Received_JS = 1 Then
                                    Rsr232Received_JS = Rsr232SendBuffe(3) + 4
                                    Rsr232ReceivedBuffe_Index = 1
                                Else
                                    ' Resetting the index makes the next reply's first byte land
                                    ' at 0 again, which the tests on byte 0 rely on.
                                    Rsr232ReceivedBuffe_Index = 0 '重要
                                    JianDouValue += RSR232ByteJS
                                    For I = 0 To Rsr232ReceivedBuffe(3) - 1
                                        ' The data is stored at the offset and count given by the
                                        ' reply, not by the request.
                                        Channel_Data_Byte(Rsr232ReceivedBuffe(1) * 256 + Rsr232ReceivedBuffe(2) + I) = Rsr232ReceivedBuffe(4 + I)
                                    Next
                                    Rsr232SendBuffe(0) = RSR232Com
                                    Rsr232SendBuffe(1) = RSR232Page
                                    Rsr232SendBuffe(2) = RSR232Add
                                    Rsr232SendBuffe(3) = RSR232ByteJS
                                    Get_RSR232_Address()
                                    If F_RSR232_End = True Then
                                        Exit Sub
                                    End If
                                    ' The next request is a 5-byte frame (header plus checksum),
                                    ' and its reply again starts with a 1-byte read.
                                    Rsr232Received_JS = 1
                                    Rsr232SendBuffe(4) = Get_XOR(Rsr232SendBuffe, (4))
                                    SerialPort1.Write(Rsr232SendBuffe, 0, 4 + 1)
                                End If
                            Case C_UART_COM_ERROR
                                ' An error resends the 5-byte read request still in the buffer.
                                SerialPort1.Write(Rsr232SendBuffe, 0, 4 + 1)
                        End Select
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' The 4 bytes at Address are big-endian and are reversed for BitConverter, which reads in
    ''' machine (little-endian) order. Example: 08 AC 27 60 gives 145500000, returned as "145.50000"
    ''' when MinFreq &lt;= value &lt;= MaxFreq. A value outside that range returns an empty string.
    ''' </summary>
    Public Function Channel_Freq(ByVal Address As Integer)
        Dim Temp_TAB(3) As Byte
        Dim Temp_Value As Double = 0
        Dim Temp_Name As String = ""
        For i = 0 To 3
            Temp_TAB(3 - i) = Channel_Data_Byte(Address + i)
        Next
        If True Then
            Temp_Value = BitConverter.ToUInt32(Temp_TAB, 0)    '转成整型
        Else
            Temp_Value += ((Temp_TAB(0) And &HF0) >> 4) * 10000000   '十MHZ
            Temp_Value += (Temp_TAB(0) And &HF) * 1000000       'MHz	
            Temp_Value += ((Temp_TAB(1) And &HF0) >> 4) * 100000   '百KHz
            Temp_Value += (Temp_TAB(1) And &HF) * 10000       '十KHz
            Temp_Value += ((Temp_TAB(2) And &HF0) >> 4) * 1000                '千Hz
            Temp_Value += (Temp_TAB(2) And &HF) * 100              '百Hz
            Temp_Value += ((Temp_TAB(3) And &HF0) >> 4) * 10           '十Hz
            Temp_Value += (Temp_TAB(3) And &HF) * 1             '个Hz
            Temp_Value *= 10
        End If

        If MaxFreq >= Temp_Value Then
            If Temp_Value >= MinFreq Then
                Temp_Value /= 1000000
                Temp_Name = String.Format("{0:000.00000}", Temp_Value)
            Else
                Temp_Name = ""
            End If
        Else
            Temp_Name = ""
        End If
        Return Temp_Name
    End Function

    ''' <summary>
    ''' Decodes like Channel_Freq, but against SFTMinFreq and SFTMaxFreq, and gives "000.00000"
    ''' instead of an empty string when out of range.
    ''' </summary>
    Public Function SFT_Freq(ByVal Address As Integer)
        Dim Temp_TAB(3) As Byte
        Dim Temp_Value As Double = 0
        Dim Temp_Name As String = ""
        For i = 0 To 3
            Temp_TAB(3 - i) = Channel_Data_Byte(Address + i)
        Next
        If True Then
            Temp_Value = BitConverter.ToUInt32(Temp_TAB, 0)    '转成整型
        Else
            Temp_Value += ((Temp_TAB(3) And &HF0) >> 4) * 10000000   '十MHZ
            Temp_Value += (Temp_TAB(3) And &HF) * 1000000       'MHz	
            Temp_Value += ((Temp_TAB(2) And &HF0) >> 4) * 100000   '百KHz
            Temp_Value += (Temp_TAB(2) And &HF) * 10000       '十KHz
            Temp_Value += ((Temp_TAB(1) And &HF0) >> 4) * 1000                '千Hz
            Temp_Value += (Temp_TAB(1) And &HF) * 100              '百Hz
            Temp_Value += ((Temp_TAB(0) And &HF0) >> 4) * 10           '十Hz
            Temp_Value += (Temp_TAB(0) And &HF) * 1             '个Hz
            Temp_Value *= 10
        End If

        If SFTMaxFreq >= Temp_Value Then
            If Temp_Value >= SFTMinFreq Then
                Temp_Value /= 1000000
                Temp_Name = String.Format("{0:000.00000}", Temp_Value)
            Else
                Temp_Name = "000.00000"
            End If
        Else
            Temp_Name = "000.00000"
        End If
        Return Temp_Name
    End Function
    ''' <summary>
    ''' Each of the 6 bytes is an index into ASCII_TAB; a byte past the table's end adds nothing,
    ''' and trailing spaces are trimmed. GetASCIIIndex does the reverse lookup.
    ''' </summary>
    Public Function Channel_Name(ByVal Address As Integer)
        Dim Temp_TAB(5) As Byte
        Dim Temp_Name As String = ""
        For i = 0 To 5
            If Channel_Data_Byte(i + Address) > UBound(ASCII_TAB) Then
                Temp_Name = Temp_Name + ""
            Else
                Temp_Name = Temp_Name + ASCII_TAB(Channel_Data_Byte(i + Address))
            End If
        Next
        Return RTrim(Temp_Name)
    End Function

    ''' <summary>
    ''' The two bytes are joined as four hex digits. "FFFF" returns the caller's Temp_Name
    ''' unchanged.
    ''' </summary>
    Public Function CTCSS_DCS_Freq(ByVal Address As Integer, ByVal Temp_Name As String)
        Dim Temp_TAB(0) As Byte
        Dim Temp_Value As String = ""
        Dim i As Double
        Dim Temp_ID As Integer
        For Temp_ID = 0 To 1
            Temp_TAB(0) = Channel_Data_Byte(Address + Temp_ID)
            Temp_Value = Temp_Value + BitConverter.ToString(Temp_TAB)
        Next
        If "FFFF" = Temp_Value Then
            Temp_Value = Temp_Name
        Else
            If True Then
                ' Bit &H20 of the first byte selects the "D" form: the low 9 bits are shown in
                ' octal, with "I" when bit &H80 is set and "N" otherwise. Example: 28 13 gives
                ' &H13 = 19, octal "23", so "D023N".
                If Channel_Data_Byte(Address) And &H20 Then
                    i = CLng("&H" & Temp_Value) And &H1FF
                    ' Oct returns the octal digits as text; storing them in an Integer reads them
                    ' as a decimal number, so D3 pads them to three digits.
                    Temp_ID = Oct(i)
                    If Channel_Data_Byte(Address) And &H80 Then
                        Temp_Value = "D" + String.Format("{0:D3}", Temp_ID) + "I"
                    Else
                        Temp_Value = "D" + String.Format("{0:D3}", Temp_ID) + "N"
                    End If
                Else
                    ' Otherwise the whole 16-bit value is in tenths. Example: 03 3F is 831, shown
                    ' as "83.1".
                    i = CDbl("&H" & Temp_Value) / 10
                    Temp_Value = String.Format("{0:###.0}", i)
                End If
            Else
                If Channel_Data_Byte(Address) And &H80 Then
                    If Channel_Data_Byte(Address) And &H40 Then
                        Temp_Value = "D" + Temp_Value.Substring(1, 3) + "I"
                    Else
                        Temp_Value = "D" + Temp_Value.Substring(1, 3) + "N"
                    End If
                Else
                    i = CDbl(Temp_Value) / 10
                    Temp_Value = String.Format("{0:###.0}", i)
                End If
            End If
        End If
        Return Temp_Value
    End Function

    ''' <summary>
    ''' Reverses Channel_Freq: the MHz value times 1000000 is stored big-endian. Example: 145.5
    ''' becomes 145500000, written as 08 AC 27 60.
    ''' </summary>
    Public Sub Channel_Freq_Write(ByVal Address As Integer, ByVal Temp_Value As Double)
        Dim Temp_TAB(3) As Byte
        Dim Temp_Hz As UInteger

        Temp_Hz = Temp_Value * 1000000
        Temp_TAB = BitConverter.GetBytes(Temp_Hz)
        Channel_Data_Byte(Address + 0) = Temp_TAB(3)
        Channel_Data_Byte(Address + 1) = Temp_TAB(2)
        Channel_Data_Byte(Address + 2) = Temp_TAB(1)
        Channel_Data_Byte(Address + 3) = Temp_TAB(0)

    End Sub

    Public Sub SFT_Freq_Write(ByVal Address As Integer, ByVal Temp_Value As Double)
        Dim Temp_TAB(3) As Byte
        Dim Temp_Hz As UInteger

        Temp_Hz = Temp_Value * 1000000
        Temp_TAB = BitConverter.GetBytes(Temp_Hz)
        Channel_Data_Byte(Address + 0) = Temp_TAB(3)
        Channel_Data_Byte(Address + 1) = Temp_TAB(2)
        Channel_Data_Byte(Address + 2) = Temp_TAB(1)
        Channel_Data_Byte(Address + 3) = Temp_TAB(0)

    End Sub

    ''' <summary>
    ''' A numeric string is stored as tenths, big-endian, so "83.1" writes 03 3F. A "D" string turns
    ''' its three octal digits into binary and adds &amp;H28 for "N" or &amp;HA8 otherwise, setting
    ''' the bits CTCSS_DCS_Freq tests; "D023N" writes 28 13. Any other text writes FF FF, which
    ''' reads back as the caller's default text.
    ''' </summary>
    Public Sub CTCSS_DCS_Freq_Write(ByVal Address As Integer, ByVal Temp_string As String)
        Dim Temp_Value As UInteger
        Dim Temp_TAB(1) As Byte
        If IsNumeric(Temp_string) Then
            Temp_Value = Temp_string * 10
            Temp_TAB = BitConverter.GetBytes(Temp_Value)
            Channel_Data_Byte(Address + 0) = Temp_TAB(1)
            Channel_Data_Byte(Address + 1) = Temp_TAB(0)
        Else
            If "D" = Mid(Temp_string, 1, 1) Then
                Temp_Value = Temp_string.Substring(1, 3)
                Channel_Data_Byte(Address + 1) = CLng("&H" & Hex("&O" & Temp_Value)) And &HFF
                Channel_Data_Byte(Address + 0) = (CLng("&H" & Hex("&O" & Temp_Value)) And &HFF00) >> 8
                If "N" = Temp_string.Substring(4, 1) Then
                    Channel_Data_Byte(Address + 0) += &H28   '正极性
                Else
                    Channel_Data_Byte(Address + 0) += &HA8   '反极性
                End If
            Else
                Channel_Data_Byte(Address + 1) = &HFF
                Channel_Data_Byte(Address + 0) = &HFF
            End If

        End If

    End Sub

    ''' <summary>
    ''' Any nonzero byte becomes 1.
    ''' </summary>
    Public Function Get_Flag(ByVal i As Byte)
        If i = 0 Then
            i = 0
        Else
            i = 1
        End If
        Return i
    End Function

    ''' <summary>
    ''' Returns 0 when both frequencies are equal, 1 when Tx is above Rx, and 2 when it is below.
    ''' </summary>
    Public Function Get_SFT_Flag(ByVal RxFreq As Double, ByVal TxFreq As Double)
        If RxFreq = TxFreq Then
            Return 0
        End If
        If TxFreq > RxFreq Then
            Return 1
        Else
            Return 2
        End If

    End Function

    ''' <summary>
    ''' Fills the three bytes that state 0 of the receive handler sends. Text is encoded with the
    ''' system default encoding; only its first three bytes are kept, and positions past its end get
    ''' &amp;HFF.
    ''' </summary>
    Public Sub Get_Parrword()
        Dim temp_tab() As Byte
        Dim i As Integer
        If True = F_ReadParrword Then
            Parrword_Byte_Tab(0) = &H35
            Parrword_Byte_Tab(1) = &H32
            Parrword_Byte_Tab(2) = &H30
        Else
            temp_tab = System.Text.Encoding.Default.GetBytes(TextBox写频密码.Text)
            For i = 0 To 2
                If i > UBound(temp_tab) Then
                    Parrword_Byte_Tab(i) = &HFF
                Else
                    Parrword_Byte_Tab(i) = temp_tab(i)
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Returns the position of the first ASCII_TAB entry whose character code equals Temp, or 255
    ''' when there is none.
    ''' </summary>
    Function GetASCIINum(ByVal Temp As Byte)
        For i = 0 To UBound(ASCII_TAB)
            If Asc(ASCII_TAB(i)) = Temp Then
                Return i

            End If

        Next
        Return 255
    End Function
    Function GetASCIIIndex(ByVal TEMP_String As String)
        Dim i As Integer
        For i = 0 To UBound(ASCII_TAB)
            If TEMP_String = ASCII_TAB(i) Then
                Return i
            End If
        Next
        Return 255
    End Function
    ''' <summary>
    ''' Same search as GetASCIINum, over DTMF_Disp_TBL.
    ''' </summary>
    Function GetDTMFNum(ByVal Temp As Byte)
        For i = 0 To UBound(DTMF_Disp_TBL)
            If Asc(DTMF_Disp_TBL(i)) = Temp Then
                Return i

            End If

        Next
        Return 255
    End Function

    ''' <summary>
    ''' Each channel has one bit, eight channels per byte, with the lowest channel in the high bit.
    ''' Example: CHNo 10 uses byte Address + 1, mask &amp;H20. The two command strings clear or set
    ''' that bit; any other string changes nothing.
    ''' </summary>
    Sub CHStatus_Write(ByVal CHNo As Integer, ByVal COM As String, ByVal Address As Integer)
        Dim TempTab() As Byte = {&H80, &H40, &H20, &H10, &H8, &H4, &H2, &H1}
        Address += CHNo >> 3   '当前信道的字节位置
        If COM = "删除" Then
            Channel_Data_Byte(Address) = Channel_Data_Byte(Address) And Not TempTab(CHNo And &H7)
        ElseIf COM = "添加" Then
            Channel_Data_Byte(Address) = Channel_Data_Byte(Address) Or TempTab(CHNo And &H7)
        End If
    End Sub
    ''' <summary>
    ''' Uses the same byte and bit mapping as CHStatus_Write and returns 1 when the bit is set, else
    ''' 0.
    ''' </summary>
    Function CHStatus_Read(ByVal CHNo As Integer, ByVal Address As Integer)
        Dim B As Byte
        Dim TempTab() As Byte = {&H80, &H40, &H20, &H10, &H8, &H4, &H2, &H1}
        Address += CHNo >> 3   '当前信道的字节位置
        B = Channel_Data_Byte(Address)
        If B And TempTab(CHNo And &H7) Then
            Return 1
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Builds the shared Temp_TAB array: index 0 holds the note count, index 1 MuteDelay, then note
    ''' and duration pairs from index 2, closed by &amp;HFF for "0" or &amp;HFE for "@", then
    ''' &amp;HFF. The string must reach a "0" or "@", because indexing runs on until one is found.
    ''' Example: "1,2-0" with delays 10 and 5 gives 2, 5, 0, 10, 8, 20, FF, FF.
    ''' </summary>
    Public Sub GetMusicTAB(ByVal TEMP_String As String, ByVal TONEDelay As Integer, ByVal MuteDelay As Integer)
        Dim I As Integer = 0
        Dim Temp_ID As Integer = 2
        Dim Temp_Value As Integer = 0
        Do

            ' Characters that are neither a note, "0", "@" nor a modifier, such as "|" or a space,
            ' are skipped.
            Do While InStr("01234567@-_.", TEMP_String.Chars(I)) = 0
                I += 1
            Loop
            If TEMP_String.Chars(I) = "0" Or TEMP_String.Chars(I) = "@" Then
                Temp_TAB(0) = Temp_Value
                Temp_TAB(1) = MuteDelay
                If TEMP_String.Chars(I) = "0" Then
                    Temp_TAB(Temp_ID) = &HFF
                Else
                    Temp_TAB(Temp_ID) = &HFE
                End If
                Temp_TAB(Temp_ID + 1) = &HFF
                Exit Sub
            End If

            ' Notes 1 to 7 give codes 0 to 6 when followed by ",", 14 to 20 when followed by "'",
            ' and 7 to 13 otherwise; the two-character forms consume both characters.
            If (Asc(TEMP_String.Chars(I)) > Asc("0")) And (Asc(TEMP_String.Chars(I)) < Asc("8")) Then
                Temp_Value += 1
                Select Case TEMP_String.Chars(I + 1)
                    Case ","
                        Temp_TAB(Temp_ID) = Asc(TEMP_String.Chars(I)) - Asc("0") - 1
                        I += 2

                    Case "'"
                        Temp_TAB(Temp_ID) = Asc(TEMP_String.Chars(I)) - Asc("0") + 14 - 1
                        I += 2

                    Case Else
                        Temp_TAB(Temp_ID) = Asc(TEMP_String.Chars(I)) - Asc("0") + 7 - 1
                        I += 1
                End Select
                Temp_ID += 1

            End If
            ' Each duration starts at TONEDelay and is then changed by any modifiers that follow.
            Temp_TAB(Temp_ID) = TONEDelay

            GoTo CheckModifier

' "-" adds another TONEDelay, "_" halves the duration, and "." multiplies it by 1.5; several
' modifiers apply in order.
ApplyModifier:
            If TEMP_String.Chars(I) = "-" Then
                Temp_TAB(Temp_ID) += TONEDelay
            ElseIf TEMP_String.Chars(I) = "_" Then
                Temp_TAB(Temp_ID) /= 2
            ElseIf TEMP_String.Chars(I) = "." Then
                Temp_TAB(Temp_ID) = Temp_TAB(Temp_ID) + Temp_TAB(Temp_ID) / 2
            End If
            I += 1

CheckModifier:
            If (TEMP_String.Chars(I) = "-") Or (TEMP_String.Chars(I) = "_") Or (TEMP_String.Chars(I) = ".") Then
                GoTo ApplyModifier
            End If
            ' Moves past the duration so the next note code goes into the following slot.
            Temp_ID += 1
        Loop

    End Sub
End Class

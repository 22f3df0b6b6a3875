Public Class 读频提示框

    ''' <summary>
    ''' Starts a read. Form1.Timer1_Tick ends it and closes this dialog through FormClose.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button1.Enabled = False
        开始传输(C_UART_COM_READDATA, F_ReadParrword)
        If F_COM_TrueOrFlase Then Button1.Enabled = True
    End Sub

    ''' <summary>
    ''' Calls Form1.RSR232_Start with the first block of the mode the flags set: Debug_I2CAddress_TAB(0),
    ''' Parrword_I2CAddress_TAB(0) when parrword is True, else the serial-number sequence from page 0
    ''' add 32. Shared with 写频提示框.
    ''' </summary>
    Friend Shared Sub 开始传输(ByVal com As Byte, ByVal parrword As Boolean)
        Dim v As Integer = 32
        If F_Debugging Then
            v = Debug_I2CAddress_TAB(0)
        ElseIf parrword Then
            v = Parrword_I2CAddress_TAB(0)
        Else
            F_ReadSerialNo = True
        End If
        Form1.RSR232_Start(com, v \ 256, v Mod 256)
    End Sub
End Class

Public Class 写频提示框

    ''' <summary>
    ''' Copies the screen into Channel_Data_Byte, then starts a write. Form1.Timer1_Tick ends it and
    ''' closes this dialog through FormClose.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Button1.Enabled = False
        Form1.Channel_Data_Write()
        读频提示框.开始传输(C_UART_COM_WRITEDATA, F_WriteParrword)
        If F_COM_TrueOrFlase Then Button1.Enabled = True
    End Sub

    ''' <summary>
    ''' Form1_KeyDown enables Timer1 before ShowDialog: the first tick while the dialog is shown
    ''' stops the timer and starts the write once, as a click would.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Not Visible Then Return
        Timer1.Enabled = False
        If Button1.Enabled Then Button1_Click(sender, e)
    End Sub
End Class

' Stand-in for System.IO.Ports.SerialPort's missing parts under Mono: DataReceived is never raised
' and DiscardNull = True throws there. This raises DataReceived from a UI-thread timer instead.
Imports System.IO.Ports

Public Class MonoSerialPort
    Inherits SerialPort

    Private WithEvents Poll As New System.Windows.Forms.Timer With {.Interval = 10, .Enabled = True}
    Private Busy As Boolean

    ' Raised on the UI thread, every tick while bytes wait. e is Nothing: its constructor is internal.
    Public Shadows Event DataReceived As SerialDataReceivedEventHandler

    ' Stored only; nulls are never dropped.
    Public Shadows Property DiscardNull As Boolean

    Public Sub New()
    End Sub

    Public Sub New(container As System.ComponentModel.IContainer)
        container.Add(Me)
    End Sub

    Private Sub Poll_Tick(sender As Object, e As EventArgs) Handles Poll.Tick
        ' The handler can reach Application.DoEvents (RSR232_Exit) or a MsgBox; no tick re-enters it.
        If Busy OrElse Not IsOpen OrElse BytesToRead = 0 Then Return
        Busy = True
        Try
            RaiseEvent DataReceived(Me, Nothing)
        Finally
            Busy = False
        End Try
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then Poll.Dispose()
        MyBase.Dispose(disposing)
    End Sub
End Class

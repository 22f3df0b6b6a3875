' Stand-in for System.IO.Ports.SerialPort's missing parts under Mono: DataReceived is never raised
' and DiscardNull = True throws there. This raises DataReceived from a UI-thread timer instead.
Imports System.IO.Ports

Public Class MonoSerialPort
    Inherits SerialPort

    Private WithEvents Poll As New System.Windows.Forms.Timer With {.Interval = 10}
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

    ' The timer runs while the port is open.
    Public Shadows Sub Open()
        MyBase.Open()
        Poll.Start()
    End Sub

    Private Sub Poll_Tick(sender As Object, e As EventArgs) Handles Poll.Tick
        If Not IsOpen Then Poll.Stop() : Return
        ' The handler can reach Application.DoEvents (RSR232_Exit) or a MsgBox; no tick re-enters it.
        If Busy Then Return
        Busy = True
        Try
            ' Raised again while the handler takes bytes, so a reply read in parts goes on at once.
            Dim left = -1
            Do While IsOpen AndAlso BytesToRead > 0 AndAlso BytesToRead <> left
                left = BytesToRead
                RaiseEvent DataReceived(Me, Nothing)
            Loop
        Finally
            Busy = False
        End Try
    End Sub
End Class

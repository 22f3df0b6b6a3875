Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>All test classes share the program and the radio link; the link stops after the last test.</summary>
<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of ProgramCollection.Shutdown)

    Public Class Shutdown
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
            StopLink()
        End Sub
    End Class
End Class

''' <summary>
''' Runs the program's forms on one thread with a message loop, as the program itself does: My.Forms
''' default instances belong to the thread that made them, so every test reaches Form1 through here.
''' </summary>
Public Module UI
    Private host As Form

    Private Sub Start()
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                host = New Form()
                                host.CreateControl()
                                Dim h = host.Handle
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
        Run(Sub() SMP328U04.My.MyProject.Forms.Form1.Show())
    End Sub

    ''' <summary>Runs the action on the UI thread and waits for it.</summary>
    Public Sub Run(ByVal a As Action)
        If host Is Nothing Then Start()
        host.Invoke(a)
    End Sub

    ''' <summary>Runs the function on the UI thread and returns its result.</summary>
    Public Function Ask(Of T)(ByVal f As Func(Of T)) As T
        If host Is Nothing Then Start()
        Return DirectCast(host.Invoke(f), T)
    End Function

    ''' <summary>Posts the action to the UI thread without waiting, for what opens a modal dialog.</summary>
    Public Sub Post(ByVal a As Action)
        If host Is Nothing Then Start()
        host.BeginInvoke(a)
    End Sub

    ''' <summary>The program's main form, on the UI thread.</summary>
    Public ReadOnly Property Main As SMP328U04.Form1
        Get
            Return Ask(Function() SMP328U04.My.MyProject.Forms.Form1)
        End Get
    End Property

    ''' <summary>Waits until the condition holds on the UI thread.</summary>
    Public Function WaitFor(ByVal cond As Func(Of Boolean), Optional ByVal seconds As Integer = 30) As Boolean
        Dim limit = DateTime.Now.AddSeconds(seconds)
        While DateTime.Now < limit
            If Ask(cond) Then Return True
            Thread.Sleep(100)
        End While
        Return False
    End Function

    ''' <summary>On the UI thread: closes any open message box and returns its caption (Nothing if none).</summary>
    Public Function TakeMessageBox() As String
        Dim text As String = Nothing
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType.Name.Contains("MessageBox") Then text = f.Text : f.Close()
        Next
        Return text
    End Function

    ''' <summary>Waits for a message box, closes it and returns its caption (Nothing if none came).</summary>
    Public Function CloseMessageBox(Optional ByVal seconds As Integer = 15) As String
        Dim text As String = Nothing
        WaitFor(Function()
                    text = TakeMessageBox()
                    Return text IsNot Nothing
                End Function, seconds)
        Return text
    End Function
End Module

' Stand-in for the TC-3674 radio (no device here): answers the program's serial protocol on
' standard input/output and keeps the radio's memory image in the file named on the command line.
Imports System.IO
Imports System.Linq

Module Radio
    ReadOnly Inp As Stream = Console.OpenStandardInput()
    ReadOnly Outp As Stream = Console.OpenStandardOutput()

    ' Reads exactly n bytes; the program closing the port (end of input) ends the radio.
    Function Take(n As Integer) As Byte()
        Dim b(n - 1) As Byte, got As Integer
        While got < n
            Dim r = Inp.Read(b, got, n - got)
            If r <= 0 Then Environment.Exit(0)
            got += r
        End While
        Return b
    End Function

    Sub Send(b() As Byte)
        Outp.Write(b, 0, b.Length)
        Outp.Flush()
    End Sub

    ' XOR of the first n bytes, the check byte of every frame.
    Function X(b() As Byte, n As Integer) As Byte
        Dim v As Byte
        For i = 0 To n - 1
            v = v Xor b(i)
        Next
        Return v
    End Function

    Sub Main(args() As String)
        Dim mem(10768) As Byte
        If File.Exists(args(0)) Then File.ReadAllBytes(args(0)).CopyTo(mem, 0)
        Do
            Dim c = Take(1)(0)
            If c = &HA5 Then                           ' start → A2, then the password frame
                Send({&HA2})
                Dim p = Take(4)
                Dim pw = BitConverter.ToString(p, 0, 3), key = BitConverter.ToString(mem, 172, 3)
                Dim ok = X(p, 3) = p(3) AndAlso (pw = key OrElse key = "FF-FF-FF" OrElse pw = "35-32-30")
                Dim r(17) As Byte                      ' A2/A1, 16 identity bytes, XOR of all 17
                r(0) = If(ok, &HA2, &HA1)
                Text.Encoding.ASCII.GetBytes("TC-3674 STAND-IN").CopyTo(r, 1)
                r(17) = X(r, 17)
                Send(r)
            ElseIf c = &H52 Then                       ' read: 52 page add n xor
                Dim h = Take(4), n = h(2)
                If X({c, h(0), h(1), n}, 4) <> h(3) Then Send({&HA1}) : Continue Do
                Dim r(n + 4) As Byte
                r(0) = &H55 : r(1) = h(0) : r(2) = h(1) : r(3) = n
                Array.Copy(mem, h(0) * 256 + h(1), r, 4, n)
                r(n + 4) = X(r, n + 4)
                Send(r)
            ElseIf c = &H55 Then                       ' write: 55 page add n data xor
                Dim h = Take(3), n = h(2)
                Dim f = {c}.Concat(h).Concat(Take(n + 1)).ToArray()
                If X(f, n + 4) = f(n + 4) Then
                    Array.Copy(f, 4, mem, f(1) * 256 + f(2), n)
                    File.WriteAllBytes(args(0), mem)
                    Send({&HA2})
                Else
                    Send({&HA1})
                End If
            ElseIf c = &H53 Then                       ' end: 53 page add 1 x xor, no answer
                Take(5)
            End If
        Loop
    End Sub
End Module

' Runs Hamlib's rigctld with its dummy rig (rigctld -m 1) on a free port that the port box can
' hold, and asks it directly, on a connection of its own, what the program left in the rig.
Public Class Rig
    Implements IDisposable

    Private Shared NextPort As Integer = 4600
    Public ReadOnly Port As Integer
    Private ReadOnly Daemon As Process

    Public Sub New()
        Port = FreePort()
        Daemon = Process.Start(New ProcessStartInfo("rigctld", "-m 1 -t " & Port) With {.UseShellExecute = False})
        For i = 1 To 100
            Try
                Ask("f")
                Return
            Catch ex As System.Net.Sockets.SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Throw New TimeoutException("rigctld did not listen on port " & Port)
    End Sub

    Private Shared Function FreePort() As Integer
        Do
            NextPort += 1
            Dim Listener As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, NextPort)
            Try
                Listener.Start()
                Listener.Stop()
                Return NextPort
            Catch ex As System.Net.Sockets.SocketException
            End Try
        Loop
    End Function

    ' Sends one command and returns its first lines of reply, joined by spaces. rigctld 4.5 can
    ' drop a connection opened while it is still closing the one before, so Ask waits on both sides.
    Public Function Ask(Command As String, Optional Lines As Integer = 1) As String
        Threading.Thread.Sleep(100)
        Using Klient As New System.Net.Sockets.TcpClient("localhost", Port)
            Dim Zapis As New IO.StreamWriter(Klient.GetStream())
            Zapis.Write(Command & vbLf)
            Zapis.Flush()
            Dim Cteni As New IO.StreamReader(Klient.GetStream())
            Ask = String.Join(" ", Enumerable.Range(0, Lines).Select(Function(i) Cteni.ReadLine()))
        End Using
        Threading.Thread.Sleep(100)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Daemon.Kill()
        Daemon.WaitForExit()
    End Sub
End Class

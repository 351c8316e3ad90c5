' Stand-in for the USB relay board that turns the targets. It makes a pseudo-terminal, links
' its slave under a serial port name that Mono lists (the first argument, /dev/ttyUSB0 by
' default), reads what the program writes there and prints each command as the relay change it
' makes, one line each, as it arrives. A command is three bytes: &HFF, the relay, its new state.
' Bytes that do not make such a command are printed as they are. Mono's SerialPort needs
' modemlines.so (LD_PRELOAD) to open the pseudo-terminal.
Imports System.Runtime.InteropServices

Module RelayBoard
    Private Const O_RDWR As Integer = 2
    Private Const O_NOCTTY As Integer = &H100

    <DllImport("libc", SetLastError:=True)> Private Function posix_openpt(flags As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function grantpt(fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function unlockpt(fd As Integer) As Integer
    End Function
    <DllImport("libc")> Private Function ptsname(fd As Integer) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function open(path As String, flags As Integer) As Integer
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function read(fd As Integer, buffer As Byte(), count As IntPtr) As IntPtr
    End Function
    <DllImport("libc", SetLastError:=True)> Private Function symlink(target As String, link As String) As Integer
    End Function
    <DllImport("libc")> Private Function unlink(link As String) As Integer
    End Function

    Function Main(args As String()) As Integer
        Dim PortName As String = If(args.Length > 0, args(0), "/dev/ttyUSB0")
        Dim Master As Integer = posix_openpt(O_RDWR Or O_NOCTTY)
        If Master < 0 OrElse grantpt(Master) <> 0 OrElse unlockpt(Master) <> 0 Then
            Console.Error.WriteLine("relay board: no pseudo-terminal")
            Return 1
        End If
        Dim Slave As String = Marshal.PtrToStringAnsi(ptsname(Master))
        ' Held open so the master side keeps reading while the program opens and closes the port
        ' for each command.
        Dim Held As Integer = open(Slave, O_RDWR Or O_NOCTTY)
        unlink(PortName)
        If Held < 0 OrElse symlink(Slave, PortName) <> 0 Then
            Console.Error.WriteLine("relay board: cannot link " & PortName & " to " & Slave)
            Return 1
        End If
        Console.WriteLine("relay board on " & PortName & " (" & Slave & ")")
        Console.Out.Flush()

        Dim Buffer(255) As Byte
        Dim Pending As New List(Of Byte)
        Do
            Dim Count As Integer = read(Master, Buffer, New IntPtr(Buffer.Length)).ToInt32()
            If Count <= 0 Then Return 0
            For i As Integer = 0 To Count - 1
                Pending.Add(Buffer(i))
            Next
            Do While Pending.Count > 0
                If Pending(0) <> &HFF Then
                    ' A byte other than &HFF cannot start a command: it is printed alone.
                    Console.WriteLine(Pending(0).ToString("X2") & "  not a command")
                    Pending.RemoveAt(0)
                ElseIf Pending.Count >= 3 Then
                    Console.WriteLine(Pending(0).ToString("X2") & " " & Pending(1).ToString("X2") & " " &
                                      Pending(2).ToString("X2") & "  relay " & Pending(1) & " -> " & Pending(2))
                    Pending.RemoveRange(0, 3)
                Else
                    Exit Do
                End If
            Loop
            Console.Out.Flush()
        Loop
    End Function
End Module

' Stand-in for the shift controller.
'
' The real device (a transmission shift controller on a USB serial port at 125000 baud) is not
' available here, so this console program plays its side of the link: it opens the device end of
' a socat pseudo-terminal pair (for example /tmp/devside, whose other end is /dev/ttyUSB0, the
' port the program opens), reads the program's frames as a raw byte stream, keeps the settings
' tables and a small simulated drive, and answers data requests with frames built from that
' state. Everything it does is logged to stdout and, when a second argument is given, to that
' log file. ../device.sh starts it with socat; see Device.vb for the protocol.
'
' Usage: mono Device.exe DEVICE-SIDE-PATH [LOG-FILE]

Imports System.IO
Imports System.Threading

Module Program
    Function Main(args As String()) As Integer
        If args.Length < 1 OrElse args.Length > 2 Then
            Console.Error.WriteLine("usage: mono Device.exe DEVICE-SIDE-PATH [LOG-FILE]")
            Return 2
        End If
        Dim path = args(0)
        If args.Length = 2 Then Log.OpenFile(args(1))

        ' socat may still be creating the link.
        Dim waited = 0
        While Not File.Exists(path) AndAlso waited < 100
            Thread.Sleep(100)
            waited += 1
        End While
        If Not File.Exists(path) Then
            Log.Write($"device side {path} does not exist")
            Return 1
        End If

        ' Separate streams for reading and writing, so the reader thread and the writer thread
        ' never share a FileStream buffer. Buffer size 1: bytes go out as they are written.
        Dim input As FileStream
        Dim output As FileStream
        Try
            input = New FileStream(path, FileMode.Open, FileAccess.Read, FileShare.ReadWrite, 1)
            output = New FileStream(path, FileMode.Open, FileAccess.Write, FileShare.ReadWrite, 1)
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            Log.Write($"cannot open {path}: {ex.Message}")
            Return 1
        End Try

        Log.Write($"shift controller stand-in started on {path} (pid {Process.GetCurrentProcess().Id}); " &
                  $"type {Frames.DeviceType}, firmware {Frames.FirmwareHundredths / 100.0:0.00}, serial {Frames.SerialNumber}; " &
                  $"{Device.ConfigBatchesPerSession} configuration batches per session, then live frames")

        Dim controller As New Device(output)
        Dim writer As New Thread(AddressOf controller.RunWriter) With {.IsBackground = True, .Name = "writer"}
        writer.Start()

        Dim buffer(4095) As Byte
        Try
            While True
                Dim n = input.Read(buffer, 0, buffer.Length)
                If n <= 0 Then
                    Log.Write("device side closed (end of stream); stopping")
                    Exit While
                End If
                controller.Feed(buffer, n)
            End While
        Catch ex As IOException
            Log.Write($"device side read failed ({ex.Message}); stopping")
        End Try
        Return 0
    End Function
End Module

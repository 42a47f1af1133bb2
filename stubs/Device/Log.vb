Imports System.IO
Imports System.Text

''' <summary>
''' Time-stamped log lines to stdout and, when a path was given, to a log file. Safe to call from
''' the reader and the writer thread at once.
''' </summary>
Public NotInheritable Class Log
    Private Shared ReadOnly Gate As New Object()
    Private Shared fileWriter As StreamWriter

    Private Sub New()
    End Sub

    ''' <summary>Also writes every line to this file (appended). Nothing or "" means stdout only.</summary>
    Public Shared Sub OpenFile(path As String)
        If String.IsNullOrEmpty(path) Then Return
        SyncLock Gate
            Dim stream As New FileStream(path, FileMode.Append, FileAccess.Write, FileShare.ReadWrite)
            fileWriter = New StreamWriter(stream, New UTF8Encoding(False)) With {.AutoFlush = True}
        End SyncLock
    End Sub

    Public Shared Sub Write(message As String)
        Dim line As String = DateTime.Now.ToString("HH:mm:ss.fff") & " " & message
        SyncLock Gate
            Console.Out.WriteLine(line)
            Console.Out.Flush()
            If fileWriter IsNot Nothing Then
                Try
                    fileWriter.WriteLine(line)
                Catch ex As IOException
                    ' A log file that cannot be written any more must not stop the device.
                End Try
            End If
        End SyncLock
    End Sub

    ''' <summary>Bytes as "3C 52 00 3E".</summary>
    Public Shared Function Hex(bytes As IEnumerable(Of Byte)) As String
        Dim sb As New StringBuilder()
        For Each b In bytes
            If sb.Length > 0 Then sb.Append(" "c)
            sb.Append(b.ToString("X2"))
        Next
        Return sb.ToString()
    End Function
End Class

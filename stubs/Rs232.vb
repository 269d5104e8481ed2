' Stand-in for Rs232, the outside serial port class that Md_chinh.vb drives. Mono's SerialPort cannot
' open the pseudo-terminal the PLC stand-in sits on, so the line is set with stty and the device
' "COM" & Port in the working folder is read and written as a file.
Public Class Rs232
    Public Enum DataStopBit
        StopBit_1 = 1
    End Enum

    Public Enum DataParity
        Parity_None = 0
    End Enum

    Private _luong, _ghi As IO.FileStream

    Public Property Port As Integer
    Public Property BaudRate As Integer = 9600
    Public Property DataBit As Integer = 8
    Public Property StopBit As DataStopBit = DataStopBit.StopBit_1
    Public Property Parity As DataParity = DataParity.Parity_None
    ''' <summary>How long Read waits for each character, in ms.</summary>
    Public Property Timeout As Integer = 500
    ''' <summary>The characters the last Read received.</summary>
    Public Property InputStreamString As String = ""

    Public Sub Open()
        Dim thietBi As String = "COM" & Port
        Dim stty As Process = Process.Start(New ProcessStartInfo("stty", _
            "-F " & thietBi & " " & BaudRate & " cs" & DataBit & " -parenb -cstopb raw -echo min 0 time " & Math.Max(1, (Timeout + 99) \ 100)) With {.UseShellExecute = False})
        stty.WaitForExit()
        If stty.ExitCode <> 0 Then Throw New IO.IOException("Cannot set up " & thietBi)
        ' Reading and writing go through a stream each, so that, as on a serial port, a write never
        ' drops what came in and was not read yet.
        _luong = New IO.FileStream(thietBi, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite, 1)
        _ghi = New IO.FileStream(thietBi, IO.FileMode.Open, IO.FileAccess.Write, IO.FileShare.ReadWrite, 1)
    End Sub

    ''' <summary>
    ''' Reads count characters into InputStreamString; throws when one does not come within Timeout.
    ''' </summary>
    Public Sub Read(ByVal count As Integer)
        Dim nhan(count - 1) As Byte
        Dim soDaNhan As Integer = 0
        While soDaNhan < count
            Dim n As Integer = _luong.Read(nhan, soDaNhan, count - soDaNhan)
            If n = 0 Then Throw New TimeoutException("No reply on COM" & Port)
            soDaNhan += n
        End While
        InputStreamString = Text.Encoding.ASCII.GetString(nhan)
    End Sub

    Public Sub Write(ByVal data As String)
        Dim gui As Byte() = Text.Encoding.ASCII.GetBytes(data)
        _ghi.Write(gui, 0, gui.Length)
        _ghi.Flush()
    End Sub
End Class

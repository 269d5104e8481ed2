' Stand-in for the DateString and TimeString setters of Microsoft.VisualBasic, which frm_flash uses to
' set the PC's clock and which Mono's Visual Basic run-time does not implement (it throws
' PlatformNotSupportedException). Compiled into the program, this module wins over the run-time's by
' name. It sets the clock of the machine it runs on with the date command.
Module DongHo
    ''' <summary>Sets the date, given as month/day/year; the time of day stays.</summary>
    Public WriteOnly Property DateString As String
        Set(ByVal value As String)
            DatDongHo(Date.ParseExact(value, "MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture).Add(Now.TimeOfDay))
        End Set
    End Property

    ''' <summary>Sets the time of day, given as hours:minutes; the date stays.</summary>
    Public WriteOnly Property TimeString As String
        Set(ByVal value As String)
            DatDongHo(Today.Add(TimeSpan.Parse(value, Globalization.CultureInfo.InvariantCulture)))
        End Set
    End Property

    Private Sub DatDongHo(ByVal luc As Date)
        Dim lenh As Process = Process.Start(New ProcessStartInfo("date", "-s """ & luc.ToString("yyyy-MM-dd HH:mm:ss") & """") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        lenh.WaitForExit()
        If lenh.ExitCode <> 0 Then Throw New InvalidOperationException("The clock could not be set to " & luc.ToString("yyyy-MM-dd HH:mm:ss"))
    End Sub
End Module

Imports Mono.Data.Sqlite

''' <summary>
''' The plant as the tests find it: the folder NhaMayDaKichHoat is an activated plant (it holds the
''' activation marker) where each test gets a fresh apc.mdb made from apc.sql and the PLC stand-in on
''' a linked pair of pseudo-terminals (the program's end COM1, the stand-in's PLC1). Unless told not
''' to, the program's own start-up KhoiTaoHeThong then runs there.
''' </summary>
Public Class NhaMayThu
    Implements IDisposable

    Public Shared ReadOnly ThuMuc As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "NhaMayDaKichHoat"))
    Private ReadOnly _socat, _plc As Process
    Private ReadOnly _daDat As New Threading.SemaphoreSlim(0)

    Public Sub New(Optional ByVal khoiDong As Boolean = True)
        If Cn IsNot Nothing Then Cn.Dispose()
        Environment.CurrentDirectory = ThuMuc
        strConn = strConn.Replace(AppPath, ThuMuc)
        AppPath = ThuMuc
        KetNoi = False
        XeNext = False
        Dim tep As String = IO.Path.Combine(ThuMuc, "apc.mdb")
        IO.File.Delete(tep)
        Using c As New SqliteConnection("Data Source=" & tep)
            c.Open()
            Using lenh As SqliteCommand = c.CreateCommand()
                lenh.CommandText = IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "apc.sql"))
                lenh.ExecuteNonQuery()
            End Using
        End Using
        IO.File.Delete("COM1")
        IO.File.Delete("PLC1")
        _socat = Process.Start(New ProcessStartInfo("socat", "pty,raw,echo=0,link=COM1 pty,raw,echo=0,link=PLC1") With {.UseShellExecute = False, .WorkingDirectory = ThuMuc})
        For i As Integer = 1 To 100
            If IO.File.Exists("COM1") AndAlso IO.File.Exists("PLC1") Then Exit For
            Threading.Thread.Sleep(50)
        Next
        _plc = New Process With {.StartInfo = New ProcessStartInfo("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PlcStandIn.exe") & """ PLC1") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True, .WorkingDirectory = ThuMuc}}
        AddHandler _plc.OutputDataReceived, Sub(s, e)
                                                If e.Data IsNot Nothing AndAlso e.Data.Contains(" = ") Then _daDat.Release()
                                            End Sub
        _plc.Start()
        _plc.BeginOutputReadLine()
        If khoiDong Then KhoiTaoHeThong()
    End Sub

    ''' <summary>Sets words on the PLC stand-in as a user types them, e.g. "HR0007 0021".</summary>
    Public Sub DatTu(ByVal dong As String)
        _plc.StandardInput.WriteLine(dong)
        Assert.True(_daDat.Wait(10000), "the PLC stand-in did not take " & dong)
    End Sub

    ''' <summary>Runs one SQL statement on the plant database, to store or read back records.</summary>
    Public Shared Function Sql(ByVal lenh As String) As DataTable
        Dim bang As New DataTable()
        Using c As New SqliteConnection("Data Source=" & IO.Path.Combine(ThuMuc, "apc.mdb"))
            c.Open()
            Using doc As New SqliteDataAdapter(lenh, c)
                doc.Fill(bang)
            End Using
        End Using
        Return bang
    End Function

    ''' <summary>Lets the program's timers and windows run until dieuKien holds.</summary>
    Public Shared Sub ChoDen(ByVal dieuKien As Func(Of Boolean))
        Dim han As Date = Now.AddSeconds(15)
        While Not dieuKien()
            Assert.True(Now < han, "timed out")
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Runs a print job and gives the text of the PDF pages it printed.</summary>
    Public Shared Function TrangIn(ByVal viec As Action) As String
        Dim thuMucIn As String = IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        IO.Directory.CreateDirectory(thuMucIn)
        Dim truoc As New HashSet(Of String)(IO.Directory.GetFiles(thuMucIn))
        viec()
        Dim han As Date = Now.AddSeconds(60)
        Dim moi As String()
        Do
            Assert.True(Now < han, "nothing was printed")
            Threading.Thread.Sleep(200)
            moi = IO.Directory.GetFiles(thuMucIn).Where(Function(t) Not truoc.Contains(t)).OrderBy(Function(t) t).ToArray()
        Loop Until moi.Length > 0 AndAlso ChayLenh("lpstat", "-o").Trim() = ""
        Return String.Concat(moi.Select(Function(t) ChayLenh("pdftotext", "-layout """ & t & """ -")))
    End Function

    Private Shared Function ChayLenh(ByVal lenh As String, ByVal thamSo As String) As String
        Using p As Process = Process.Start(New ProcessStartInfo(lenh, thamSo) With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8})
            Dim ra As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return ra
        End Using
    End Function

    ''' <summary>Ends the link: the PLC stops answering.</summary>
    Public Sub NgatPLC()
        If Not _plc.HasExited Then _plc.Kill()
        _plc.WaitForExit()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each p As Process In New Process() {_plc, _socat}
            If Not p.HasExited Then p.Kill()
            p.WaitForExit()
        Next
    End Sub
End Class

''' <summary>Answers the program's message boxes and keeps their texts.</summary>
Public Module HopThoai
    Public Function TraLoi(ByVal ketQua As DialogResult, ByVal viec As Action) As List(Of String)
        Dim daThay As New List(Of String)
        Dim nhip As New Timer With {.Interval = 50}
        AddHandler nhip.Tick, Sub()
                                  For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                      If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible AndAlso f.DialogResult = DialogResult.None Then
                                          daThay.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                                          f.DialogResult = ketQua
                                      End If
                                  Next
                              End Sub
        nhip.Start()
        Try
            viec()
        Finally
            nhip.Stop()
            nhip.Dispose()
        End Try
        Return daThay
    End Function
End Module

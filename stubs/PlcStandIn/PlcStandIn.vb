' Stand-in for the plant's PLC, a device that cannot be had here. It sits on the other end of a
' linked pair of pseudo-terminals from the program's COM device, holds the DM and HR word areas and
' answers the Host Link frames that Md_chinh.vb sends. A line on standard input sets words, e.g.
' "HR0007 0021" or "DM2300 0830 0001 0300" (consecutive words from that address).
Module PlcStandIn
    ''' <summary>Words by area and address, e.g. "DM0020"; a word never written reads "0000".</summary>
    Private ReadOnly BoNho As New Dictionary(Of String, String)

    Private Function DocTu(ByVal vung As String, ByVal diaChi As Integer) As String
        SyncLock BoNho
            Dim tu As String = Nothing
            Return If(BoNho.TryGetValue(vung & diaChi.ToString("0000"), tu), tu, "0000")
        End SyncLock
    End Function

    ''' <summary>Stores four-character words from diaChi on.</summary>
    Private Sub GhiTu(ByVal vung As String, ByVal diaChi As Integer, ByVal cacTu As String)
        SyncLock BoNho
            For i As Integer = 0 To cacTu.Length \ 4 - 1
                BoNho(vung & (diaChi + i).ToString("0000")) = cacTu.Substring(4 * i, 4)
            Next
        End SyncLock
    End Sub

    ''' <summary>XOR of every character, as two upper-case hex digits.</summary>
    Private Function TinhFCS(ByVal khung As String) As String
        Dim x As Integer = 0
        For Each c As Char In khung
            x = x Xor AscW(c)
        Next
        Return x.ToString("X2")
    End Function

    Private Function DongKhung(ByVal noiDung As String) As String
        Return noiDung & TinhFCS(noiDung) & "*" & vbCr
    End Function

    ''' <summary>The reply to one frame "@" + unit + command + data + FCS + "*" (CR taken off).</summary>
    Public Function TraLoi(ByVal khung As String) As String
        If khung.Length < 8 OrElse Not khung.StartsWith("@") OrElse Not khung.EndsWith("*") Then Return Nothing
        Dim noiDung As String = khung.Substring(0, khung.Length - 3)
        Dim dau As String = noiDung.Substring(0, 5)
        Dim duLieu As String = noiDung.Substring(5)
        If TinhFCS(noiDung) <> khung.Substring(khung.Length - 3, 2) Then Return DongKhung(dau & "13")
        Dim vung As String = If(dau.EndsWith("H"), "HR", "DM")
        Try
            Select Case dau.Substring(3)
                Case "TS"
                    Return DongKhung(dau & duLieu)
                Case "RD", "RH"
                    Dim diaChi As Integer = CInt(duLieu.Substring(0, 4))
                    Dim traVe As String = dau & "00"
                    For i As Integer = 0 To CInt(duLieu.Substring(4, 4)) - 1
                        traVe &= DocTu(vung, diaChi + i)
                    Next
                    Return DongKhung(traVe)
                Case "WD", "WH"
                    GhiTu(vung, CInt(duLieu.Substring(0, 4)), duLieu.Substring(4))
                    Return DongKhung(dau & "00")
                Case "SC", "KC"
                    Return DongKhung(dau & "00")
                Case Else
                    Return DongKhung(dau & "16")
            End Select
        Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is ArgumentOutOfRangeException
            Return DongKhung(dau & "14")
        End Try
    End Function

    ''' <summary>A typed line: area and address, then the words, e.g. "HR0007 0021".</summary>
    Private Sub DatTu(ByVal dong As String)
        Dim phan As String() = dong.Trim().ToUpperInvariant().Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
        If phan.Length < 2 OrElse phan(0).Length < 3 OrElse (Not phan(0).StartsWith("DM") AndAlso Not phan(0).StartsWith("HR")) _
            OrElse Not IsNumeric(phan(0).Substring(2)) Then
            Console.WriteLine("? e.g. HR0007 0021 or DM2300 0830 0001")
            Return
        End If
        For i As Integer = 1 To phan.Length - 1
            GhiTu(phan(0).Substring(0, 2), CInt(phan(0).Substring(2)) + i - 1, Right("0000" & phan(i), 4))
        Next
        Console.WriteLine(phan(0) & " = " & String.Join(" ", phan, 1, phan.Length - 1))
    End Sub

    Sub Main(ByVal args As String())
        Dim thietBi As String = If(args.Length > 0, args(0), "PLC1")
        Process.Start("stty", "-F " & thietBi & " raw -echo min 1 time 0").WaitForExit()
        Dim cong As New IO.FileStream(thietBi, IO.FileMode.Open, IO.FileAccess.ReadWrite, IO.FileShare.ReadWrite, 1)
        Dim nhapTay As New Threading.Thread(
            Sub()
                Dim dong As String = Console.ReadLine()
                While dong IsNot Nothing
                    If dong.Trim() <> "" Then DatTu(dong)
                    dong = Console.ReadLine()
                End While
            End Sub) With {.IsBackground = True}
        nhapTay.Start()
        Console.WriteLine("PLC stand-in on " & thietBi)
        Dim khung As New Text.StringBuilder()
        Dim mot(0) As Byte
        While cong.Read(mot, 0, 1) = 1
            Dim c As Char = ChrW(mot(0))
            If c = "@"c Then khung.Clear()
            If c <> vbCr Then
                khung.Append(c)
                Continue While
            End If
            Dim traVe As String = TraLoi(khung.ToString())
            Console.WriteLine("<- " & khung.ToString() & "   -> " & If(traVe, "(no reply)").TrimEnd(vbCr))
            If traVe IsNot Nothing Then
                Dim gui As Byte() = Text.Encoding.ASCII.GetBytes(traVe)
                cong.Write(gui, 0, gui.Length)
                cong.Flush()
            End If
            khung.Clear()
        End While
    End Sub
End Module

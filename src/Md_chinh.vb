' Holds the program-wide state and the serial link to the plant controller. KhoiTaoHeThong must
' run first: it checks for a marker file (asking frm_Pass when the file is absent), opens the
' shared OleDb connection to apc.mdb, loads settings into TS, the current row of
' CongTrinh_KhachHang, and the active recipe into MC, copies TS and MC into TS_Next and MC_Next,
' and opens moRS232. ReadPLC, WritePLC, ForcedBit, ForcedCancelAll, SetPLCMode and ConectPLC each
' build an ASCII frame starting "@00", append the XOR checksum from tinhchecksum plus "*" and a
' carriage return, send it through GuiCom and read the reply one character at a time through
' DocCom. Failures come back as an empty string or False, and on timeouts KetNoi is also cleared.
Imports System.Data.OleDb

Module Md_chinh
    ''' <summary>
    ''' Folder of the running executable; strConn is built from it when the module initialises, so
    ''' the database file must sit beside the program.
    ''' </summary>
    Public AppPath As String = Application.StartupPath
    ''' <summary>
    ''' Jet 4.0 OleDb connection string for the password-protected apc.mdb in AppPath; used once, by
    ''' KhoiTaoHeThong.
    ''' </summary>
    Public strConn As String = "Provider=Microsoft.JET.OleDb.4.0;Data Source =" & _
              AppPath & "\apc.mdb;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"    'Chuoi ket noi
    ''' <summary>
    ''' Single shared connection, created and opened in KhoiTaoHeThong; nothing in this module
    ''' closes it.
    ''' </summary>
    Public Cn As OleDbConnection
    ''' <summary>
    ''' Link status: the PLC routines clear it when a read times out, ConectPLC also clears it on a
    ''' bad reply, and only a successful ConectPLC sets it True.
    ''' </summary>
    Public KetNoi As Boolean
    ''' <summary>
    ''' Reset by every DocCom call, so callers must test it straight after the call whose result
    ''' they care about.
    ''' </summary>
    Public TimeOut As Boolean
    ''' <summary>
    ''' Serial port wrapper, configured and opened at the end of KhoiTaoHeThong; every frame goes
    ''' out through GuiCom and every reply character comes back through DocCom.
    ''' </summary>
    Public WithEvents moRS232 As Rs232
    Public TS As ThamSo
    Public TS_Next As ThamSo
    Public LX As LuuXe
    Public XeNext As Boolean = False
    Public MC As Mac
    Public MC_Next As Mac
    Public InmeCDKT As Boolean = False
    ''' <summary>
    ''' Key read from ThamSo.Ma_CT_KH and used to pick the matching row of CongTrinh_KhachHang
    ''' during start-up.
    ''' </summary>
    Public MaCTKH As Integer
    Public MaCTKH_Next As Integer
    Public MaLVin As String
    Public KhoiTao As Boolean
    Public Bi As BiCan
    ''' <summary>
    ''' Read right after the frm_Pass dialog closes; start-up gets past the marker-file check only
    ''' when it is True.
    ''' </summary>
    Public Pass As Boolean = False

    'Cau truc Trang thai tat ca tat tron
    Public Structure BiCan
        Public CotLieuThuc As Double
        Public CotLieuHienTai As Double
        Public NhuaThuc As Double
        Public NhuaHienTai As Double
        Public FuGiaThuc As Double
        Public FuGiaHienTai As Double
        Public SBSThuc As Double
        Public SBSHienTai As Double
        Public LoiCL As Boolean
        Public LoiNH As Boolean
        Public LoiFG As Boolean
        Public LoiSBS As Boolean
    End Structure

    'Cau truc Thong so he thong
    Public Structure ThamSo
        Public KhoiLuongMe As Double
        Public SoMeDinhMuc As Integer
        Public SoXe As String
        Public ThoiGianXa As Integer
        Public ThoiGianTron As Integer
        Public InTungMe As Byte ' in tang me = 1; in tong mac = 0
        Public MaKhachHang As Integer
        Public KhachHang As String
        Public MaCongTrinh As Integer
        Public CongTrinh As String
        ''' <summary>
        ''' Serial port number, copied into moRS232.Port when the port is opened.
        ''' </summary>
        Public CCom As Integer
        Public MatKhau As String
        Public TenMac As String
        Public SoPhieu As Integer
        Public KhoiLuongDaXuat As Double
        Public KhoiLuongDat As Double
        Public NguoiVanHanh As String
        Public DiaChiTram As String
        Public SoDienThoaiTram As String
        Public TenTram As String
        Public DiaChiCty As String
        Public SoDienThoaiCty As String
        Public TenCty As String
        Public NhuaThap As Integer
        Public NhuaCao As Integer
        Public CotLieuThap As Integer
        Public CotLieuCao As Integer
    End Structure

    'Cau truc Mac be tong
    Public Structure Mac
        Public TenMac As String
        Public Nhua As Double
        Public PhuGia As Double
        Public SBS As Double
        Public CotLieu1 As Double
        Public CotLieu2 As Double
        Public CotLieu3 As Double
        Public CotLieu4 As Double
        Public CotLieu5 As Double
    End Structure

    'Cau truc luu xe
    Public Structure LuuXe
        Public Ngay As String
        Public Gio As String
        Public Ma_CT_KH As Integer
        Public KhoiLuongXe As Double
        Public SoMeThuc As Integer
        Public KhoiLuongDaXuat As Double
        Public KhoiLuongDat As Double
        Public SoXe As String
        Public SoPhieu As Integer
        Public TenMac As String
        Public Nhua As Double
        Public PhuGia As Double
        Public SBS As Double
        Public CotLieu1 As Double
        Public CotLieu2 As Double
        Public CotLieu3 As Double
        Public CotLieu4 As Double
        Public CotLieu5 As Double
        Public NhietDoXuat As Integer
    End Structure

    'Sau khi xuat nhua thi pit tong nen
    Public Declare Sub Sleep Lib "kernel32" (ByVal dwMilliseconds As Integer)

    ''' <summary>
    ''' Must run before any PLC routine, because it creates moRS232 and fills TS and MC. A failed
    ''' marker-file step, a missing database file or an OleDbException on open ends the process with
    ''' End.
    ''' </summary>
    Public Sub KhoiTaoHeThong()
        Dim Folder, id As String
        KhoiTao = True
        Folder = "C:\\ProgramData\\Microsoft\\BRARIBEXProgramsLic"
        id = "C:\\ProgramData\\Microsoft\\BRARIBEXProgramsLic\\" + "apc140_03.2024.txt"
        ' When the marker file already exists the dialog is skipped; otherwise the file is created
        ' only after frm_Pass sets Pass, so later starts pass straight through.
        If Not IO.File.Exists(id) Then
            Dim f As New frm_Pass
            f.ShowDialog()
            If Pass = True Then
                Try
                    If Not (IO.Directory.Exists(Folder)) Then
                        IO.Directory.CreateDirectory(Folder)
                    End If
                    ' Creates an empty marker file; any exception from creating the folder or the
                    ' file ends the program.
                    IO.File.Create(id)
                Catch ex As Exception
                    End
                End Try
            Else
                End
            End If
        End If
        If IO.File.Exists(AppPath + "\apc.mdb") = False Then
            MsgBox("Không có tệp cơ sở dữ liệu", MsgBoxStyle.Information, "Thông báo")
            End
        End If

        'mo ket noi CSDL
        Cn = New OleDbConnection(strConn)
        If (Cn.State = ConnectionState.Closed) Then
            Try
                Cn.Open()
            Catch ex As OleDbException
                ' As with a missing file, the program cannot go on without its database.
                MsgBox(ex.Message, MsgBoxStyle.Information, "Thông báo")
                End
            End Try
        End If

        ' One command object serves the three reads below; each reader is closed before the
        ' command executes again, since the command cannot run while its reader is still open.
        Dim Cmd As OleDbCommand = Cn.CreateCommand
        'load cac thong so
        Cmd.CommandText = "Select * from ThamSo"
        Dim dr As OleDbDataReader = Cmd.ExecuteReader()
        ' Only the first ThamSo row is used, and the table must hold one, because the column reads
        ' below need a current row.
        dr.Read()
        TS.KhoiLuongMe = CType(dr("KhoiLuongMe"), Double)
        TS.SoMeDinhMuc = CType(dr("SoMeDinhMuc"), Integer)
        TS.SoXe = CType(dr("SoXe"), String)
        TS.ThoiGianXa = CType(dr("ThoiGianXa"), Integer)
        TS.ThoiGianTron = CType(dr("ThoiGianTron"), Integer)
        TS.InTungMe = CType(dr("CheDoIn"), Byte)
        ' MaCTKH is kept outside TS and drives the lookup in CongTrinh_KhachHang next.
        MaCTKH = CType(dr("Ma_CT_KH"), Integer)
        TS.CCom = CType(dr("CongCom"), Integer)
        TS.MatKhau = CType(dr("MatKhau"), String)
        TS.TenMac = CType(dr("TenMac"), String)
        TS.DiaChiTram = CType(dr("DiaChiTram"), String)
        TS.SoDienThoaiTram = CType(dr("SoDienThoaiTram"), String)
        TS.TenTram = CType(dr("TenTram"), String)
        TS.DiaChiCty = CType(dr("DiaChiCty"), String)
        TS.SoDienThoaiCty = CType(dr("SoDienThoaiCty"), String)
        TS.TenCty = CType(dr("TenCty"), String)
        TS.NguoiVanHanh = CType(dr("NguoiVanHanh"), String)

        TS.NhuaThap = CType(dr("NhuaThap"), Integer)
        TS.NhuaCao = CType(dr("NhuaCao"), Integer)
        TS.CotLieuThap = CType(dr("CotLieuThap"), Integer)
        TS.CotLieuCao = CType(dr("CotLieuCao"), Integer)

        dr.Close()

        'load ten cong trinh va khach hang
        Cmd.CommandText = "SELECT * FROM CongTrinh_KhachHang"
        dr = Cmd.ExecuteReader()
        ' Linear scan with a late-bound comparison of MaCTKH against each row's key; the first
        ' match fills the customer, site and quantity fields of TS and ends the loop. With no
        ' match those fields keep the values they already held.
        While dr.Read
            If MaCTKH = dr("Ma_CT_KH") Then
                TS.MaKhachHang = CType(dr("MaKhachHang"), Integer)
                TS.KhachHang = Trim(CType(dr("TenKhachHang"), String))
                TS.MaCongTrinh = CType(dr("MaCongTrinh"), Integer)
                TS.CongTrinh = Trim(CType(dr("TenCongTrinh"), String))
                TS.KhoiLuongDat = CType(dr("KhoiLuongDat"), Double)
                TS.KhoiLuongDaXuat = CType(dr("KhoiLuongDaXuat"), Double)
                TS.SoPhieu = CType(dr("SoPhieu"), Integer)
                Exit While
            End If
        End While
        dr.Close()

        ' Records whether the Mac table held the recipe named in TS.TenMac.
        Dim MacTrung As Boolean = False

        'load mac be tong
        Cmd.CommandText = "SELECT * FROM Mac"
        dr = Cmd.ExecuteReader()
        While dr.Read
            ' Names are compared after trimming both sides, so padding in either table does not
            ' stop a match; the first matching row wins.
            If Trim(TS.TenMac) = Trim(CType(dr("TenMac"), String)) Then
                MC.TenMac = Trim(CType(dr("TenMac"), String))
                MC.Nhua = CType(dr("Nhua"), Double)
                MC.PhuGia = CType(dr("PhuGia"), Double)
                MC.SBS = CType(dr("SBS"), Double)
                MC.CotLieu1 = CType(dr("CotLieu1"), Double)
                MC.CotLieu2 = CType(dr("CotLieu2"), Double)
                MC.CotLieu3 = CType(dr("CotLieu3"), Double)
                MC.CotLieu4 = CType(dr("CotLieu4"), Double)
                MC.CotLieu5 = CType(dr("CotLieu5"), Double)
                MacTrung = True
                Exit While
            End If
        End While
        dr.Close()

        ' With no matching recipe, a fixed default named MC200 is written into MC, so MC holds a
        ' full set of values either way.
        If MacTrung = False Then
            MC.TenMac = "MC200"
            MC.Nhua = 100
            MC.PhuGia = 50
            MC.SBS = 5
            MC.CotLieu1 = 250
            MC.CotLieu2 = 200
            MC.CotLieu3 = 200
            MC.CotLieu4 = 150
            MC.CotLieu5 = 150
        End If

        'chuyen thong so moi sang cu
        TS_Next = TS
        MC_Next = MC

        ' Opened last because the port number comes from TS.CCom, loaded above.
        moRS232 = New Rs232()
        With (moRS232)
            .Port = TS.CCom
            .BaudRate = 19200
            .DataBit = 8
            .StopBit = Rs232.DataStopBit.StopBit_1
            .Parity = Rs232.DataParity.Parity_None
            .Timeout = 200
        End With
        moRS232.Open()
    End Sub

    'Ham doc dieu khien truoc
    Public Function DocCom() As String
        ' Reads one character. TimeOut is cleared first and set only when Read throws; in that
        ' case the function ends without a Return and yields Nothing, which VB string comparison
        ' treats as equal to an empty string.
        TimeOut = False
        Try
            moRS232.Read(1)
            Return moRS232.InputStreamString
        Catch ex As Exception
            TimeOut = True
        End Try
    End Function

    'Ham Gui lenh tu RS232
    Public Sub GuiCom(ByVal Gui As String)
        ' Sends the text exactly as given; callers append the checksum, "*" and carriage return
        ' themselves.
        moRS232.Write(Gui)
    End Sub

    'Ham tinh check sum
    Public Function tinhchecksum(ByVal xau As String) As String
        Dim bien, doDai, chkSum As Integer
        Dim StrCheck As String
        chkSum = 0
        doDai = Len(xau)
        ' XORs the character codes of the whole string and returns the result as upper-case hex
        ' padded to two digits. Example: "@00" has codes 0x40, 0x30, 0x30, which XOR to 0x40,
        ' giving "40"; a result of 5 becomes "05".
        For bien = 1 To doDai
            chkSum = chkSum Xor Asc(Mid(xau, bien, 1))
        Next
        StrCheck = Hex(chkSum)
        If Len(StrCheck) = 1 Then StrCheck = "0" & StrCheck
        Return StrCheck
    End Function

    'Ham Doc tu PLC theo nhom WR
    Public Function ReadPLC(ByVal command As String, ByVal wordbegin As String, ByVal wordnum As String) As String
        ' Sends "@00" + command + start word + word count and returns only the data field of the
        ' reply, or an empty string on a non-zero end code, a timeout or a checksum mismatch.
        ' wordnum must be numeric text, since it is converted to Long to size the reply.
        Dim StrGui, StrNhan, KetQua, StrCheck1, StrCheck2 As String
        Dim socount, dodai As Long

        'gui cong
        StrGui = "@00" & command & wordbegin & wordnum
        StrCheck1 = tinhchecksum(StrGui)
        GuiCom(StrGui & StrCheck1 & "*" & Chr(13))

        'doc du lieu gui ve
        StrNhan = ""
        socount = 0

        'doc byte dau tien @ gui ve
        StrGui = DocCom()
        If StrGui = "@" Then
            StrNhan = StrGui
        Else
            socount += 1
            If socount = 5 Then
                KetNoi = False
                Return ""
            End If
        End If

        'doc byte thu hai thanh cong neu bang 0 O
        dodai = CType(wordnum, Long)
        ' Characters still expected after "@": two unit digits, two command letters, two end-code
        ' digits, four hex digits per word, two checksum digits, "*" and CR. Example: wordnum
        ' "0002" gives 11 + 8 - 1 = 18, so 19 characters in all.
        dodai = 11 + dodai * 4 - 1
        socount = 1
        While socount <= dodai
            StrGui = DocCom()
            ' Positions 5 and 6 after "@" hold the end code; anything other than "00" ends the
            ' read with an empty result.
            If socount = 5 Or socount = 6 Then
                If StrGui <> "0" Then
                    Return ""
                End If
            End If
            If TimeOut Then
                KetNoi = False
                Return ""
            End If
            StrNhan = StrNhan & StrGui
            socount += 1
        End While

        'kiem tra check sum
        StrCheck1 = tinhchecksum(Left(StrNhan, Len(StrNhan) - 4))
        StrCheck2 = Mid(StrNhan, Len(StrNhan) - 3, 2)
        If StrCheck1 <> StrCheck2 Then
            Return ""
        End If

        'tra du lieu
        KetQua = Mid(StrNhan, 8, Len(StrNhan) - 11)
        Return KetQua
    End Function

    'Ham Ghi vao PLC theo nhom WR
    Public Function WritePLC(ByVal command As String, ByVal wordbegin As String, ByVal worddata As String) As Boolean
        ' Sends "@00" + command + start word + data, with worddata sent as given, and returns True
        ' only when the reply's end code is "00" and its checksum matches.
        Dim StrGui, StrNhan, StrCheck1, StrCheck2 As String
        Dim socount, dodai As Integer

        'gui cong
        StrGui = "@00" & command & wordbegin & worddata
        StrCheck1 = tinhchecksum(StrGui)
        GuiCom(StrGui & StrCheck1 & "*" & Chr(13))

        'doc du lieu gui ve
        StrNhan = ""
        socount = 0

        'doc byte dau tien @ gui ve
        StrGui = DocCom()
        If StrGui = "@" Then
            StrNhan = StrGui
        Else
            socount += 1
            If socount = 5 Then
                KetNoi = False
                Return False
            End If
        End If

        'doc byte thu hai thanh cong neu bang 0 O
        ' The reply is "@", two unit digits, two command letters, a two-digit end code, two
        ' checksum digits, "*" and CR: 11 characters, of which 10 follow the "@".
        dodai = 11
        socount = 1
        While socount <= dodai - 1
            StrGui = DocCom()
            If socount = 5 Or socount = 6 Then
                If StrGui <> "0" Then
                    Return False
                End If
            End If
            If TimeOut Then
                KetNoi = False
                Return False
            End If
            StrNhan = StrNhan & StrGui
            socount += 1
        End While

        'kiem tra check sum
        StrCheck1 = tinhchecksum(Left(StrNhan, Len(StrNhan) - 4))
        StrCheck2 = Mid(StrNhan, Len(StrNhan) - 3, 2)
        If StrCheck1 <> StrCheck2 Then
            Return False
        End If

        Return True
    End Function

    'Ham ghi vao PLC bit
    Public Function ForcedBit(ByVal command As String, ByVal Name As String, ByVal wordadd As String, ByVal bit As String) As Boolean
        ' Same exchange and reply checks as WritePLC, with the frame built from command, Name,
        ' word address and bit in that order, each sent as given.
        Dim StrGui, StrNhan, StrCheck1, StrCheck2 As String
        Dim socount, dodai As Integer

        'gui cong
        StrGui = "@00" & command & Name & wordadd & bit
        StrCheck1 = tinhchecksum(StrGui)
        GuiCom(StrGui & StrCheck1 & "*" & Chr(13))

        'doc du lieu gui ve
        StrNhan = ""
        socount = 0

        'doc byte dau tien @ gui ve
        StrGui = DocCom()
        If StrGui = "@" Then
            StrNhan = StrGui
        Else
            socount += 1
            If socount = 5 Then
                KetNoi = False
                Return False
            End If
        End If

        'doc byte thu hai thanh cong neu bang 0 O
        ' The reply is "@", two unit digits, two command letters, a two-digit end code, two
        ' checksum digits, "*" and CR: 11 characters, of which 10 follow the "@".
        dodai = 11
        socount = 1
        While socount <= dodai - 1
            StrGui = DocCom()
            If socount = 5 Or socount = 6 Then
                If StrGui <> "0" Then
                    Return False
                End If
            End If
            If TimeOut Then
                KetNoi = False
                Return False
            End If
            StrNhan = StrNhan & StrGui
            socount += 1
        End While

        'kiem tra check sum
        StrCheck1 = tinhchecksum(Left(StrNhan, Len(StrNhan) - 4))
        StrCheck2 = Mid(StrNhan, Len(StrNhan) - 3, 2)
        If StrCheck1 <> StrCheck2 Then
            Return False
        End If

        Return True
    End Function

    'Ham Tat ca cac bit trong PLC
    Public Sub ForcedCancelAll()
        ' Sends the fixed frame "@00KC" and throws the reply away by reading until a read times
        ' out, so it returns nothing about success and only ends once the port goes quiet.
        Dim StrGui, StrNhan, StrCheck1 As String
        StrGui = "@00KC"
        StrCheck1 = tinhchecksum(StrGui)
        GuiCom(StrGui & StrCheck1 & "*" & Chr(13))
        Do
            StrNhan = DocCom()
        Loop Until TimeOut
    End Sub

    'Ham set che do cho PLC
    Public Sub SetPLCMode(ByVal mode As String)
        ' Sends "SC" followed by mode, then drains the reply the same way as ForcedCancelAll; the
        ' outcome is not checked.
        Dim StrGui, StrNhan, StrCheck1 As String
        StrGui = "@00SC" & mode
        StrCheck1 = tinhchecksum(StrGui)
        GuiCom(StrGui & StrCheck1 & "*" & Chr(13))
        Do
            StrNhan = DocCom()       'doc du lieu gui ve
        Loop Until TimeOut
    End Sub

    'Ham ket noi cong com
    Public Function ConectPLC() As Boolean
        ' Sends the test frame "@00TSCOM", whose reply should echo that text. A full reply is
        ' "@00TSCOM", two checksum digits, "*" and CR: 12 characters, the first one plus the 11
        ' read in the loop.
        Dim StrGui, StrNhan, StrCheck1, StrCheck2 As String
        Dim socount As Integer

        'gui cong
        StrGui = "@00TSCOM"
        StrCheck1 = tinhchecksum(StrGui)
        GuiCom(StrGui & StrCheck1 & "*" & Chr(13))

        'doc du lieu gui ve
        StrNhan = ""
        StrGui = DocCom()
        ' A timeout makes DocCom yield Nothing, which equals "" here, so a silent port fails
        ' immediately.
        If StrGui = "" Then
            KetNoi = False
            Return False
        Else
            'doc byte dau tien @ gui ve
            If StrGui = "@" Then
                StrNhan = StrGui
            Else
                If TimeOut Then
                    KetNoi = False
                    Return False
                End If
            End If

            'doc byte tiep theo cho den loi
            socount = 1
            While socount <= 11
                StrGui = DocCom()
                If TimeOut Then
                    KetNoi = False
                    Return False
                End If
                StrNhan = StrNhan & StrGui
                socount += 1
            End While

            'kiem tra check sum
            StrCheck1 = tinhchecksum(Left(StrNhan, Len(StrNhan) - 4))
            StrCheck2 = Mid(StrNhan, Len(StrNhan) - 3, 2)

            If StrCheck1 <> StrCheck2 Then
                KetNoi = False
                Return False
            End If

            ' In a good echo, characters 6-8 are "COM"; KetNoi and the return value follow this
            ' test.
            StrGui = Mid(StrNhan, 6, 3)
            If StrGui = "COM" Then
                KetNoi = True
                Return True
            Else
                KetNoi = False
                Return False
            End If
        End If
    End Function

    'Ham Chuyen chuoi 16 bit sang de
    Public Function HexToDec(ByVal sovao As String) As Long
        Dim as1 As String
        Dim mu, gtri1, gtri2 As Long
        gtri2 = 0
        mu = 0
        Do
            as1 = Mid(sovao, 4 - mu, 1)
            Select Case as1
                Case "A"
                    gtri1 = 10
                    gtri2 = gtri2 + gtri1 * 16 ^ mu
                Case "B"
                    gtri1 = 11
                    gtri2 = gtri2 + gtri1 * 16 ^ mu
                Case "C"
                    gtri1 = 12
                    gtri2 = gtri2 + gtri1 * 16 ^ mu
                Case "D"
                    gtri1 = 13
                    gtri2 = gtri2 + gtri1 * 16 ^ mu
                Case "E"
                    gtri1 = 14
                    gtri2 = gtri2 + gtri1 * 16 ^ mu
                Case "F"
                    gtri1 = 15
                    gtri2 = gtri2 + gtri1 * 16 ^ mu
                Case Else
                    ' Digits and every other character go through Val, so lower-case a-f and other
                    ' non-digits count as 0.
                    gtri1 = Val(as1)
                    gtri2 = gtri2 + gtri1 * 16 ^ mu
            End Select
            mu += 1
        Loop Until mu > 3
        Return gtri2
    End Function
End Module

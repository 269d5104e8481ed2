' Runs the main screen of a batching controller that talks to a PLC. It turns a recipe and a batch
' mass into per-batch amounts, shows them on gauges and labels, and drives the start and
' monitoring of a work cycle. The Ti_ketnoi timer reconnects when the link is down. When the PLC
' already reports work, the timer reads the parameters back and enters the same work loop as the
' start button. Starting work sends a fixed-width parameter string to register 0020, writes a mode
' word to register 0040 and waits in LoiBiCan before looping. Flags such as DangLamViec,
' CheDoKiemTra and LuuKetThuc carry state between these handlers.
Imports System.Windows.Forms
Partial Public Class frm_chinh
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the screen into the idle state before any cycle: DangCan is the only flag set True, the
    ''' timer is started so reconnection begins, and exactly one print menu item is checked, per
    ''' batch when TS.InTungMe is 1 and per truck otherwise.
    ''' </summary>
    Private Sub StartUp()
        KhoiTaoHeThong()
        MI_chedo.Checked = False
        CheDoKiemTra = False
        DangLamViec = False
        KetThucXe = False
        DangCan = True
        KetThucMe = False
        If Ti_ketnoi.Enabled = False Then
            Ti_ketnoi.Enabled = True
        End If
        If TS.InTungMe = 1 Then
            MI_intungme.Checked = True
            MI_incaxe.Checked = False
        Else
            MI_intungme.Checked = False
            MI_incaxe.Checked = True
        End If
        KhoiTaoThamSo()
    End Sub
    ''' <summary>
    ''' End stops the process at once, so form closing events do not run; the button below exits the
    ''' same way.
    ''' </summary>
    Private Sub Menu_thoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Menu_thoat.Click
        End
    End Sub
    Private Sub BT_thoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_thoat.Click
        End
    End Sub
    Private Sub frm_chinh_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set so the first Ti_ketnoi tick recomputes the gauges through KhoiTaoThamSo, which
        ' clears the flag again.
        KhoiTao = True
        SBP2.Text = Format$(Now(), "dd/MM/yyyy")
        cmd = Cn.CreateCommand
        ' Dao Trang thai bong den
        DaoTrangThaiDen()
    End Sub
    ''' <summary>
    ''' Each lamp is inverted four times, an even count, so the net change to every lamp state is
    ''' none.
    ''' </summary>
    Private Sub DaoTrangThaiDen()
        Dim i As Integer

        For i = 1 To 4
            D_chedo.TrangThaiDen = Not D_chedo.TrangThaiDen
            D_lamviec.TrangThaiDen = Not D_lamviec.TrangThaiDen
            CTHT_xadong.TrangThaiDen = Not CTHT_xadong.TrangThaiDen
            CTHT_xamo.TrangThaiDen = Not CTHT_xamo.TrangThaiDen
            CT_chedoxacan.TrangThaiDen = Not CT_chedoxacan.TrangThaiDen
            CT_chedoxatron.TrangThaiDen = Not CT_chedoxatron.TrangThaiDen
            CT_chedoChuong.TrangThaiDen = Not CT_chedoChuong.TrangThaiDen
        Next i
    End Sub

    ''' <summary>
    ''' Scales each recipe ratio in MC by the batch mass over 1000: with MC.Nhua 55 and
    ''' TS.KhoiLuongMe 1200, DM.Nhua is 55 × 1200 / 1000 = 66. Additive and resin round to one
    ''' decimal, SBS to two, and the aggregates are not rounded.
    ''' </summary>
    Private Sub KhoiTaoThamSo()
        Dim GT_Max As Double
        KhoiTao = False
        DM.PhuGia = Math.Round(MC.PhuGia * TS.KhoiLuongMe / 1000, 1)
        DM.Nhua = Math.Round(MC.Nhua * TS.KhoiLuongMe / 1000, 1)
        DM.SBS = Math.Round(MC.SBS * TS.KhoiLuongMe / 1000, 2)
        DM.CotLieu1 = (MC.CotLieu1 * TS.KhoiLuongMe / 1000)
        DM.CotLieu2 = (MC.CotLieu2 * TS.KhoiLuongMe / 1000)
        DM.CotLieu3 = (MC.CotLieu3 * TS.KhoiLuongMe / 1000)
        DM.CotLieu4 = (MC.CotLieu4 * TS.KhoiLuongMe / 1000)
        DM.CotLieu5 = (MC.CotLieu5 * TS.KhoiLuongMe / 1000)
        ' GT_Max becomes the largest of the additive, resin and five aggregate amounts, with SBS
        ' left out, and serves as the common full scale so those gauges compare on one axis.
        GT_Max = DM.PhuGia
        If GT_Max < DM.Nhua Then GT_Max = DM.Nhua
        If GT_Max < DM.CotLieu1 Then GT_Max = DM.CotLieu1
        If GT_Max < DM.CotLieu2 Then GT_Max = DM.CotLieu2
        If GT_Max < DM.CotLieu3 Then GT_Max = DM.CotLieu3
        If GT_Max < DM.CotLieu4 Then GT_Max = DM.CotLieu4
        If GT_Max < DM.CotLieu5 Then GT_Max = DM.CotLieu5
        C_SBS.Tyle = MC.SBS
        ' The SBS gauge gets a tenth of that scale so a small amount still shows: with GT_Max 360
        ' its full scale is 36.
        C_SBS.GiaTriLonNhat = GT_Max / 10
        C_SBS.GiaTriDinhMuc = DM.SBS
        '
        C_fugia.Tyle = MC.PhuGia
        C_fugia.GiaTriLonNhat = GT_Max
        C_fugia.GiaTriDinhMuc = DM.PhuGia
        '
        C_nhua.Tyle = MC.Nhua
        C_nhua.GiaTriLonNhat = GT_Max
        C_nhua.GiaTriDinhMuc = DM.Nhua
        '
        C_cl1.Tyle = MC.CotLieu1
        C_cl1.GiaTriLonNhat = GT_Max
        C_cl1.GiaTriDinhMuc = DM.CotLieu1
        '
        C_cl2.Tyle = MC.CotLieu2
        C_cl2.GiaTriLonNhat = GT_Max
        C_cl2.GiaTriDinhMuc = DM.CotLieu2
        '
        C_cl3.Tyle = MC.CotLieu3
        C_cl3.GiaTriLonNhat = GT_Max
        C_cl3.GiaTriDinhMuc = DM.CotLieu3
        '
        C_cl4.Tyle = MC.CotLieu4
        C_cl4.GiaTriLonNhat = GT_Max
        C_cl4.GiaTriDinhMuc = DM.CotLieu4
        '
        C_cl5.Tyle = MC.CotLieu5
        C_cl5.GiaTriLonNhat = GT_Max
        C_cl5.GiaTriDinhMuc = DM.CotLieu5
        LB_KLme.Text = TS.KhoiLuongMe
        LB_soxe.Text = TS.SoXe
        LB_some.Text = TS.SoMeDinhMuc
        LB_TGxa.Text = TS.ThoiGianXa
        TB_tgtDat.Text = TS.ThoiGianTron

        LB_khachhang.Text = TS.KhachHang
        LB_congtrinh.Text = TS.CongTrinh
        ' Str$ puts a leading space before non-negative numbers, so Trim$ removes it before the
        ' text and units are shown.
        LB_phieu.Text = Trim$(Str$(TS.SoPhieu))
        LB_sodat.Text = Trim$(Str$(TS.KhoiLuongDat)) & "  Kg"
        LB_soxuat.Text = Trim$(Str$(TS.KhoiLuongDaXuat)) & "  Kg"
    End Sub
    Private Sub Ti_ketnoi_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ti_ketnoi.Tick
        ' Picks up the request made at form load, so the recompute happens once instead of on
        ' every tick.
        If KhoiTao Then
            KhoiTaoThamSo()
        End If
        SBP2.Text = Format$(Now(), "dd/MM/yyyy")
        SBP3.Text = TimeOfDay
        SBP4.Text = "Hệ thống ở chế độ chờ"
        SBP5.Text = "Tên người vận hành: " & Trim$(TS.NguoiVanHanh)
        If Not KetNoi Then
            ' The leading space from Str$ separates COM from the port number; ConectPLC is retried
            ' on every tick until KetNoi turns True.
            SBP1.Text = "Không kết nối được với thiết bị qua cổng COM" & Str$(TS.CCom)
            ConectPLC()                     ' Ket noi thiet bi
        Else
            SBP1.Text = "Đã kết nối được với thiết bị qua cổng COM" & Str$(TS.CCom)
            TrangThaiHeThong()              ' Lay trang thai he thong
            System.Windows.Forms.Application.DoEvents()
            ' True only when register 0040 shows work and LuuKetThuc is clear; KiemTraTTLamViec
            ' has then already set DangLamViec, so the call below skips the confirmation and the
            ' parameter send.
            If KiemTraTTLamViec() Then      ' Kiem tra xem he thong co dang lam viec hay khong
                If Not LuuKetThuc Then
                    ' Stopped before LoiBiCan and the work loop, because both call DoEvents and
                    ' further ticks could otherwise run inside this one.
                    Ti_ketnoi.Enabled = False
                    ' A True result ends the resume here; only the bit-32 False result lets it
                    ' continue.
                    If LoiBiCan() Then
                        CT_lamviec.TrangThaiDen = False
                        D_lamviec.TrangThaiDen = False
                        Ti_ketnoi.Enabled = True
                        Exit Sub            ' Thoat khi co loi Bi Can
                    End If
                    ' Unless RunXeNext is set, the parameters the PLC is running with are read
                    ' back so the screen matches them.
                    If Not RunXeNext Then
                        DocThamSoLamViec()  '  Doc tham so trong qua trinh lam viec
                    End If
                    CT_lamviec_PB_Click()
                End If

            End If

        End If

    End Sub
    Private Sub MI_thamso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_thamso.Click
        Dim F As New frm_thamso
        F.Show()
        MyBase.AddOwnedForm(F)
    End Sub
    ''' <summary>
    ''' Copies the switch into the test-mode flag read when work starts; Chucnang(False) disables
    ''' this switch during work, so the mode cannot be changed by it mid-cycle.
    ''' </summary>
    Private Sub CT_chedo_PB_Click() Handles CT_chedo.PB_Click
        CheDoKiemTra = CT_chedo.TrangThaiDen
        D_chedo.TrangThaiDen = CheDoKiemTra
    End Sub
    ''' <summary>
    ''' Starts a cycle, or only attaches to one when DangLamViec is already True, then loops polling
    ''' TrangThaiHeThong until it reports the end or the link drops. Each failure exit after the
    ''' timer is stopped turns both work lamps off and restarts the timer; the two exits before that
    ''' leave the timer as it was.
    ''' </summary>
    Private Sub CT_lamviec_PB_Click() Handles CT_lamviec.PB_Click
        Dim s As String = ""
        '
        If Not KetNoi Then
            MsgBox("Không kết nối được với thiết bị", MsgBoxStyle.Information, "Thông báo")
            CT_lamviec.TrangThaiDen = False
            D_lamviec.TrangThaiDen = False
            Exit Sub
        End If
        '
        If Not DangLamViec Then
            Dim tl As MsgBoxResult = MsgBox("Bạn thực sự muốn bắt đầu làm việc chưa ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Thông báo")
            If tl = MsgBoxResult.No Then
                CT_lamviec.TrangThaiDen = False
                Exit Sub
            End If
        End If
        System.Windows.Forms.Application.DoEvents()
        ' Stopped so timer ticks pumped by the DoEvents calls below cannot re-enter the polling.
        Ti_ketnoi.Enabled = False
        D_lamviec.TrangThaiDen = True
        CT_lamviec.TrangThaiDen = True
        If Not DangLamViec Then
            If Not GuiThamSo() Then
                CT_lamviec.TrangThaiDen = False
                D_lamviec.TrangThaiDen = False
                Ti_ketnoi.Enabled = True
                Exit Sub
            End If
            Dim tt As Boolean
            ' Reads 18 registers of status from 0001; a True from TheHienTrangThai refuses the
            ' cycle before any mode value is written.
            s = ReadPLC("RH", "0001", "0018")
            tt = TheHienTrangThai(s)
            If tt Then
                CT_lamviec.TrangThaiDen = False
                D_lamviec.TrangThaiDen = False
                Ti_ketnoi.Enabled = True
                MsgBox("Thùng trộn chưa làm việc hoặc cửa xả thảm chưa đóng hẳn, yêu cầu kiểm tra lại !", MsgBoxStyle.Information, "Thông báo")
                Exit Sub
            End If
            'trạng thái 1 là chạy chương trình
            '           5 là chạy từng bước
            If CheDoKiemTra Then
                ThietLapBit(5)
            Else
                ThietLapBit(1)
            End If
            If LoiBiCan() Then
                CT_lamviec.TrangThaiDen = False
                D_lamviec.TrangThaiDen = False
                Ti_ketnoi.Enabled = True
                Exit Sub
            End If
            ' Set only after every check passes, so a failed start asks for confirmation again on
            ' the next click.
            DangLamViec = True
            Chucnang(False)
        End If
        Dim kthuc As Boolean = False
        ' Busy loop on the UI thread; DoEvents keeps the screen and buttons responsive while
        ' TrangThaiHeThong is polled.
        While Not kthuc
            SBP3.Text = TimeOfDay
            SBP4.Text = "Hệ thống đang làm việc"
            System.Windows.Forms.Application.DoEvents()
            kthuc = TrangThaiHeThong()
            ' A lost link puts flags, lamps, the test switch and the menus back to idle and
            ' restarts the timer so reconnection is retried.
            If Not KetNoi Then
                DangLamViec = False
                D_chedo.TrangThaiDen = False
                D_lamviec.TrangThaiDen = False
                CT_chedo.TrangThaiDen = False
                CheDoKiemTra = False
                CT_lamviec.TrangThaiDen = False
                Chucnang(True)
                Ti_ketnoi.Enabled = True
                MsgBox("Lỗi đường truyền số liệu nối giữa máy tính và bộ điều khiển !", MsgBoxStyle.Information, "Thông báo")
                TrangThaiDongCo(False)
                Exit Sub
            ElseIf kthuc Then
                Exit Sub
            End If

        End While
    End Sub
    ''' <summary>
    ''' False locks the menus, buttons and mode switch during work and enables only MI_LamViec; True
    ''' does the reverse.
    ''' </summary>
    Private Sub Chucnang(ByVal tt As Boolean)
        MI_hethong.Enabled = tt
        MI_dieukhien.Enabled = tt
        MI_baocao.Enabled = tt
        MI_trogiup.Enabled = tt
        BT_thongke.Enabled = tt
        BT_thamso.Enabled = tt
        BT_chonmac.Enabled = tt
        CT_chedo.Enabled = tt
        MI_LamViec.Enabled = Not tt
    End Sub
    ''' <summary>
    ''' Pads on the left with zeros up to dai characters: ("37", 4) gives "0037" and an empty string
    ''' gives "0000". Longer input comes back unchanged, not cut.
    ''' </summary>
    Private Function ThemKyTu(ByVal Xau As String, ByVal dai As Integer) As String
        While Len(Xau) < dai
            Xau = "0" & Xau
        End While
        Return Xau
    End Function
    ''' <summary>
    ''' Builds one digit string for register 0020: a 12-character timestamp, then 17 fields of four
    ''' characters. DocThamSoLamViec reads the same 17 fields from 0023, three registers after 0020,
    ''' which matches the timestamp if each register carries four characters. A value whose text
    ''' exceeds four characters is not cut and would shift every later field.
    ''' </summary>
    Private Function GuiThamSo() As Boolean
        Dim ChuoiOut As String = ""
        Dim S As String = ""
        ' Ngay thang nam gio phut giay lấy ở máy tính
        S = Trim$(Format$(Now(), "mm")) & Trim$(Format$(Now(), "ss")) & Trim$(Format$(Now(), "dd")) & Trim$(Format$(Now(), "HH")) & Trim$(Format$(Now(), "yy")) & Trim$(Format$(Now(), "MM"))
        ChuoiOut = ChuoiOut & S
        '   Lay So xe 
        S = Trim$(TS.SoXe)
        ' Drops leading characters until four remain, so "29C12345" becomes "2345".
        If Len(S) > 4 Then
            While Len(S) > 4
                S = Mid(S, 2)
            End While
        End If
        S = ThemKyTu(S, 4)
        Dim chu As String
        Dim kk As Integer
        ' Each non-digit is replaced by "0" wherever it occurs, keeping the field numeric and four
        ' long: "AB1" pads to "0AB1" and ends as "0001".
        For kk = 1 To Len(S)
            chu = Mid(S, kk, 1)
            If Not IsNumeric(chu) Then
                S = Replace(S, chu, "0")
            End If
        Next kk
        ChuoiOut = ChuoiOut & S
        'so me dinh muc
        S = Trim$(Str$(TS.SoMeDinhMuc))
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        'khoi luong trong 1 me
        S = TS.KhoiLuongMe
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        'mac
        ' lay CotLieu1 cua mac
        S = Trim$(Str$(MC.CotLieu1))
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        'lay CotLieu2 cua mac
        S = Trim$(Str$(MC.CotLieu2))
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        'lay CotLieu3 cua mac
        S = Trim$(Str$(MC.CotLieu3))
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        'lay CotLieu4 cua mac
        S = Trim$(Str$(MC.CotLieu4))
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        'lay CotLieu5 cua mac
        S = Trim$(Str$(MC.CotLieu5))
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        'lay PhuGia cua mac
        S = Trim$(Str$(MC.PhuGia))
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        'lay Nhua cua mac
        S = Trim$(Str$(MC.Nhua))
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        'THOI GIAN XA
        S = Trim$(Str$(TS.ThoiGianXa))
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        'CotLieuCao
        S = Trim$(Str$(TS.CotLieuCao))
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        'CotLieuThap
        S = Trim$(Str$(TS.CotLieuThap))
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        'NhuaCao
        S = Trim$(Str$(TS.NhuaCao))
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        'NhuaThap
        S = Trim$(Str$(TS.NhuaThap))
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        'Thoi Gian tron
        S = Trim$(Str$(TS.ThoiGianTron))
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        'SBS
        S = Trim$(Str$(MC.SBS * 10))
        S = ThemKyTu(S, 4)
        ChuoiOut = ChuoiOut & S
        ' The write sits between modes 02 and 03, and mode 03 is requested again before the result
        ' is checked, so it is also requested when the write fails.
        SetPLCMode("02")
        Dim KetQua As Boolean
        KetQua = WritePLC("WD", "0020", ChuoiOut)
        '
        SetPLCMode("03")
        If Not KetQua Then
            MsgBox("Không gửi được tham số điều khiển !", MsgBoxStyle.Information, "Thông báo")
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Writes the mode value as four hex digits to register 0040, inside the same mode 02/03
    ''' bracket as GuiThamSo: 5 becomes "0005".
    ''' </summary>
    Private Sub ThietLapBit(ByVal TrangThai As Integer)
        Dim TrangThaiHex As String
        TrangThaiHex = Hex(TrangThai)
        While Len(TrangThaiHex) < 4
            TrangThaiHex = "0" & TrangThaiHex
        End While
        '
        SetPLCMode("02")
        WritePLC("WH", "0040", TrangThaiHex)
        SetPLCMode("03")
    End Sub
    ''' <summary>
    ''' Treats either low bit of register 0040 as working and the value-4 bit as test mode.
    ''' LuuKetThuc acts as a latch: while it is set, a working register is ignored and False comes
    ''' back. The first idle reading clears the latch and resets flags, lamps and the switch. True
    ''' is returned only for a working register with the latch clear.
    ''' </summary>
    Private Function KiemTraTTLamViec() As Boolean
        Dim ChuoiOut As String = ""
        ChuoiOut = ReadPLC("RH", "0040", "0001")
        'Nếu thanh ghi có bit thứ nhất là 1 thì thùng trộn đang làm việc
        'nếu bit thứ 4 là 1 thì đang ở chế độ kiểm tra
        Dim tt As Integer = HexToDec(ChuoiOut)
        If (tt And 3) Then
            If Not LuuKetThuc Then
                DangLamViec = True
                Chucnang(False)
                If (tt And 4) Then
                    CheDoKiemTra = True
                    D_chedo.TrangThaiDen = True
                    CT_chedo.TrangThaiDen = True
                Else
                    CheDoKiemTra = False
                    D_chedo.TrangThaiDen = False
                    CT_chedo.TrangThaiDen = False
                End If
                Return True
            End If
        Else
            If LuuKetThuc Then
                LuuKetThuc = False
                DangLamViec = False
                D_chedo.TrangThaiDen = False
                D_lamviec.TrangThaiDen = False
                CT_chedo.TrangThaiDen = False
                CT_lamviec.TrangThaiDen = False
                CheDoKiemTra = False
                CT_chedo.Enabled = True
            End If
            Return (False)
        End If

    End Function
    ''' <summary>
    ''' Slices 17 registers from 0023 into four-character fields in the order GuiThamSo sent them,
    ''' without the timestamp. A reply too short for a field gives an empty slice, and Val turns it
    ''' into 0. TS.SoXe keeps its text as read.
    ''' </summary>
    Private Function DocThamSoLamViec() As Boolean
        Dim chuoi As String = ""
        chuoi = ReadPLC("RD", "0023", "0017")
        TS.SoXe = Mid$(chuoi, 1, 4)
        TS.SoMeDinhMuc = Val(Mid$(chuoi, 5, 4))
        TS.KhoiLuongMe = Val(Mid$(chuoi, 9, 4))
        MC.CotLieu1 = Val(Mid$(chuoi, 13, 4))
        MC.CotLieu2 = Val(Mid$(chuoi, 17, 4))
        MC.CotLieu3 = Val(Mid$(chuoi, 21, 4))
        MC.CotLieu4 = Val(Mid$(chuoi, 25, 4))
        MC.CotLieu5 = Val(Mid$(chuoi, 29, 4))
        MC.PhuGia = Val(Mid$(chuoi, 33, 4))
        MC.Nhua = Val(Mid$(chuoi, 37, 4))
        TS.ThoiGianXa = Val(Mid$(chuoi, 41, 4))
        TS.CotLieuCao = Val(Mid$(chuoi, 45, 4))
        TS.CotLieuThap = Val(Mid$(chuoi, 49, 4))
        TS.NhuaCao = Val(Mid$(chuoi, 53, 4))
        TS.NhuaThap = Val(Mid$(chuoi, 57, 4))
        TS.ThoiGianTron = Val(Mid$(chuoi, 61, 4))
        ' Reverses the times-ten used when sending: "0025" gives 2.5.
        MC.SBS = Val(Mid$(chuoi, 65, 4)) / 10
        KhoiTaoThamSo()
    End Function
    ''' <summary>
    ''' Blocks until register 0041 shows 32 or 64. Then it reads actual and current weighing values
    ''' and fault bits into Bi and opens frm_loibi.
    ''' </summary>
    Private Function LoiBiCan() As Boolean
        Dim chuoi As String = ""
        Dim ss As Integer = 0
        ' Polls register 0041 until the value 32 or 64 is set. The screen stays live through
        ' DoEvents while it waits, and a lost link ends the wait as a stop, like a fault.
        While (ss And 96) = 0   ' Trong khi chua Nha Bi Can hoac Fu Gia Bi Can thi chiu kho
            chuoi = ReadPLC("RH", "0041", "0001")
            ss = HexToDec(chuoi)
            '   Neu Co Loi Ngung Khan Cap Thi Thoat
            If (ss And 32) Then
                Return False
            End If
            If Not KetNoi Then Return True
            System.Windows.Forms.Application.DoEvents()
        End While
        ' NHUA, FUGIA BI CAN
        '  Doc so Do Thuc
        chuoi = ReadPLC("RD", "0120", "0007")
        Bi.CotLieuThuc = Val(Mid$(chuoi, 1, 4))
        Bi.NhuaThuc = Val(Mid$(chuoi, 5, 4)) / 10
        Bi.FuGiaThuc = Val(Mid$(chuoi, 9, 4)) / 10
        Bi.SBSThuc = Val(Mid$(chuoi, 25, 4)) / 100
        '  Doc so Do hien tai Hien Tai

        chuoi = ReadPLC("RH", "0001", "0007")
        ' Current values use the same scaling, except that SBS sits in the fourth register here.
        Bi.CotLieuHienTai = Val(Mid$(chuoi, 1, 4))
        Bi.NhuaHienTai = Val(Mid$(chuoi, 5, 4)) / 10
        Bi.FuGiaHienTai = Val(Mid$(chuoi, 9, 4)) / 10
        Bi.SBSHienTai = Val(Mid$(chuoi, 13, 4)) / 100
        '   Kiem tra loi cac loai
        'trang thai
        ss = HexToDec(Mid$(chuoi, 17, 4))
        ' Characters 17 to 20, the fifth register, hold a status word whose value-64 bit marks an
        ' SBS fault.
        If (ss And 64) Then
            Bi.LoiSBS = True
        Else
            Bi.LoiSBS = False
        End If
        ' Takes the last four characters, the seventh register of a 28-character reply; bits 8192,
        ' 16384 and 32768 flag aggregate, resin and additive faults.
        ss = HexToDec(Mid$(chuoi, Len(chuoi) - 3, 4))
        If (ss And 8192) Then
            Bi.LoiCL = True
        Else
            Bi.LoiCL = False
        End If
        If (ss And 16384) Then
            Bi.LoiNH = True
        Else
            Bi.LoiNH = False
        End If
        If (ss And 32768) Then
            Bi.LoiFG = True
        Else
            Bi.LoiFG = False
        End If
        ' Shown modeless and owned by the main form, so it stays above the form while the caller
        ' continues.
        Dim F As New frm_loibi
        F.Show()
        MyBase.AddOwnedForm(F)
        ' True means weighing data were read and the fault form is shown, or the link was lost.
        ' Callers stop the start of work on True.
        Return True
    End Function

End Class

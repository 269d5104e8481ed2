' Reads a status block through ReadPLC and, when a truck's run is cancelled or finished, settles
' that run. TrangThaiHeThong passes the raw reply to TheHienTrangThai, then checks two shared
' flags in order: RunCommandCancel aborts the run, and KetThucXe reads each batch record back with
' ReadPLC, writes one LuuMe row per batch and one LuuXe row per truck, adds to the running totals
' in TS and opens an end-of-run form. With CheDoKiemTra set, the same rows are written, shown in a
' modal form, then deleted and the totals put back. When XeNext is set, the queued truck's
' settings then replace the current ones.
Imports System.Data.OleDb

Partial Public Class frm_chinh
    Inherits System.Windows.Forms.Form

    Private Function TrangThaiHeThong() As Boolean
        Dim Giatri1, STR1 As String
        Dim iSoMeDaLam, SoxeDaLam As Integer
        Dim KhoiLuongThe As Double
        ' The function returns False only when neither RunCommandCancel nor KetThucXe is set; both
        ' handled paths return True.
        TrangThaiHeThong = False
        Giatri1 = ""
        Giatri1 = ReadPLC("RH", "0001", "0019")
        ' The status reply is passed on whole and is not used again here, because Giatri1 is
        ' overwritten before it is read a second time.
        TheHienTrangThai(Giatri1)

        ' Cancel takes priority: this branch returns before the KetThucXe check, and it clears
        ' KetThucXe so a later call does not settle the cancelled truck. Clearing RunCommandCancel
        ' means the message box appears once per cancel.
        If RunCommandCancel = True Then
            ' The PLC write is placed between SetPLCMode("02") and SetPLCMode("03"), the same
            ' order the completion branch uses.
            SetPLCMode("02")
            WritePLC("WH", "0007", "00000000")
            SetPLCMode("03")
            LuuKetThuc = True
            KetThucXe = False
            RunCommandCancel = False
            MsgBox("Không thực hiện cân trộn cho xe làm việc này. Hệ thống trở về chế độ chờ!", MsgBoxStyle.Information, "Thông báo")
            Chucnang(True)
            Ti_ketnoi.Enabled = True
            Return True
        End If
        If KetThucXe = True Then
            SetPLCMode("02")
            WritePLC("WH", "0007", "0000")
            SetPLCMode("03")
            ' KetThucXe is True at this point, so LuuKetThuc becomes True unless a next truck is
            ' queued. KetThucXe itself is not cleared anywhere in this function.
            If Md_chinh.XeNext = False Then
                LuuKetThuc = KetThucXe
            End If
            Chucnang(True)
            If LB_Dung.Visible = True Then LB_Dung.Visible = False

            If CheDoKiemTra = False Then
                Md_chinh.InmeCDKT = False
                ' The work code is ten digits: day, month, two-digit year, hour and minute. Every
                ' LuuMe and LuuXe row written for this truck carries this code.
                MaLV = Format(Now, "ddMMyyHHmm")
                Dim KhoiLuong As Mac
                Dim frmketthuc As frm_ketthucme
                Dim frmKetThucXe As frm_ketthucxe
                ' The per-truck totals start at zero and receive one addition per batch in the
                ' loop below.
                KhoiLuong.CotLieu1 = 0 : KhoiLuong.CotLieu2 = 0 : KhoiLuong.CotLieu3 = 0 : KhoiLuong.CotLieu4 = 0 : KhoiLuong.CotLieu5 = 0
                KhoiLuong.Nhua = 0 : KhoiLuong.PhuGia = 0 : KhoiLuong.SBS = 0
                ' Batch i is read from address 2300 + (i - 1) * 13 with a count of 13, so batch 1
                ' reads 2300 and batch 3 reads 2326. If SoMeDaLam is 0 the loop does not run, but
                ' a LuuXe row with a mass of 0 is still written and SoPhieu still goes up.
                For iSoMeDaLam = 1 To SoMeDaLam
                    STR1 = Trim(Str(2300 + (iSoMeDaLam - 1) * 13))
                    Giatri1 = ReadPLC("RD", STR1, "0013")
                    ' Each field is four characters of the reply. Characters 1 to 4 become the
                    ' time, so "0930" gives "09:30".
                    Md_chinh.LX.Gio = Mid(Giatri1, 1, 2) & ":" & Mid(Giatri1, 3, 2)
                    ' The batch order stored in ThuTuMe comes from characters 5 to 8 of the reply,
                    ' not from the loop counter.
                    SoxeDaLam = Val(Mid(Giatri1, 5, 4))
                    Md_chinh.LX.CotLieu1 = Val(Mid(Giatri1, 9, 4))
                    Md_chinh.LX.CotLieu2 = Val(Mid(Giatri1, 13, 4))
                    Md_chinh.LX.CotLieu3 = Val(Mid(Giatri1, 17, 4))
                    Md_chinh.LX.CotLieu4 = Val(Mid(Giatri1, 21, 4))
                    Md_chinh.LX.CotLieu5 = Val(Mid(Giatri1, 25, 4))
                    ' Nhua and PhuGia are scaled by 1/10 and SBS by 1/100, so "1234" gives 123.4
                    ' and 12.34 respectively. The aggregate fields are not scaled.
                    Md_chinh.LX.Nhua = Val(Mid(Giatri1, 29, 4)) / 10
                    Md_chinh.LX.PhuGia = Val(Mid(Giatri1, 33, 4)) / 10
                    Md_chinh.LX.SBS = Val(Mid(Giatri1, 37, 4)) / 100
                    NDnhua = Val(Mid(Giatri1, 41, 4))
                    NDTang = Val(Mid(Giatri1, 45, 4))
                    NDcotlieu = Val(Mid(Giatri1, 49, 4))

                    ' LX is the same Md_chinh.LX just filled, so this row holds the decoded values
                    ' of the current batch.
                    SQLStr = "Insert into LuuMe(Gio,ThuTuMe,CotLieu1,CotLieu2,CotLieu3,CotLieu4,CotLieu5,Nhua,PhuGia,SBS,ND_Nhua,ND_Tang,ND_TCN,MaLamViec)" & _
                    " values ('" & LX.Gio & "','" & SoxeDaLam & "','" & LX.CotLieu1 & "','" & LX.CotLieu2 & "','" & LX.CotLieu3 & "','" & LX.CotLieu4 & "','" & LX.CotLieu5 & "','" & LX.Nhua & "','" & LX.PhuGia & "','" & LX.SBS & "','" & NDnhua & "','" & NDTang & "','" & NDcotlieu & "','" & MaLV & "')"
                    cmd.CommandText = SQLStr
                    cmd.ExecuteNonQuery()

                    KhoiLuong.CotLieu1 = KhoiLuong.CotLieu1 + LX.CotLieu1
                    KhoiLuong.CotLieu2 = KhoiLuong.CotLieu2 + LX.CotLieu2
                    KhoiLuong.CotLieu3 = KhoiLuong.CotLieu3 + LX.CotLieu3
                    KhoiLuong.CotLieu4 = KhoiLuong.CotLieu4 + LX.CotLieu4
                    KhoiLuong.CotLieu5 = KhoiLuong.CotLieu5 + LX.CotLieu5
                    KhoiLuong.Nhua = KhoiLuong.Nhua + LX.Nhua
                    KhoiLuong.PhuGia = KhoiLuong.PhuGia + LX.PhuGia
                    KhoiLuong.SBS = KhoiLuong.SBS + LX.SBS
                Next
                ' The truck's mass is the sum of all eight totals, rounded to one decimal place.
                ' For example, 1234.56 is stored as 1234.6.
                KhoiLuongThe = KhoiLuong.Nhua + KhoiLuong.CotLieu1 + KhoiLuong.CotLieu2 + KhoiLuong.CotLieu3 + KhoiLuong.CotLieu4 + KhoiLuong.CotLieu5 + KhoiLuong.PhuGia + KhoiLuong.SBS
                KhoiLuongThe = Math.Round(KhoiLuongThe, 1)
                ' The delivered total and ticket count are kept in TS in memory and are saved to
                ' CongTrinh_KhachHang only by the Update further down.
                TS.KhoiLuongDaXuat = TS.KhoiLuongDaXuat + KhoiLuongThe
                TS.SoPhieu = TS.SoPhieu + 1
                ' OleDb binds "?" markers by position, not by name. The five parameters below must
                ' therefore stay in the order TenCongTrinh, TenKhachHang, SoXe, TenMac,
                ' NguoiVanHanh, which matches the order of the markers in this statement.
                SQLStr = "Insert into LuuXe(Ngay,Gio,Ma_CT_KH,TenCongTrinh,TenKhachHang,SoXe,SoMeThuc,NhietDoXuat,KhoiLuongXe,CotLieu1,CotLieu2,CotLieu3,CotLieu4,CotLieu5,Nhua,PhuGia,SBS,TenMac,SoPhieu,KhoiLuongDaXuat,KhoiLuongDat,NguoiVanHanh,MaLamViec,DM_CotLieu1,DM_CotLieu2,DM_CotLieu3,DM_CotLieu4,DM_CotLieu5,DM_Nhua,DM_PhuGia,DM_SBS) values" & _
                    " ('" & Trim(Format(Now, "dd/MM/yyyy")) & "','" & Trim(Format(Now, "HH:mm")) & "','" & MaCTKH & "',?,?,?,'" & SoMeDaLam & "','" & NhietDoXuat & "','" & KhoiLuongThe & "'" & _
                    ",'" & KhoiLuong.CotLieu1 & "','" & KhoiLuong.CotLieu2 & "','" & KhoiLuong.CotLieu3 & "','" & KhoiLuong.CotLieu4 & "','" & KhoiLuong.CotLieu5 & "'" & _
                    ",'" & KhoiLuong.Nhua & "','" & KhoiLuong.PhuGia & "','" & KhoiLuong.SBS & "',?,'" & TS.SoPhieu & "','" & TS.KhoiLuongDaXuat & "','" & TS.KhoiLuongDat & "',?,'" & MaLV & "'" & _
                    ",'" & C_cl1.GiaTriDinhMuc & "','" & C_cl2.GiaTriDinhMuc & "','" & C_cl3.GiaTriDinhMuc & "','" & C_cl4.GiaTriDinhMuc & "','" & C_cl5.GiaTriDinhMuc & "','" & C_nhua.GiaTriDinhMuc & "','" & C_fugia.GiaTriDinhMuc & "','" & C_SBS.GiaTriDinhMuc & "')"
                cmd.CommandText = SQLStr
                cmd.Parameters.Clear()
                ' Prefixing the value with "" turns a Nothing value into an empty string before it
                ' is bound.
                cmd.Parameters.AddWithValue("@CongTrinh", "" & TS.CongTrinh)
                cmd.Parameters.AddWithValue("@KhachHang", "" & TS.KhachHang)
                cmd.Parameters.AddWithValue("@SoXe", "" & TS.SoXe)
                cmd.Parameters.AddWithValue("@TenMac", "" & TS.TenMac)
                cmd.Parameters.AddWithValue("@NguoiVanHanh", "" & TS.NguoiVanHanh)
                cmd.ExecuteNonQuery()
                ' Clearing the parameters here keeps these five values from being attached to the
                ' Update commands that reuse cmd.
                cmd.Parameters.Clear()
                ' Str puts a leading space before a positive number, so both sides are trimmed
                ' before the key is compared as text.
                SQLStr = "Update CongTrinh_KhachHang Set SoPhieu='" & TS.SoPhieu & "',KhoiLuongDaXuat='" & TS.KhoiLuongDaXuat & "',KhoiLuongDat='" & TS.KhoiLuongDat & "' Where trim(str(Ma_CT_KH))='" & Trim(Str(MaCTKH)) & "'"
                cmd.CommandText = SQLStr
                cmd.ExecuteNonQuery()
                SQLStr = "Update ThamSo Set ThoiGianTron='" & TS.ThoiGianTron & "'"
                cmd.CommandText = SQLStr
                cmd.ExecuteNonQuery()
                MaLVin = MaLV
                frmketthuc = New frm_ketthucme
                frmKetThucXe = New frm_ketthucxe
                ' Both forms are created, but only one is shown: the per-batch form when InTungMe
                ' is 1, otherwise the per-truck form. Each is shown non-modally and owned by this
                ' form.
                If TS.InTungMe = 1 Then
                    frmketthuc.Show()
                    Me.AddOwnedForm(frmketthuc)
                Else
                    frmKetThucXe.Show()
                    Me.AddOwnedForm(frmKetThucXe)
                End If
            Else
                ' Test mode writes the same batch and truck rows, so the end-of-run form can read
                ' them, and removes them once that form is closed.
                Md_chinh.InmeCDKT = True
                MaLV = Format(Now, "ddMMyyHHmm")
                Dim KhoiLuong As Mac
                Dim frmketthuc As frm_ketthucme
                KhoiLuong.CotLieu1 = 0 : KhoiLuong.CotLieu2 = 0 : KhoiLuong.CotLieu3 = 0 : KhoiLuong.CotLieu4 = 0 : KhoiLuong.CotLieu5 = 0
                KhoiLuong.Nhua = 0 : KhoiLuong.PhuGia = 0 : KhoiLuong.SBS = 0
                For iSoMeDaLam = 1 To SoMeDaLam
                    STR1 = Trim(Str(2300 + (iSoMeDaLam - 1) * 13))
                    Giatri1 = ReadPLC("RD", STR1, "0013")
                    Md_chinh.LX.Gio = Mid(Giatri1, 1, 2) & ":" & Mid(Giatri1, 3, 2)
                    SoxeDaLam = Val(Mid(Giatri1, 5, 4))
                    Md_chinh.LX.CotLieu1 = Val(Mid(Giatri1, 9, 4))
                    Md_chinh.LX.CotLieu2 = Val(Mid(Giatri1, 13, 4))
                    Md_chinh.LX.CotLieu3 = Val(Mid(Giatri1, 17, 4))
                    Md_chinh.LX.CotLieu4 = Val(Mid(Giatri1, 21, 4))
                    Md_chinh.LX.CotLieu5 = Val(Mid(Giatri1, 25, 4))
                    Md_chinh.LX.Nhua = Val(Mid(Giatri1, 29, 4)) / 10
                    Md_chinh.LX.PhuGia = Val(Mid(Giatri1, 33, 4)) / 10
                    Md_chinh.LX.SBS = Val(Mid(Giatri1, 37, 4)) / 100
                    NDnhua = Val(Mid(Giatri1, 41, 4))
                    NDTang = Val(Mid(Giatri1, 45, 4))
                    NDcotlieu = Val(Mid(Giatri1, 49, 4))

                    SQLStr = "Insert into LuuMe(Gio,ThuTuMe,CotLieu1,CotLieu2,CotLieu3,CotLieu4,CotLieu5,Nhua,PhuGia,SBS,ND_Nhua,ND_Tang,ND_TCN,MaLamViec)" & _
                    " values ('" & LX.Gio & "','" & SoxeDaLam & "','" & LX.CotLieu1 & "','" & LX.CotLieu2 & "','" & LX.CotLieu3 & "','" & LX.CotLieu4 & "','" & LX.CotLieu5 & "','" & LX.Nhua & "','" & LX.PhuGia & "','" & LX.SBS & "','" & NDnhua & "','" & NDTang & "','" & NDcotlieu & "','" & MaLV & "')"
                    cmd.CommandText = SQLStr
                    cmd.ExecuteNonQuery()

                    KhoiLuong.CotLieu1 = KhoiLuong.CotLieu1 + LX.CotLieu1
                    KhoiLuong.CotLieu2 = KhoiLuong.CotLieu2 + LX.CotLieu2
                    KhoiLuong.CotLieu3 = KhoiLuong.CotLieu3 + LX.CotLieu3
                    KhoiLuong.CotLieu4 = KhoiLuong.CotLieu4 + LX.CotLieu4
                    KhoiLuong.CotLieu5 = KhoiLuong.CotLieu5 + LX.CotLieu5
                    KhoiLuong.Nhua = KhoiLuong.Nhua + LX.Nhua
                    KhoiLuong.PhuGia = KhoiLuong.PhuGia + LX.PhuGia
                    KhoiLuong.SBS = KhoiLuong.SBS + LX.SBS
                Next
                KhoiLuongThe = KhoiLuong.Nhua + KhoiLuong.CotLieu1 + KhoiLuong.CotLieu2 + KhoiLuong.CotLieu3 + KhoiLuong.CotLieu4 + KhoiLuong.CotLieu5 + KhoiLuong.PhuGia + KhoiLuong.SBS
                KhoiLuongThe = Math.Round(KhoiLuongThe, 1)
                ' The delivered total is saved here so it can be restored after the test rows are
                ' deleted.
                Dim luusokhoi As Double = TS.KhoiLuongDaXuat
                TS.KhoiLuongDaXuat = TS.KhoiLuongDaXuat + KhoiLuongThe
                TS.SoPhieu = TS.SoPhieu + 1
                SQLStr = "Insert into LuuXe(Ngay,Gio,Ma_CT_KH,TenCongTrinh,TenKhachHang,SoXe,SoMeThuc,NhietDoXuat,KhoiLuongXe,CotLieu1,CotLieu2,CotLieu3,CotLieu4,CotLieu5,Nhua,PhuGia,SBS,TenMac,SoPhieu,KhoiLuongDaXuat,KhoiLuongDat,NguoiVanHanh,MaLamViec,DM_CotLieu1,DM_CotLieu2,DM_CotLieu3,DM_CotLieu4,DM_CotLieu5,DM_Nhua,DM_PhuGia,DM_SBS) values" & _
                    " ('" & Trim(Format(Now, "dd/MM/yyyy")) & "','" & Trim(Format(Now, "HH:mm")) & "','" & MaCTKH & "',?,?,?,'" & SoMeDaLam & "','" & NhietDoXuat & "','" & KhoiLuongThe & "'" & _
                    ",'" & KhoiLuong.CotLieu1 & "','" & KhoiLuong.CotLieu2 & "','" & KhoiLuong.CotLieu3 & "','" & KhoiLuong.CotLieu4 & "','" & KhoiLuong.CotLieu5 & "'" & _
                    ",'" & KhoiLuong.Nhua & "','" & KhoiLuong.PhuGia & "','" & KhoiLuong.SBS & "',?,'" & TS.SoPhieu & "','" & TS.KhoiLuongDaXuat & "','" & TS.KhoiLuongDat & "',?,'" & MaLV & "'" & _
                    ",'" & C_cl1.GiaTriDinhMuc & "','" & C_cl2.GiaTriDinhMuc & "','" & C_cl3.GiaTriDinhMuc & "','" & C_cl4.GiaTriDinhMuc & "','" & C_cl5.GiaTriDinhMuc & "','" & C_nhua.GiaTriDinhMuc & "','" & C_fugia.GiaTriDinhMuc & "','" & C_SBS.GiaTriDinhMuc & "')"
                cmd.CommandText = SQLStr
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@CongTrinh", "" & TS.CongTrinh)
                cmd.Parameters.AddWithValue("@KhachHang", "" & TS.KhachHang)
                cmd.Parameters.AddWithValue("@SoXe", "" & TS.SoXe)
                cmd.Parameters.AddWithValue("@TenMac", "" & TS.TenMac)
                cmd.Parameters.AddWithValue("@NguoiVanHanh", "" & TS.NguoiVanHanh)
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
                Md_chinh.MaLVin = MaLV
                frmketthuc = New frm_ketthucme
                ' ShowDialog blocks until the form closes, so the deletes below run only after the
                ' form has finished with the rows tagged with MaLVin.
                frmketthuc.ShowDialog()
                ' Test runs keep no rows. Project totals and mix time are not written in this
                ' branch, and the ticket number and delivered total go back to what they were.
                SQLStr = "Delete from LuuXe Where MaLamViec='" & Md_chinh.MaLVin & "'"
                ' cmd is replaced with a new command on Cn, and later code that uses cmd works
                ' with this replacement.
                cmd = New OleDbCommand(SQLStr, Cn)
                cmd.ExecuteNonQuery()
                SQLStr = "Delete from LuuMe Where MaLamViec='" & Md_chinh.MaLVin & "'"
                cmd = New OleDbCommand(SQLStr, Cn)
                cmd.ExecuteNonQuery()
                TS.KhoiLuongDaXuat = luusokhoi
                ' This undoes the increment made above, so a test run uses no ticket number.
                TS.SoPhieu = TS.SoPhieu - 1
                ' Test mode is cleared after one truck, but the XeNext block below can set it
                ' again from D_chedo.
                CheDoKiemTra = False
            End If

            'Truong hop chon xe tiep theo
            If Md_chinh.XeNext = True Then
                ' TS.InTungMe is copied into TS_Next before TS is overwritten, so the print choice
                ' carries over to the next truck.
                CheDoKiemTra = D_chedo.TrangThaiDen
                Md_chinh.TS_Next.InTungMe = Md_chinh.TS.InTungMe
                ' The delivered total carries over to the next truck only when it goes to the
                ' running truck's own pair and its ticket count is already above zero.
                If Md_chinh.TS_Next.SoPhieu > 0 And Md_chinh.MaCTKH_Next = Md_chinh.MaCTKH Then
                    Md_chinh.TS_Next.KhoiLuongDaXuat = Md_chinh.TS.KhoiLuongDaXuat
                End If
                Md_chinh.TS = Md_chinh.TS_Next
                Md_chinh.MC = Md_chinh.MC_Next
                Md_chinh.MaCTKH = Md_chinh.MaCTKH_Next
                ' KhoiTaoThamSo runs after TS, MC and MaCTKH have been replaced, so anything it
                ' reads from them belongs to the next truck.
                KhoiTaoThamSo()
                Md_chinh.KhoiTao = True
                Md_chinh.XeNext = False
                RunXeNext = True
            Else
                RunXeNext = False
            End If
            ' Ti_ketnoi is re-enabled on both handled paths. The path that returns False leaves it
            ' unchanged.
            Ti_ketnoi.Enabled = True
            Return True

        End If
    End Function
    ''' <summary>
    ''' Sets the same Chay value on all sixteen DC_ objects, so every one is switched on or off
    ''' together.
    ''' </summary>
    Private Sub TrangThaiDongCo(ByVal TT As Boolean)
        DC_cl1.Chay = TT
        DC_cl2.Chay = TT
        DC_cl3.Chay = TT
        DC_cl4.Chay = TT
        DC_cl5.Chay = TT
        DC_BTngang.Chay = TT
        DC_BTxien.Chay = TT
        DC_tang.Chay = TT
        DC_DaudotTang.Chay = TT
        DC_Quat.Chay = TT
        DC_DaudotNhua.Chay = TT
        DC_BomNhua.Chay = TT
        DC_BanggauCL.Chay = TT
        DC_BangGauFG.Chay = TT
        DC_sangrung.Chay = TT
        DC_VitFugia.Chay = TT
    End Sub

End Class

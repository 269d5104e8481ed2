' Decodes a fixed-width status string read from the PLC into the main form's gauges, lamps, motor
' animations, valve pictures, alarm labels and mode flags, and handles its menus and buttons.
' TheHienTrangThai slices the string into 4-character fields with Mid, scales decimal fields with
' Val and tests bit masks on words passed through HexToDec. It returns True when it finds an
' interlock fault, and it issues one more ReadPLC unless dangthaydoiTGT is set. CheDoKiemTra,
' toggled from MI_chedo, suppresses two of those faults. Several handlers open child forms owned
' by this form, while MI_docsolieu copies PLC-stored records into LuuXe through cmd and then
' writes the start address back under SetPLCMode.
Imports ToolOPC.OpcRcw.Da
Imports ToolOPC.Scada.OPC.Classic
Imports ToolOPC
Imports ToolOPC.OPCBrowse

Imports System.IO.Ports
Imports System.Data

Partial Public Class frm_chinh
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Layout of nhan, using Mid's 1-based positions: characters 1-16 hold four decimal values,
    ''' 17-36 hold five bit words, 37-64 hold the batch count, five bin values and a time value, and
    ''' 65-76 hold three temperatures. Val reads each field as a decimal, so "0125" gives 125.
    ''' </summary>
    Private Function TheHienTrangThai(ByVal nhan As String) As Boolean
        Dim cc As Integer
        ' Set True when the closed bit of CTHT_xadong is clear, when either door-position bit 1024
        ' or 2048 of the word at 25 is set, or when the mixer bit of the word at 33 is clear. The
        ' first and last of these count only while CheDoKiemTra is False.
        Dim ct_loi As Boolean = False
     
        LB_cotlieu.Text = Val(Mid(nhan, 1, 4))
        ' Scaling example: the field "0125" gives 12.5 for C_nhua and C_fugia, but 1.25 for C_SBS,
        ' which is divided by 100.
        C_nhua.GiaTriThuc = Val(Mid(nhan, 5, 4)) / 10
        C_fugia.GiaTriThuc = Val(Mid(nhan, 9, 4)) / 10
        C_SBS.GiaTriThuc = Val(Mid(nhan, 13, 4)) / 100
        NDTang = Val(Mid(nhan, 65, 4))
        NDnhua = Val(Mid(nhan, 69, 4))
        NDcotlieu = Val(Mid(nhan, 73, 4))
        ' NhietDoXuat simply follows the latest NDcotlieu reading on each call.
        NhietDoXuat = NDcotlieu
        LB_NhietDoTang.Text = NDTang
        LB_NhietdoNhua.Text = NDnhua
        LB_NDcotlieu.Text = NDcotlieu
        ' An out-of-range temperature writes a message to LB_loi6 here and LB_loi7 below, compared
        ' against the TS limits. An in-range reading empties the label, so a message lasts only
        ' while the condition holds at the time of a call.
        If (NDnhua > TS.NhuaCao Or NDnhua < TS.NhuaThap) Then
            If NDnhua > TS.NhuaCao Then LB_loi6.Text = "Nhiệt độ nhựa quá cao"
            If NDnhua < TS.NhuaThap Then LB_loi6.Text = "Nhiệt độ nhựa quá thấp"
        Else : LB_loi6.Text = ""
        End If
        If (NDcotlieu > TS.CotLieuCao Or NDcotlieu < TS.CotLieuThap) Then
            If NDcotlieu > TS.CotLieuCao Then LB_loi7.Text = "Nhiệt độ thảm quá cao"
            If NDcotlieu < TS.CotLieuThap Then LB_loi7.Text = "Nhiệt độ thảm quá thấp"
        Else : LB_loi7.Text = ""
        End If
        '----------------------20101114
        cc = HexToDec(Mid(nhan, 17, 4))
        If (cc And 1) Then
            Den_AM_SBS.BackColor = mau_ON
            CheDoCan_Sbs = True
            bt_Can_SBS.Enabled = False
        Else
            Den_AM_SBS.BackColor = mau_OFF
            CheDoCan_Sbs = False
            bt_Can_SBS.Enabled = True
        End If

        ' Valve pictures run opposite to their lamps: while the bit is set, the picture is hidden
        ' and the lamp is lit; a clear bit shows the picture again. Discharge lamps use mau_ON1
        ' instead of mau_ON.
        If (cc And 2) Then
            VanCanSBS.Visible = False
            Den_CAN_SBS.BackColor = mau_ON
        Else
            Den_CAN_SBS.BackColor = mau_OFF
            VanCanSBS.Visible = True
        End If
        If (cc And 4) Then
            VanXaSBS.Visible = False
            Den_XA_SBS.BackColor = mau_ON1
        Else
            Den_XA_SBS.BackColor = mau_OFF
            VanXaSBS.Visible = True
        End If

        If (cc And 16) Then
            LB_loi13.Text = "SBS chưa cân xong"
        Else
            LB_loi13.Text = ""
        End If

        If (cc And 256) Then
            CT_chedoChuong.TrangThaiDen = True
        Else
            CT_chedoChuong.TrangThaiDen = False
        End If

        ' Second word: bits 1, 2 and 4 set the weighing flags for Nh, CL and Fg and disable their
        ' buttons, with bit 2 covering all five CL buttons at once. Bits 8 to 16384 start or stop
        ' motor animations, and bit 8 drives all five DC_cl together.
        cc = HexToDec(Mid(nhan, 21, 4))
        If (cc And 1) Then
            Den_AM_Nhua.BackColor = mau_ON
            CheDoCan_Nh = True
            bt_Can_Nh.Enabled = False
        Else
            Den_AM_Nhua.BackColor = mau_OFF
            CheDoCan_Nh = False
            bt_Can_Nh.Enabled = True
        End If

        If (cc And 2) Then
            Den_AM_CL.BackColor = mau_ON
            CheDoCan_CL = True
            bt_Can_CL1.Enabled = False
            bt_Can_CL2.Enabled = False
            bt_Can_CL3.Enabled = False
            bt_Can_CL4.Enabled = False
            bt_Can_CL5.Enabled = False
        Else
            Den_AM_CL.BackColor = mau_OFF
            CheDoCan_CL = False
            bt_Can_CL1.Enabled = True
            bt_Can_CL2.Enabled = True
            bt_Can_CL3.Enabled = True
            bt_Can_CL4.Enabled = True
            bt_Can_CL5.Enabled = True
        End If
        If (cc And 4) Then
            Den_AM_FG.BackColor = mau_ON
            CheDoCan_Fg = True
            bt_Can_FG.Enabled = False
        Else
            Den_AM_FG.BackColor = mau_OFF
            CheDoCan_Fg = False
            bt_Can_FG.Enabled = True
        End If

        If (cc And 8) Then
            DC_cl1.Chay = True
            DC_cl2.Chay = True
            DC_cl3.Chay = True
            DC_cl4.Chay = True
            DC_cl5.Chay = True
        Else
            DC_cl1.Chay = False
            DC_cl2.Chay = False
            DC_cl3.Chay = False
            DC_cl4.Chay = False
            DC_cl5.Chay = False
        End If

        If (cc And 16) Then
            DC_BTngang.Chay = True
        Else
            DC_BTngang.Chay = False
        End If
        If (cc And 32) Then
            DC_BTxien.Chay = True
        Else
            DC_BTxien.Chay = False
        End If
        If (cc And 64) Then
            DC_tang.Chay = True
        Else
            DC_tang.Chay = False
        End If
        If (cc And 128) Then
            DC_DaudotTang.Chay = True
        Else
            DC_DaudotTang.Chay = False
        End If
        If (cc And 256) Then
            DC_Quat.Chay = True
        Else
            DC_Quat.Chay = False
        End If
        If (cc And 512) Then
            DC_DaudotNhua.Chay = True
        Else
            DC_DaudotNhua.Chay = False
        End If
        If (cc And 1024) Then
            DC_BomNhua.Chay = True
        Else
            DC_BomNhua.Chay = False
        End If
        If (cc And 2048) Then
            DC_BanggauCL.Chay = True
        Else
            DC_BanggauCL.Chay = False
        End If
        If (cc And 4096) Then
            DC_sangrung.Chay = True
        Else
            DC_sangrung.Chay = False
        End If
        If (cc And 8192) Then
            DC_BangGauFG.Chay = True
        Else
            DC_BangGauFG.Chay = False
        End If
        If (cc And 16384) Then
            DC_VitFugia.Chay = True
        Else
            DC_VitFugia.Chay = False
        End If
        If (cc And 32768) Then
            VanHoiFugia.Visible = True
        Else
            VanHoiFugia.Visible = False
        End If
        ''''----------------------20101114
        cc = HexToDec(Mid(nhan, 25, 4))

        ' Third word: bits 1 and 2 only set the KetThucXe and KetThucMe flags and touch no
        ' control.
        If (cc And 1) Then
            KetThucXe = True
        Else
            KetThucXe = False
        End If

        If (cc And 2) Then
            KetThucMe = True
        Else
            KetThucMe = False
        End If

        If (cc And 4) Then
            CT_chedoxatron.TrangThaiDen = True
        Else
            CT_chedoxatron.TrangThaiDen = False
        End If

        If (cc And 16) Then
            CTHT_xamo.TrangThaiDen = True
        Else
            CTHT_xamo.TrangThaiDen = False
        End If

        ' When the closed bit is clear and CheDoKiemTra is False, this counts as an interlock
        ' fault.
        If (cc And 32) Then
            CTHT_xadong.TrangThaiDen = True
        Else
            CTHT_xadong.TrangThaiDen = False
            If CheDoKiemTra = False Then ct_loi = True

        End If

        If CheDoKiemTra = False And CTHT_xadong.TrangThaiDen = False Then ct_loi = True


        ' Bit 64 sets CheDoXaCan and disables all four bt_XA buttons, including bt_XA_SBS, which
        ' TrangThai_CheDo_CanXa does not touch.
        If (cc And 64) Then
            CheDoXaCan = True
            bt_XA_CL.Enabled = False
            bt_XA_NH.Enabled = False
            bt_XA_FG.Enabled = False
            bt_XA_SBS.Enabled = False
            CT_chedoxacan.TrangThaiDen = True
        Else
            CheDoXaCan = False
            bt_XA_CL.Enabled = True
            bt_XA_NH.Enabled = True
            bt_XA_FG.Enabled = True
            bt_XA_SBS.Enabled = True
            CT_chedoxacan.TrangThaiDen = False
        End If

        If (cc And 128) Then
            DC_PhunNhua.Chay = True
        Else
            DC_PhunNhua.Chay = False
        End If

        If (cc And 256) Then
            LB_loi1.Text = "Làm bằng tay cho đến hết mẻ"
        Else
            LB_loi1.Text = ""
        End If

        If (cc And 512) Then
            LB_loi2.Text = "Thùng cân kẹt, phải xả bằng tay"
        Else
            LB_loi2.Text = ""
        End If
        ' If both bits are set, the second assignment runs last, so LB_loi3 shows the 2048
        ' message. Either bit marks ct_loi whatever CheDoKiemTra is.
        If (cc And 1024) Or (cc And 2048) Then
            If (cc And 1024) Then LB_loi3.Text = "Cửa xả thảm chưa đóng hẳn"
            If (cc And 2048) Then LB_loi3.Text = "Cửa xả thảm chưa mở hẳn"
            ct_loi = True
        Else
            LB_loi3.Text = ""
        End If

        ' Unlike the other alarm labels, LB_loi4 is also hidden when its bit is clear, not just
        ' emptied.
        If (cc And 4096) Then
            LB_loi4.Text = "Nhựa không đủ, kiểm tra van cân/xả"
            LB_loi4.Visible = True
        Else
            LB_loi4.Text = ""
            LB_loi4.Visible = False
        End If
        ''''----------------------20101114
        cc = HexToDec(Mid(nhan, 29, 4))
        If (cc And 1) Then
            LB_loi5.Text = "CTHT đóng luôn báo"
        Else
            LB_loi5.Text = ""
        End If

        If (cc And 2) Then
            LB_loi11.Text = "CTHT mở luôn báo"
        Else
            LB_loi11.Text = ""
        End If

        If (cc And 64) Then
            LB_loi8.Text = "Cốt liệu chưa cân xong"
        Else
            LB_loi8.Text = ""
        End If

        If (cc And 128) Then
            LB_loi9.Text = "Nhựa chưa cân xong"
        Else
            LB_loi9.Text = ""
        End If
        If (cc And 256) Then
            LB_loi10.Text = "Phụ gia chưa cân xong"
        Else
            LB_loi10.Text = ""
        End If
        If (cc And 4096) Then
            LB_loi12.Text = "Mẻ trước chưa xả xong"
        Else
            LB_loi12.Text = ""
        End If
        ' Bit 8192 sets RunCommandCancel and clears XeNext. When the bit drops, only
        ' RunCommandCancel is reset, so XeNext stays False until other code sets it, and that
        ' value decides the menu state at the end.
        If (cc And 8192) Then
            RunCommandCancel = True
            XeNext = False
        Else
            RunCommandCancel = False
        End If
        If (cc And 16384) Then
            LB_Dung.Visible = True
        Else
            LB_Dung.Visible = False
        End If

        '------------------------------------------------------------------------------------------'
        cc = HexToDec(Mid(nhan, 33, 4))
        ' Fifth word: weigh valves for CL1-CL5, Nhua and Fugia, discharge valves, the two mixer
        ' motors and the XaTron animation.
        If (cc And 1) Then
            van_can_cl5.Visible = False
            Den_CAN_CL5.BackColor = mau_ON
        Else
            Den_CAN_CL5.BackColor = mau_OFF
            van_can_cl5.Visible = True
        End If

        ' With the mixer bit clear, both DC_tron animations stop, and this also counts as a fault
        ' unless CheDoKiemTra is True.
        If (cc And 2) Then
            DC_tron1.Chay = True
            DC_tron2.Chay = True
        Else
            DC_tron1.Chay = False
            DC_tron2.Chay = False

            If CheDoKiemTra = False Then ct_loi = True
        End If

        If (cc And 4) Then
            VanCanNhua.Visible = False
            Den_CAN_NH.BackColor = mau_ON
        Else
            Den_CAN_NH.BackColor = mau_OFF
            VanCanNhua.Visible = True
        End If

        If (cc And 8) Then
            van_can_cl1.Visible = False
            Den_CAN_CL1.BackColor = mau_ON
        Else
            Den_CAN_CL1.BackColor = mau_OFF
            van_can_cl1.Visible = True
        End If
        If (cc And 16) Then
            van_can_cl2.Visible = False
            Den_CAN_CL2.BackColor = mau_ON
        Else
            Den_CAN_CL2.BackColor = mau_OFF
            van_can_cl2.Visible = True
        End If


        If (cc And 32) Then
            van_can_cl3.Visible = False
            Den_CAN_CL3.BackColor = mau_ON
        Else
            Den_CAN_CL3.BackColor = mau_OFF
            van_can_cl3.Visible = True
        End If


        If (cc And 64) Then
            van_can_cl4.Visible = False
            Den_CAN_CL4.BackColor = mau_ON
        Else
            Den_CAN_CL4.BackColor = mau_OFF
            van_can_cl4.Visible = True
        End If

        If (cc And 128) Then
            VanCanFugia.Visible = False
            Den_CAN_FG.BackColor = mau_ON
        Else
            Den_CAN_FG.BackColor = mau_OFF
            VanCanFugia.Visible = True
        End If
        If (cc And 256) Then
            VanXaNhua.Visible = False
            Den_XA_NH.BackColor = mau_ON1
        Else
            Den_XA_NH.BackColor = mau_OFF
            VanXaNhua.Visible = True
        End If
        'MODED LOI CUA THUNG CUA PLC NOI VAN SAI CUOI %LA 0 DAU %LA 1-2015-04-02
        If (cc And 512) Then
            VanXaCotLieu.Visible = False
            Den_XA_CL.BackColor = mau_ON1
        Else
            Den_XA_CL.BackColor = mau_OFF
            VanXaCotLieu.Visible = True
        End If

        If (cc And 1024) Then
            VanXaFugia.Visible = False
            Den_XA_FG.BackColor = mau_ON1
        Else
            Den_XA_FG.BackColor = mau_OFF
            VanXaFugia.Visible = True
        End If

        ' XaTron is both shown and animated only while bit 2048 is set.
        If (cc And 2048) Then
            XaTron.Visible = True
            XaTron.Chay = True
        Else
            XaTron.Visible = False
            XaTron.Chay = False
        End If
        ' The total is shown only while DangLamViec is True: field 1 read again with Val, plus the
        ' three scaled values, with C_SBS rounded by Math.Round, which rounds a midpoint to even.
        ' Example: 1200 + 12.5 + 3.0 + Round(1.25, 1) = 1200 + 12.5 + 3.0 + 1.2 = 1216.7.
        If DangLamViec Then
            LB_KLmeThuc.Text = Val(Mid(nhan, 1, 4)) + C_nhua.GiaTriThuc + C_fugia.GiaTriThuc + Math.Round(C_SBS.GiaTriThuc, 1)
        End If

        ' Str adds a leading space before non-negative numbers, so LB_somethuc shows " 12" rather
        ' than "12".
        SoMeDaLam = Val(Mid(nhan, 37, 4))
        LB_somethuc.Text = Str(SoMeDaLam)

        C_cl1.GiaTriThuc = Val(Mid(nhan, 41, 4))
        C_cl2.GiaTriThuc = Val(Mid(nhan, 45, 4))
        C_cl3.GiaTriThuc = Val(Mid(nhan, 49, 4))
        C_cl4.GiaTriThuc = Val(Mid(nhan, 53, 4))
        C_cl5.GiaTriThuc = Val(Mid(nhan, 57, 4))
        LB_TGtron.Text = Val(Mid(nhan, 61, 4))

        ' While dangthaydoiTGT is True the method stops here. TB_tgtDat is then not replaced by
        ' the PLC value, and the two XeNext menu items keep their state.
        If dangthaydoiTGT = True Then Return ct_loi


        ' This reuses nhan for a one-word read at 0038, and only its first four characters are
        ' used.
        nhan = ReadPLC("RD", "0038", "0001")
        TB_tgtDat.Text = Val(Mid(nhan, 1, 4))

        ' Exactly one of MI_ThamSoNext and MI_Clear_XeNext ends up enabled, chosen by XeNext.
        If XeNext = True Then
            MI_ThamSoNext.Enabled = False
            MI_Clear_XeNext.Enabled = True
        Else
            MI_ThamSoNext.Enabled = True
            MI_Clear_XeNext.Enabled = False
        End If


        Return ct_loi
    End Function
    ''' <summary>
    ''' Drives the same lamps as TheHienTrangThai but from a different layout: CheDoXaCan comes from
    ''' bit 8 of the word at 5, and the lamps come from the words at 17 and 21. No valve pictures,
    ''' motors or fault result are touched. Bit positions differ, for example Den_CAN_NH is bit 1 at
    ''' 21 here but bit 4 at 33 there, so a string laid out for one method lights the wrong lamps in
    ''' the other.
    ''' </summary>
    Private Sub TrangThai_CheDo_CanXa(ByVal nhan As String)
        Dim cc As Integer
        cc = HexToDec(Mid(nhan, 5, 4))
        ' Only three discharge buttons follow this bit here; bt_XA_SBS is left as it was.
        If (cc And 8) Then
            CheDoXaCan = True
            bt_XA_CL.Enabled = False
            bt_XA_NH.Enabled = False
            bt_XA_FG.Enabled = False
        Else
            CheDoXaCan = False
            bt_XA_CL.Enabled = True
            bt_XA_NH.Enabled = True
            bt_XA_FG.Enabled = True
        End If

        '' thiết bị phụ
        cc = HexToDec(Mid(nhan, 9, 4))

        ''TB CAN
        cc = HexToDec(Mid(nhan, 17, 4))
        If (cc And 1) Then
            Den_CAN_CL5.BackColor = mau_ON
        Else
            Den_CAN_CL5.BackColor = mau_OFF
        End If

        If (cc And 16) Then
            Den_XA_FG.BackColor = mau_ON1
        Else
            Den_XA_FG.BackColor = mau_OFF
        End If

        ' In the word at 21, bits 1 to 128 map in order to the Nh, CL1-CL4 and FG weigh lamps,
        ' then the Nh and CL discharge lamps.
        cc = HexToDec(Mid(nhan, 21, 4))
        If (cc And 1) Then
            Den_CAN_NH.BackColor = mau_ON
        Else
            Den_CAN_NH.BackColor = mau_OFF
        End If
        If (cc And 2) Then
            Den_CAN_CL1.BackColor = mau_ON
        Else
            Den_CAN_CL1.BackColor = mau_OFF
        End If
        If (cc And 4) Then
            Den_CAN_CL2.BackColor = mau_ON
        Else
            Den_CAN_CL2.BackColor = mau_OFF
        End If
        If (cc And 8) Then
            Den_CAN_CL3.BackColor = mau_ON
        Else
            Den_CAN_CL3.BackColor = mau_OFF
        End If
        If (cc And 16) Then
            Den_CAN_CL4.BackColor = mau_ON
        Else
            Den_CAN_CL4.BackColor = mau_OFF
        End If
        If (cc And 32) Then
            Den_CAN_FG.BackColor = mau_ON
        Else
            Den_CAN_FG.BackColor = mau_OFF
        End If
        If (cc And 64) Then
            Den_XA_NH.BackColor = mau_ON1
        Else
            Den_XA_NH.BackColor = mau_OFF
        End If
        If (cc And 128) Then
            Den_XA_CL.BackColor = mau_ON1 'Moded
        Else
            Den_XA_CL.BackColor = mau_OFF
        End If

    End Sub
    ''' <summary>
    ''' The button forwards to the menu handler, so both paths behave the same.
    ''' </summary>
    Private Sub BT_Thamso_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_thamso.Click
        MI_thamso_Click(sender, e)
    End Sub
    ''' <summary>
    ''' Same forwarding pattern, to the daily report menu handler.
    ''' </summary>
    Private Sub BT_thongke_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_thongke.Click
        MI_BCngay_Click(sender, e)
    End Sub

  
    ''' <summary>
    ''' Opens a new non-modal instance on each click, so several can be open. AddOwnedForm keeps it
    ''' above this form and minimizes and closes it together with this form. The other form-opening
    ''' handlers below follow the same pattern.
    ''' </summary>
    Private Sub MI_chonmac_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MI_chonmac.Click
        Dim fm_chonmac As frm_chonmac
        fm_chonmac = New frm_chonmac
        fm_chonmac.Show()
        Me.AddOwnedForm(fm_chonmac)
    End Sub
    Private Sub BT_chonmac_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_chonmac.Click
        MI_chonmac_Click(sender, e)

    End Sub
    ''' <summary>
    ''' The check mark, both indicators and CheDoKiemTra are always switched together, so they
    ''' cannot drift apart.
    ''' </summary>
    Private Sub MI_chedo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MI_chedo.Click
        If (Not (MI_chedo.Checked)) Then
            MI_chedo.Checked = True
            CT_chedo.TrangThaiDen = True
            D_chedo.TrangThaiDen = True
            CheDoKiemTra = True
        Else
            MI_chedo.Checked = False
            CT_chedo.TrangThaiDen = False
            D_chedo.TrangThaiDen = False
            CheDoKiemTra = False
        End If
    End Sub

    ''' <summary>
    ''' The check mark is flipped first, and CT_lamviec_PB_Click then runs in either direction.
    ''' </summary>
    Private Sub MI_start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_start.Click
        If (Not (MI_start.Checked)) Then
            MI_start.Checked = True
            
        Else
            MI_start.Checked = False
        End If

        CT_lamviec_PB_Click()
    End Sub

    Private Sub frm_chinh_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
      
    End Sub

    Private Sub MI_BCngay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MI_BCngay.Click
        Dim fm_baocao As frm_baocao
        fm_baocao = New frm_baocao
        fm_baocao.Show()
        Me.AddOwnedForm(fm_baocao)
    End Sub

    Private Sub MI_Tngay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Tngay.Click
        Dim Fm_Tngay As frm_tongngay
        Fm_Tngay = New frm_tongngay
        Fm_Tngay.Show()
        Me.AddOwnedForm(Fm_Tngay)
    End Sub

    Private Sub MI_thang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_thang.Click
        Dim Fm_Tthang As frm_tongthang
        Fm_Tthang = New frm_tongthang
        Fm_Tthang.Show()
        Me.AddOwnedForm(Fm_Tthang)
    End Sub

    Private Sub mi_gioithieu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mi_gioithieu.Click
        ' frmfl is a form-level field, so each click replaces the reference to the earlier
        ' instance.
        frmfl = New frm_flash
        frmfl.Show()
        Me.AddOwnedForm(frmfl)
    End Sub

    Private Sub MI_huongdan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_huongdan.Click
       
    End Sub

    Private Sub MI_vanhanh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_vanhanh.Click
        Dim frmVanHanh As New frm_vanhanh
        frmVanHanh.Show()
        Me.AddOwnedForm(frmVanHanh)
    End Sub

    Private Sub MenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem7.Click
        Dim Frmthem As frm_them
        Frmthem = New frm_them
        Frmthem.Show()
        Me.AddOwnedForm(Frmthem)
    End Sub

    ''' <summary>
    ''' Copies records stored on the PLC into LuuXe, one insert per record, then resets the PLC
    ''' pointer only after every insert has succeeded.
    ''' </summary>
    Private Sub MI_docsolieu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_docsolieu.Click
        Dim nhan As String
        Dim ctayduoiSo, ctayTren, ctayBatDau As Integer
        Dim so As String

        If KetNoi = False Then
            MsgBox("Không kết nối được với thiết bị", MsgBoxStyle.Information, "Thông báo")
            Exit Sub
        End If

        ' The first word is used as the address of the first stored record and the second as the
        ' bound where the loop stops. Equal values mean there is nothing to read.
        nhan = ReadPLC("RD", "0430", "0002")

        ctayTren = Val(Mid(nhan, 1, 4))
        ctayBatDau = ctayTren
        ctayduoiSo = Val(Mid(nhan, 5, 4))
        If ctayTren = ctayduoiSo Then
            MsgBox("Không có số liệu lưu trữ trên PLC!", MsgBoxStyle.Information, "Thông báo")
        Else
            Dim ct_ghidu As Integer
            ct_ghidu = 1
            ' Each pass pads the address to four digits (Str(5) is " 5", trimmed to "5", padded to
            ' "0005"), reads 16 words there and steps 16 ahead. The loop ends at the first address
            ' at or beyond the bound.
            Do Until (ctayTren >= ctayduoiSo)
                so = Trim(Str(ctayTren))
                Do While Len(so) < 4
                    so = "0" + so
                Loop
                so = ReadPLC("RD", so, "0016")
                ' Time is built from characters 7-8 and 1-2, and the date from 5-6, 11-12 and "20"
                ' plus 9-10. MaLamviec joins the same pieces without separators in the order 5-6,
                ' 11-12, 9-10, 7-8, 1-2.
                LX.Gio = Mid(so, 7, 2) & ":" & Mid(so, 1, 2)
                LX.Ngay = Mid(so, 5, 2) & "/" & Mid(so, 11, 2) & "/20" & Mid(so, 9, 2)
                Dim MaLamviec As String
                MaLamviec = Mid(so, 5, 2) + Mid(so, 11, 2) + Mid(so, 9, 2) + Mid(so, 7, 2) + Mid(so, 1, 2)
                LX.SoXe = Mid(so, 13, 4)
                ' Each quantity spans two words with the second word placed first. For example,
                ' characters 17-20 "0345" and 21-24 "0001" give Val("00010345") = 10345, which
                ' divided by 10 is 1034.5. Nhua and PhuGia are divided by 10; the four CotLieu
                ' values are not.
                LX.Nhua = Val(Mid(so, 21, 4) & Mid(so, 17, 4)) / 10
                LX.CotLieu1 = Val(Mid(so, 29, 4) & Mid(so, 25, 4))
                LX.CotLieu2 = Val(Mid(so, 37, 4) & Mid(so, 33, 4))
                LX.CotLieu3 = Val(Mid(so, 45, 4) & Mid(so, 41, 4))
                LX.CotLieu4 = Val(Mid(so, 53, 4) & Mid(so, 49, 4))
                LX.PhuGia = Val(Mid(so, 61, 4) & Mid(so, 57, 4)) / 10
                Dim sql As String
                ' KhoiLuongXe receives the sum of all six quantities. The remaining numeric
                ' columns get 0, and the name and operator columns get fixed text.
                Dim nguyenlieu As Double = LX.CotLieu1 + LX.CotLieu2 + LX.CotLieu3 + LX.CotLieu4 + LX.Nhua + LX.PhuGia
                sql = "Insert into LuuXe(Ngay,Gio,Ma_CT_KH,TenCongTrinh,TenKhachHang,SoXe,SoMeThuc,NhietDoXuat,KhoiLuongXe,CotLieu1,CotLieu2,CotLieu3,CotLieu4,Nhua,PhuGia,TenMac,SoPhieu,KhoiLuongDaXuat,KhoiLuongDat,NguoiVanHanh,MaLamViec,DM_CotLieu1,DM_CotLieu2,DM_CotLieu3,DM_CotLieu4,DM_Nhua,DM_PhuGia) values (@Ngay,@Gio,'" & 0 & "', 'Số liệu từ APC','Số liệu từ APC',@SoXe,'" & 0 & "','" & 0 & "','" & nguyenlieu & "','" & LX.CotLieu1 & "','" & LX.CotLieu2 & "','" & LX.CotLieu3 & "','" & LX.CotLieu4 & "','" & LX.Nhua & "','" & LX.PhuGia & "','" & "APC" & "','" & 0 & "','" & 0 & "','" & 0 & "','" & "APC" & "',@MaLamViec,'" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "','" & 0 & "')"
                cmd.CommandText = sql
                ' Only the four @ placeholders are bound, added in the order they appear in the
                ' statement, which matters for providers that bind by position. Clearing in
                ' Finally leaves cmd without leftover parameters even if ExecuteNonQuery throws.
                ' The exception still exits the loop, so the pointer write below is skipped.
                cmd.Parameters.Clear()
                Try
                    ThemThamSo(cmd, "@Ngay", LX.Ngay)
                    ThemThamSo(cmd, "@Gio", LX.Gio)
                    ThemThamSo(cmd, "@SoXe", LX.SoXe)
                    ThemThamSo(cmd, "@MaLamViec", MaLamviec)
                    cmd.ExecuteNonQuery()
                Finally
                    cmd.Parameters.Clear()
                End Try

                ctayTren = ctayTren + 16
                ct_ghidu = ct_ghidu + 1
            Loop
            ' The start address is padded the same way and written to 0431 between
            ' SetPLCMode("02") and SetPLCMode("03"). This happens only after the loop has inserted
            ' every record.
            so = Trim(Str(ctayBatDau))
            Do While Len(so) < 4
                so = "0" + so
            Loop

            SetPLCMode("02")
            WritePLC("WD", "0431", so)
            SetPLCMode("03")
            MsgBox("Đã đọc hết dữ liệu từ APC !", MsgBoxStyle.Information, "Thông báo")
        End If


    End Sub

    ''' <summary>
    ''' CreateParameter makes a parameter of whatever provider cmd belongs to, so this works with
    ''' any IDbCommand. No DbType is set, so the provider infers the type from the value.
    ''' </summary>
    Private Shared Sub ThemThamSo(ByVal lenh As IDbCommand, ByVal ten As String, ByVal giaTri As Object)
        Dim p As IDbDataParameter = lenh.CreateParameter()
        p.ParameterName = ten
        p.Value = giaTri
        lenh.Parameters.Add(p)
    End Sub

    Private Sub MenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem9.Click
        Dim fm_gioihanND As frm_gioihanND
        fm_gioihanND = New frm_gioihanND
        fm_gioihanND.Show()
        Me.AddOwnedForm(fm_gioihanND)
    End Sub

    ''' <summary>
    ''' KhoiTao is set True on both focus and activation, so either event is enough.
    ''' </summary>
    Private Sub frm_chinh_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        KhoiTao = True
    End Sub
    Private Sub frm_chinh_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        KhoiTao = True
    End Sub


    ''' <summary>
    ''' The form is built before the KetNoi check but shown and owned only when connected.
    ''' </summary>
    Private Sub MenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem13.Click
        Dim frm_ct As New frm_chinhND
        If KetNoi = False Then
            MsgBox("Không kết nối được với thiết bị", MsgBoxStyle.Information, "Thông báo")
            Exit Sub
        End If

        frm_ct.Show()
        Me.AddOwnedForm(frm_ct)

    End Sub

    ''' <summary>
    ''' The two print-mode items are always left opposite, and TS.InTungMe is 1 exactly when
    ''' MI_intungme ends up checked. The UPDATE has no WHERE clause, so CheDoIn is written to every
    ''' ThamSo row.
    ''' </summary>
    Private Sub MI_intungme_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_intungme.Click
        If MI_intungme.Checked Then
            MI_incaxe.Checked = True
            MI_intungme.Checked = False
            TS.InTungMe = 0
        Else
            MI_incaxe.Checked = False
            MI_intungme.Checked = True
            TS.InTungMe = 1
        End If
        SQLStr = "Update ThamSo Set CheDoIn='" & TS.InTungMe & "'"
        cmd.CommandText = SQLStr
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Mirror of MI_intungme_Click with the same rule: InTungMe is 0 exactly when MI_incaxe ends up
    ''' checked.
    ''' </summary>
    Private Sub MI_incaxe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_incaxe.Click

        If MI_incaxe.Checked Then
            MI_incaxe.Checked = False
            MI_intungme.Checked = True
            TS.InTungMe = 1
        Else
            MI_incaxe.Checked = True
            MI_intungme.Checked = False
            TS.InTungMe = 0
        End If
        SQLStr = "Update ThamSo Set CheDoIn='" & TS.InTungMe & "'"
        cmd.CommandText = SQLStr
        cmd.ExecuteNonQuery()
    End Sub

End Class

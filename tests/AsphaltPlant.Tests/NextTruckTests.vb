''' <summary>frm_Mac_ThamSo_Next: the next truck, saved and sent to the PLC.</summary>
Public Class NextTruckTests
    ''' <summary>
    ''' Seeds one customer, one project and one truck, each with code 1, for the combo boxes.
    ''' </summary>
    Private Shared Sub DanhMuc()
        NhaMayThu.Sql("insert into KhachHang values (1, 'Công ty A', '01/12/2026')")
        NhaMayThu.Sql("insert into CongTrinh values (1, 'Quốc lộ 1', '01/12/2026')")
        NhaMayThu.Sql("insert into BienSoXe values (1, '29C12345', '01/12/2026')")
    End Sub

    <Fact>
    Public Sub NextTruckIsSavedAndSentToThePlc()
        Using New NhaMayThu()
            DanhMuc()
            ' The link must be open before the form sends; the second test shows what happens when
            ' it is not.
            Assert.True(ConectPLC())
            Dim f As New frm_Mac_ThamSo_Next()
            f.Show()
            f.CB_khachhang.Text = "Công ty A" : f.CB_congtrinh.Text = "Quốc lộ 1" : f.CB_soxe.Text = "29C12345"
            f.TB_some.Text = "5"
            ' The click saves the choice to ThamSo and the pair table, sends it to the PLC, and
            ' sets XeNext.
            f.BT_chon.PerformClick()
            Assert.True(XeNext)
            Dim ts As DataRow = NhaMayThu.Sql("select * from ThamSo").Rows(0)
            Assert.Equal(5L, ts("SoMeDinhMuc"))
            Assert.Equal(1L, ts("Ma_CT_KH"))
            Assert.Equal("Công ty A", NhaMayThu.Sql("select TenKhachHang from CongTrinh_KhachHang").Rows(0)(0))
            ' ReadPLC gives only the data, four digits a word. Of the 20 words read from DM1820,
            ' Mid from position 13 drops the first three (12 characters), so the 17 compared words
            ' start at DM1823. The first three line up with the plate's last four digits, the 5
            ' batches and the 1000 batch mass.
            Assert.Equal("2345" & "0005" & "1000" & "0250" & "0200" & "0200" & "0150" & "0150" & "0050" & "0100" &
                         "0005" & "0180" & "0140" & "0170" & "0140" & "0030" & "0050", Mid(ReadPLC("RD", "1820", "0020"), 13))
            ' HR0040 is checked after a send; the no-customer test below finds it 0000.
            Assert.Equal("0020", ReadPLC("RH", "0040", "0001"))
        End Using
    End Sub

    <Fact>
    Public Sub NewPairsChosenAgainWithoutTheLinkAreStoredOnceEach()
        Using New NhaMayThu()
            DanhMuc()
            NhaMayThu.Sql("insert into KhachHang values (2, 'Công ty B', '01/12/2026')")
            Dim f As New frm_Mac_ThamSo_Next()
            f.Show()
            f.CB_khachhang.Text = "Công ty A" : f.CB_congtrinh.Text = "Quốc lộ 1" : f.TB_some.Text = "5"
            ' ConectPLC is never called here, so every click reports that the device cannot be
            ' reached.
            Dim thongBao As List(Of String) = HopThoai.TraLoi(DialogResult.OK, Sub()
                                                                                   f.BT_chon.PerformClick()
                                                                                   f.BT_chon.PerformClick()
                                                                                   f.CB_khachhang.Text = "Công ty B"
                                                                                   f.BT_chon.PerformClick()
                                                                               End Sub)
            Assert.Equal(Enumerable.Repeat("Không kết nối được với thiết bị", 3), thongBao)
            Dim ctkh As DataTable = NhaMayThu.Sql("select Ma_CT_KH, TenKhachHang from CongTrinh_KhachHang order by Ma_CT_KH")
            ' Despite two clicks, Công ty A's pair is stored once (code 1), and Công ty B gets the
            ' next code (2); the failed sends do not stop the saves.
            Assert.Equal({"1 Công ty A", "2 Công ty B"}, ctkh.Rows.Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1)))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub NextTruckFormOpensWithNoRecipesAndChoosesNothing()
        Using New NhaMayThu()
            DanhMuc()
            ' The Mac table is emptied, so the form has no recipe to choose.
            NhaMayThu.Sql("delete from Mac")
            Dim f As New frm_Mac_ThamSo_Next()
            f.Show()
            f.CB_khachhang.Text = "Công ty A" : f.CB_congtrinh.Text = "Quốc lộ 1"
            f.BT_chon.PerformClick()
            Assert.False(XeNext)
            ' No pair was stored, so nothing was saved without a recipe.
            Assert.Equal(0, NhaMayThu.Sql("select * from CongTrinh_KhachHang").Rows.Count)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub NextTruckWithNoCustomerChangesNothing()
        Using New NhaMayThu()
            NhaMayThu.Sql("insert into CongTrinh values (1, 'Quốc lộ 1', '01/12/2026')")
            ' A second recipe is added so that row 1 of the grid is MC300.
            NhaMayThu.Sql("insert into Mac values ('MC300', 50, 50, 5, 300, 200, 200, 150, 150)")
            Assert.True(ConectPLC())
            Dim f As New frm_Mac_ThamSo_Next()
            f.Show()
            f.DG_mac.CurrentRowIndex = 1
            ' The customer is left empty while the other inputs are valid, so the customer check
            ' alone stops the save.
            f.CB_khachhang.Text = "" : f.CB_congtrinh.Text = "Quốc lộ 1"
            f.TB_sokhoi.Text = "1200" : f.TB_some.Text = "5"
            Dim thongBao As List(Of String) = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_chon.PerformClick())
            Assert.Equal({"Chưa chọn tên khách hàng"}, thongBao)
            Assert.False(XeNext)
            Dim ts As DataRow = NhaMayThu.Sql("select * from ThamSo").Rows(0)
            ' ThamSo keeps the database's own 1000 kg, 10 batches and MC200, so nothing typed was
            ' saved.
            Assert.Equal(1000.0, ts("KhoiLuongMe"))
            Assert.Equal(10L, ts("SoMeDinhMuc"))
            Assert.Equal("MC200", ts("TenMac"))
            Assert.Equal(0, NhaMayThu.Sql("select * from CongTrinh_KhachHang").Rows.Count)
            ' DM1832–1833 and HR0040 stay zero, so nothing was sent to the PLC either.
            Assert.Equal("00000000", ReadPLC("RD", "1832", "0002"))
            Assert.Equal("0000", ReadPLC("RH", "0040", "0001"))
            f.Close()
        End Using
    End Sub

    ''' <summary>
    ''' A truck of pair A (Công ty A: 4 tickets, 5000 kg) runs while the next truck is chosen for
    ''' pair B (Công ty B: 7 tickets, 900 kg); the end of the running truck books it to pair A, and
    ''' pair B takes over with its own figures.
    ''' </summary>
    <Fact>
    Public Sub NextTruckForAnotherPairLeavesTheRunningTruckOnItsOwnPair()
        ' khoiDong:=False skips KhoiTaoHeThong here; the test instead shows frm_chinh and waits
        ' for KetNoi.
        Using plant As New NhaMayThu(khoiDong:=False)
            DanhMuc()
            NhaMayThu.Sql("insert into KhachHang values (2, 'Công ty B', '01/12/2026')")
            ' Pair B gets code 4, with 900 kg shipped, a 5000 kg target and 7 tickets; its target
            ' is expected to change to 8000.
            NhaMayThu.Sql("insert into CongTrinh_KhachHang values (4, 1, 'Quốc lộ 1', 2, 'Công ty B', 900, 5000, 7)")
            PlcTests.SanSang(plant)
            Using f As New frm_chinh()
                f.Show()
                NhaMayThu.ChoDen(Function() KetNoi)
                Dim daChon As Boolean = False
                ' The start confirmation blocks MI_start's click. This 200 ms timer keeps working
                ' meanwhile, and acts once MI_LamViec is enabled.
                Dim nhip As New Timer With {.Interval = 200}
                AddHandler nhip.Tick, Sub()
                                          ' daChon ensures the next truck is chosen only once,
                                          ' whatever the later ticks.
                                          If Not f.MI_LamViec.Enabled OrElse daChon Then Return
                                          daChon = True
                                          Dim sau As New frm_Mac_ThamSo_Next()
                                          sau.Show()
                                          sau.CB_khachhang.Text = "Công ty B" : sau.CB_congtrinh.Text = "Quốc lộ 1"
                                          sau.txt_sokhoidat.Text = "8000"
                                          sau.BT_chon.PerformClick()
                                          ' The PLC words are set only after pair B is chosen as
                                          ' next, so the running truck ends while B is already
                                          ' waiting.
                                          plant.DatTu("DM2300 0830 0001 0300 0250 0200 0150 0100 0452 0150 0125 0160 0165 0170")
                                          plant.DatTu("HR0010 0001")
                                          plant.DatTu("HR0007 0021")
                                      End Sub
                ' Yes answers the start confirmation; TraLoi returns when the MI_start click does.
                HopThoai.TraLoi(DialogResult.Yes, Sub()
                                                      nhip.Start()
                                                      f.MI_start.PerformClick()
                                                  End Sub)
                nhip.Dispose()
                Assert.True(daChon)
                Dim xe As DataRow = NhaMayThu.Sql("select * from LuuXe").Rows(0)
                ' The finished truck is booked to pair A (code 3) as its 5th ticket, not to pair
                ' B.
                Assert.Equal({3L, "Công ty A", 5L}, {xe("Ma_CT_KH"), xe("TenKhachHang"), xe("SoPhieu")})
                Dim ctkh As DataTable = NhaMayThu.Sql("select SoPhieu, KhoiLuongDaXuat, KhoiLuongDat from CongTrinh_KhachHang order by Ma_CT_KH")
                ' Pair A has 5 tickets, its 5000 kg plus this truck's mass, and its 50000 kg
                ' target unchanged.
                Assert.Equal({5L, 5000 + CDbl(xe("KhoiLuongXe")), 50000.0}, ctkh.Rows(0).ItemArray)
                ' Pair B's 7 tickets and 900 kg are untouched; only its target took the 8000 typed
                ' in the next-truck form.
                Assert.Equal({7L, 900.0, 8000.0}, ctkh.Rows(1).ItemArray)
                ' Pair B is now the running pair, and its 8th ticket comes next.
                Assert.Equal(4, MaCTKH)
                ' The labels show pair B's own figures: 7 tickets and 900 kg.
                Assert.Equal({"Công ty B", "7", "900  Kg"}, {f.LB_khachhang.Text, f.LB_phieu.Text, f.LB_soxuat.Text})
            End Using
        End Using
    End Sub
End Class

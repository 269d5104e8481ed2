''' <summary>The database work: recipes, customers, trucks and parameters, through the forms' and the module's own code.</summary>
Public Class DatabaseTests
    ''' <summary>Makes a recipe in the open frm_chonmac whose parts add up to 1000.</summary>
    Private Shared Sub TaoMac(ByVal f As frm_chonmac, ByVal ten As String)
        ' Choosing "create new" makes BT_them insert a recipe under TB_tenmac. The second test
        ' shows that without it, BT_them edits the recipe the form opened on. The parts sum to 55
        ' + 15 + 300 + 250 + 200 + 130 + 50 = 1000, and SBS stays outside that total.
        f.RB_taomoi.Checked = True
        f.TB_tenmac.Text = ten
        ' SBS is typed with two decimals; the first test reads 4.56 back from start-up as 4.6.
        f.TB_nhua.Text = "55" : f.TB_phugia.Text = "15" : f.TB_SBS.Text = "4.56"
        f.TB_cl1.Text = "300" : f.TB_cl2.Text = "250" : f.TB_cl3.Text = "200" : f.TB_cl4.Text = "130" : f.TB_cl5.Text = "50"
        f.BT_them.PerformClick()
    End Sub

    <Fact>
    Public Sub RecipeSavedInChonMacIsReadBackAtStartUp()
        Using New NhaMayThu()
            Dim f As New frm_chonmac()
            ' The form is shown before any click, so its load has filled the grid and the boxes as
            ' a user would find them.
            f.Show()
            ' The shipped recipe goes first, so that the new ones are the grid's only rows.
            f.BT_xoa.PerformClick()
            TaoMac(f, "BTN12")
            ' A second recipe saved in the same open form is the one that a click then chooses.
            f.RB_taomoi.Checked = True
            ' Only cl1 and cl2 change, and they swap values, so the total stays 1000; every other
            ' box keeps what TaoMac typed.
            f.TB_tenmac.Text = "BTN15" : f.TB_cl1.Text = "250" : f.TB_cl2.Text = "300"
            f.BT_them.PerformClick()
            ' After the delete the grid holds BTN12 and BTN15 in the order they were saved, so row
            ' 1 is BTN15.
            f.DG_mac.CurrentRowIndex = 1
            f.BT_chon.PerformClick()

            ' Start-up runs again and reads the choice back from the database, so the asserts
            ' check what was stored, not what the open form holds.
            KhoiTaoHeThong()
            Assert.Equal("BTN15", TS.TenMac)
            Assert.Equal("BTN15", MC.TenMac)
            Assert.Equal(55.0, MC.Nhua)
            ' The 4.56 typed in TaoMac comes back as 4.6.
            Assert.Equal(4.6, MC.SBS)
            Assert.Equal(250.0, MC.CotLieu1)
            Assert.Equal(50.0, MC.CotLieu5)
        End Using
    End Sub

    <Fact>
    Public Sub ChonMacOpensOnAnEmptyListAndEditsANameStoredWithSpaces()
        Using New NhaMayThu()
            ' The Mac table is emptied, so the form opens with no recipe in its grid.
            NhaMayThu.Sql("delete from Mac")
            Dim f As New frm_chonmac()
            f.Show()
            ' With nothing to choose, Chọn mác does nothing; the first recipe is then made here.
            f.BT_chon.PerformClick()
            TaoMac(f, "BTN12")
            ' Exactly one recipe exists: the click on an empty list stored nothing.
            Assert.Equal({"BTN12"}, NhaMayThu.Sql("select TenMac from Mac").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
            f.Close()

            ' An edit finds a recipe whose stored name has trailing spaces.
            NhaMayThu.Sql("update Mac set TenMac = 'BTN12  '")
            f = New frm_chonmac()
            f.Show()
            ' RB_taomoi is left alone, so BT_them edits the recipe shown. The new parts still sum
            ' to 1000: 55 + 15 + 250 + 250 + 200 + 130 + 100.
            f.TB_cl1.Text = "250" : f.TB_cl5.Text = "100"
            f.BT_them.PerformClick()
            ' CotLieu1 reads 250, so the padded name was matched and its row updated.
            Assert.Equal(250.0, NhaMayThu.Sql("select CotLieu1 from Mac").Rows(0)(0))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub RecipeRulesRejectABadTotalTooMuchSbsAndATakenName()
        Using New NhaMayThu()
            Dim f As New frm_chonmac()
            f.Show()
            f.RB_taomoi.Checked = True
            ' MC200 is already stored in the fresh database, so the name check refuses it first.
            f.TB_tenmac.Text = "MC200"
            Dim thongBao As List(Of String) = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_them.PerformClick())
            Assert.Equal({"Tên mác đã có trong lưu trữ, nhập tên mác khác"}, thongBao)
            f.TB_tenmac.Text = "BTN12"
            ' cl1 = 251 leaves the sum away from 1000, so the total rule fires.
            f.TB_cl1.Text = "251"
            thongBao = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_them.PerformClick())
            Assert.Equal({"Tổng các thành phần (ngoại trừ SBS) phải bằng 1000 !"}, thongBao)
            f.TB_nhua.Text = "55" : f.TB_phugia.Text = "15" : f.TB_cl1.Text = "300" : f.TB_cl2.Text = "250"
            ' The parts now sum to 1000, so only SBS = 10 is refused. The limit excludes 10
            ' itself, while 4.56 passes in TaoMac.
            f.TB_cl3.Text = "200" : f.TB_cl4.Text = "130" : f.TB_cl5.Text = "50" : f.TB_SBS.Text = "10"
            thongBao = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_them.PerformClick())
            Assert.Equal({"Định mức SBS không vượt quá từ 10 kg/tấn thảm"}, thongBao)
            ' Each rejection wrote nothing: only the recipe already in the database remains.
            Assert.Equal(1, NhaMayThu.Sql("select * from Mac").Rows.Count)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub CustomersProjectsAndTrucksAreAddedAndDeletedInThem()
        Using New NhaMayThu()
            Dim f As New frm_them()
            f.Show()
            f.TB_khachhang.Text = "Công ty A" : f.BT_KH_them.PerformClick()
            f.TB_khachhang.Text = "Công ty B" : f.BT_KH_them.PerformClick()
            ' The box still reads "Công ty B", so a second click is a duplicate.
            Dim thongBao As List(Of String) = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_KH_them.PerformClick())
            Assert.Equal({"Tên khách hàng đã có trong danh sách, nhập tên khác"}, thongBao)
            ' The database compares names without regard to case, and so does the check.
            f.TB_khachhang.Text = "CÔNG TY B"
            thongBao = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_KH_them.PerformClick())
            Assert.Equal({"Tên khách hàng đã có trong danh sách, nhập tên khác"}, thongBao)
            f.TabControl1.SelectedTab = f.TP_congtrinh
            f.TB_congtrinh.Text = "Quốc lộ 1" : f.BT_CT_them.PerformClick()
            f.TabControl1.SelectedTab = f.TP_soxe
            f.TB_soxe.Text = "29C12345" : f.BT_SX_them.PerformClick()
            ' Ten characters, one over the 9-character limit; "29C12345" above has 8.
            f.TB_soxe.Text = "29C1234567"
            thongBao = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_SX_them.PerformClick())
            Assert.Equal({"Nhập sai, biển số xe tối đa là 9 ký tự"}, thongBao)

            Dim khach As DataTable = NhaMayThu.Sql("select MaKhachHang, TenKhachHang from KhachHang order by MaKhachHang")
            ' The two kept customers take codes 1 and 2 in the order they were added; the refused
            ' duplicates used no code.
            Assert.Equal({1L, 2L}, khach.Rows.Cast(Of DataRow).Select(Function(r) CLng(r(0))))
            Assert.Equal("Công ty B", khach.Rows(1)(1))
            Assert.Equal("Quốc lộ 1", NhaMayThu.Sql("select TenCongTrinh from CongTrinh").Rows(0)(0))
            Assert.Equal("29C12345", NhaMayThu.Sql("select SoXe from BienSoXe").Rows(0)(0))

            ' Each list holds one row here, so each delete removes the only entry.
            f.BT_SX_xoa.PerformClick()
            f.TabControl1.SelectedTab = f.TP_congtrinh
            f.BT_CT_xoa.PerformClick()
            ' After the reloads in the same open form, the clicked row is the one deleted.
            f.TabControl1.SelectedTab = f.TP_khachhang
            ' Row 1 is Công ty B, so Công ty A must be the one left.
            f.DG_khachhang.CurrentRowIndex = 1
            f.BT_KH_xoa.PerformClick()
            Assert.Equal({"Công ty A"}, NhaMayThu.Sql("select TenKhachHang from KhachHang").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
            Assert.Equal(0, NhaMayThu.Sql("select * from CongTrinh").Rows.Count)
            Assert.Equal(0, NhaMayThu.Sql("select * from BienSoXe").Rows.Count)
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub ThamSoStoresTheParametersAndTheCustomerProjectPair()
        Using New NhaMayThu()
            ' The three lists are seeded so the combo boxes have these names to pick.
            NhaMayThu.Sql("insert into KhachHang values (1, 'Công ty A', '01/12/2026')")
            NhaMayThu.Sql("insert into CongTrinh values (1, 'Quốc lộ 1', '01/12/2026')")
            NhaMayThu.Sql("insert into BienSoXe values (1, '29C12345', '01/12/2026')")
            Dim f As New frm_thamso()
            f.Show()
            f.CB_khachhang.Text = "Công ty A" : f.CB_congtrinh.Text = "Quốc lộ 1" : f.CB_soxe.Text = "29C12345"
            ' A batch count of 0 is outside 1 to 99.
            f.TB_sokhoi.Text = "1200" : f.TB_some.Text = "0" : f.txt_tgtron.Text = "40" : f.txt_sokhoidat.Text = "50000"
            Dim thongBao As List(Of String) = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_chon.PerformClick())
            Assert.Equal({"Nhập sai số mẻ (1->99)"}, thongBao)
            ' KhoiLuongMe still holds 1000 rather than the typed 1200, so the refused click saved
            ' nothing.
            Assert.Equal(1000.0, NhaMayThu.Sql("select KhoiLuongMe from ThamSo").Rows(0)(0))

            f.TB_some.Text = "5"
            f.BT_chon.PerformClick()
            Dim ts As DataRow = NhaMayThu.Sql("select * from ThamSo").Rows(0)
            Assert.Equal(1200.0, ts("KhoiLuongMe"))
            Assert.Equal(5L, ts("SoMeDinhMuc"))
            Assert.Equal(40L, ts("ThoiGianTron"))
            Assert.Equal("29C12345", ts("SoXe"))
            ' The new customer–project pair is stored with code 1, and ThamSo points at it.
            Assert.Equal(1L, ts("Ma_CT_KH"))
            Dim ctkh As DataRow = NhaMayThu.Sql("select * from CongTrinh_KhachHang").Rows(0)
            Assert.Equal("Công ty A", ctkh("TenKhachHang"))
            Assert.Equal("Quốc lộ 1", ctkh("TenCongTrinh"))
            Assert.Equal(50000.0, ctkh("KhoiLuongDat"))

            ' The pair exists now: choosing it again with a new ticket count resets its figures, matched
            ' by str(Ma_CT_KH).
            NhaMayThu.Sql("update CongTrinh_KhachHang set SoPhieu = 7, KhoiLuongDaXuat = 9000")
            f = New frm_thamso()
            f.Show()
            f.CB_khachhang.Text = "Công ty A" : f.CB_congtrinh.Text = "Quốc lộ 1"
            ' Check_phieu asks for the pair's ticket count and shipped mass to restart from 0.
            f.Check_phieu.Checked = True
            f.BT_chon.PerformClick()
            ctkh = NhaMayThu.Sql("select * from CongTrinh_KhachHang").Rows(0)
            ' One row: the existing pair was reused, not stored again.
            Assert.Equal(1, NhaMayThu.Sql("select * from CongTrinh_KhachHang").Rows.Count)
            Assert.Equal(0L, ctkh("SoPhieu"))
            Assert.Equal(0.0, ctkh("KhoiLuongDaXuat"))
        End Using
    End Sub
End Class

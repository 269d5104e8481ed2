''' <summary>The day report, the day total and the period total over trucks of several days.</summary>
Public Class ReportTests
    ''' <summary>Stores a truck as the end of a truck does: Ngay dd/MM/yyyy, the weights.</summary>
    Friend Shared Sub LuuXe(ByVal ngay As String, ByVal khach As String, ByVal khoiLuong As Double)
        NhaMayThu.Sql("insert into LuuXe (Ngay, Gio, Ma_CT_KH, TenCongTrinh, TenKhachHang, SoXe, SoMeThuc, NhietDoXuat, KhoiLuongXe," &
                      " CotLieu1, CotLieu2, CotLieu3, CotLieu4, CotLieu5, Nhua, PhuGia, SBS, TenMac, SoPhieu, KhoiLuongDaXuat, KhoiLuongDat," &
                      " NguoiVanHanh, MaLamViec, DM_CotLieu1, DM_CotLieu2, DM_CotLieu3, DM_CotLieu4, DM_CotLieu5, DM_Nhua, DM_PhuGia, DM_SBS)" &
                      " values ('" & ngay & "', '08:30', 1, 'Quốc lộ 1', '" & khach & "', '29C12345', 2, 160, " & khoiLuong & "," &
                      " " & khoiLuong - 100 & ", 0, 0, 0, 0, 95.5, 4, 0.5, 'MC200', 1, " & khoiLuong & ", 50000, 'Lan', '" & ngay.Replace("/", "") & "'," &
                      " 0, 0, 0, 0, 0, 0, 0, 0)")
    End Sub

    Private Shared Sub CacNgay()
        LuuXe("14/12/2026", "Công ty A", 400)
        LuuXe("15/12/2026", "Công ty A", 1000.5)
        LuuXe("15/12/2026", "Công ty B", 2000)
        LuuXe("16/12/2026", "Công ty A", 800)
        LuuXe("15/11/2026", "Công ty A", 7000)
    End Sub

    <Fact>
    Public Sub DayReportListsTheTrucksOfTheChosenDayOnly()
        Using New NhaMayThu()
            CacNgay()
            Dim f As New frm_baocao()
            f.Show()
            f.DTP.Value = New Date(2026, 12, 15)
            f.BT_xem.PerformClick()
            Dim ketQua As DataSet = CType(f.DataGrid1.DataSource, DataSet)
            Assert.Equal({1000.5, 2000.0}, ketQua.Tables("LuuXe").Rows.Cast(Of DataRow).Select(Function(r) CDbl(r("KhoiLuongXe"))).OrderBy(Function(x) x))
            Assert.Equal(3000.5, ketQua.Tables("Tong").Rows(0)("sk"))
            Assert.Equal(2800.5, ketQua.Tables("Tong").Rows(0)("cl1"))
            Assert.True(f.BT_in.Enabled)
            ' A second Xem in the same window shows the rows again, and a click on one takes.
            f.BT_xem.PerformClick()
            Assert.Equal(2, f.DataGrid1.VisibleRowCount)
            f.DataGrid1.CurrentRowIndex = 1
            Assert.Equal(1, f.DataGrid1.CurrentRowIndex)
            ' Another day with loads prints nothing until it is viewed.
            f.DTP.Value = New Date(2026, 12, 16)
            Assert.False(f.BT_in.Enabled)
            f.BT_xem.PerformClick()
            Assert.True(f.BT_in.Enabled)
            ' A view that finds nothing leaves nothing of the earlier one to print or open.
            f.rb_khachhang.Checked = True
            f.CB_khachhang.Text = "Công ty B"
            Dim thongBao As List(Of String) = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_xem.PerformClick())
            Assert.Equal({"Không có số liệu lưu trữ !"}, thongBao)
            Assert.False(f.BT_in.Enabled)
            Assert.False(f.BT_xe.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub DayTotalOfOneCustomer()
        Using New NhaMayThu()
            CacNgay()
            Dim f As New frm_tongngay()
            f.Show()
            f.DTP.Value = New Date(2026, 12, 15)
            f.rb_khachhang.Checked = True
            f.CB_khachhang.Text = "Công ty A"
            f.BT_xem.PerformClick()
            Assert.Equal("1000.5", f.LB_tong.Text)
            Assert.Equal("900.5", f.LB_cl1.Text)
            Assert.Equal("Công ty A", f.LB_khachhang.Text)
            ' The sums shown belong to the viewed day: another day prints nothing until it is viewed.
            Assert.True(f.BT_in.Enabled)
            f.DTP.Value = New Date(2026, 12, 16)
            Assert.False(f.BT_in.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub PeriodTotalIncludesBothEndsAndNothingOutside()
        Using New NhaMayThu()
            CacNgay()
            Dim f As New frm_tongthang()
            f.Show()
            f.DTP1.Value = New Date(2026, 12, 14)
            f.DTP2.Value = New Date(2026, 12, 15)
            f.BT_xem.PerformClick()
            Assert.Equal("3400.5", f.LB_tong.Text)
            Assert.Equal("286.5", f.LB_nuoc.Text)
            Assert.True(f.BT_in.Enabled)
            f.DTP2.Value = New Date(2026, 12, 16)
            Assert.False(f.BT_in.Enabled)
        End Using
    End Sub
End Class

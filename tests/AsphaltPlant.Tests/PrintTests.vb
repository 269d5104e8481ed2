''' <summary>The five print jobs, each through its form's own PrintPage, on the PDF printer.</summary>
Public Class PrintTests
    ''' <summary>A truck of 15/12/2026 (MaLamViec 15122026) with its two batches.</summary>
    Private Shared Sub XeVaMe()
        ' The truck's MaLamViec is its date without slashes, 15122026, which the batches below and
        ' MaLVin share.
        ReportTests.LuuXe("15/12/2026", "Công ty A", 2122.9)
        For Each me_ As String In {"'08:30', 1", "'08:31', 2"}
            ' Each batch carries 45.2 bitumen, so the ticket shows that figure once per batch; the
            ' truck total of 95.5 comes from the Nhua that LuuXe stores.
            NhaMayThu.Sql("insert into LuuMe values (" & me_ & ", 300, 250, 200, 150, 100, 45.2, 15, 1.25, 160, 165, 170, '15122026')")
        Next
        ' MaLVin tells the ticket forms which truck to load.
        MaLVin = "15122026"
    End Sub

    <Fact>
    Public Sub BatchTicketPrintsItsBatchesAndTotals()
        Using New NhaMayThu()
            XeVaMe()
            Dim f As New frm_ketthucme()
            f.Show()
            f.txt_soxe.Text = "29C99999"
            ' TrangIn runs the click and returns the text of the page that was printed.
            Dim trang As String = NhaMayThu.TrangIn(Sub() f.BT_in.PerformClick())
            Assert.Contains("PHIẾU XUẤT BÊ TÔNG ASPHALT", trang)
            Assert.Contains("Công ty A", trang)
            Assert.Contains("29C99999", trang)
            ' Each batch's bitumen, then the truck's total.
            Assert.Equal(2, trang.Split({" 45.2"}, StringSplitOptions.None).Length - 1)
            Assert.Contains(" 95.5", trang)
            ' Printing also saves the truck number typed into the form.
            Assert.Equal("29C99999", NhaMayThu.Sql("select SoXe from LuuXe").Rows(0)(0))
        End Using
    End Sub

    <Fact>
    Public Sub TruckTicketPrintsTheTruckAndItsTotals()
        Using New NhaMayThu()
            XeVaMe()
            Dim f As New frm_ketthucxe()
            f.Show()
            Dim trang As String = NhaMayThu.TrangIn(Sub() f.BT_in.PerformClick())
            Assert.Contains("(DELIVERY NOTE)", trang)
            Assert.Contains("Công ty A", trang)
            ' 29C12345 and the 50000 target are the SoXe and KhoiLuongDat that LuuXe writes.
            Assert.Contains("29C12345", trang)
            Assert.Contains("2122.9", trang)
            Assert.Contains("50000", trang)
        End Using
    End Sub

    <Fact>
    Public Sub DayReportPrintsItsRowsAndTotals()
        Using New NhaMayThu()
            ReportTests.LuuXe("15/12/2026", "Công ty A", 1000.5)
            ReportTests.LuuXe("15/12/2026", "Công ty B", 2000)
            ReportTests.LuuXe("16/12/2026", "Công ty C", 800)
            Dim f As New frm_baocao()
            f.Show()
            f.DTP.Value = New Date(2026, 12, 15)
            f.BT_xem.PerformClick()
            Dim trang As String = NhaMayThu.TrangIn(Sub() f.BT_in.PerformClick())
            Assert.Contains("Công ty A", trang)
            Assert.Contains("Công ty B", trang)
            Assert.DoesNotContain("Công ty C", trang)
            ' Aggregate 1 is the weight less 100: 900.5 for the first truck and 900.5 + 1900 =
            ' 2800.5 for the day, while bitumen is 2 × 95.5 = 191.
            Assert.Contains(" 900.5", trang)
            Assert.Contains(" 2800.5", trang)
            Assert.Contains(" 191", trang)
        End Using
    End Sub

    <Fact>
    Public Sub DayTotalPrintsTheSums()
        Using New NhaMayThu()
            ReportTests.LuuXe("15/12/2026", "Công ty A", 1000.5)
            ReportTests.LuuXe("15/12/2026", "Công ty B", 2000)
            Dim f As New frm_tongngay()
            f.Show()
            f.DTP.Value = New Date(2026, 12, 15)
            f.BT_xem.PerformClick()
            Dim trang As String = NhaMayThu.TrangIn(Sub() f.BT_in.PerformClick())
            Assert.Contains("THỐNG KÊ TỔNG SỐ LIỆU TẤT CẢ CÁC KHÁCH HÀNG", trang)
            Assert.Contains(" 2800.5", trang)
            ' The total weight of the day is 1000.5 + 2000 = 3000.5.
            Assert.Contains(" 3000.5", trang)
        End Using
    End Sub

    <Fact>
    Public Sub PeriodTotalPrintsTheSums()
        Using New NhaMayThu()
            ReportTests.LuuXe("14/12/2026", "Công ty A", 400)
            ReportTests.LuuXe("15/12/2026", "Công ty B", 2000)
            ReportTests.LuuXe("16/12/2026", "Công ty A", 800)
            Dim f As New frm_tongthang()
            f.Show()
            f.DTP1.Value = New Date(2026, 12, 14)
            f.DTP2.Value = New Date(2026, 12, 15)
            f.BT_xem.PerformClick()
            Dim trang As String = NhaMayThu.TrangIn(Sub() f.BT_in.PerformClick())
            Assert.Contains("14/12/2026", trang)
            ' Both ends are included and the 16th is not: weights 400 + 2000 = 2400, aggregate 1
            ' 300 + 1900 = 2200.
            Assert.Contains(" 2200", trang)
            Assert.Contains(" 2400", trang)
        End Using
    End Sub
End Class

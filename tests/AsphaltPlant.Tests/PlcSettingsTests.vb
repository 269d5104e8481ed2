''' <summary>The screens that set the PLC's words: scale calibration, temperature, DM data, system settings.</summary>
Public Class PlcSettingsTests
    <Fact>
    Public Sub CalibrationScalesTheFactorAndRefusesAnEmptyReading()
        Using New NhaMayThu()
            ' A write's whole reply is read, so a read right after it gets its own reply.
            Assert.True(WritePLC("WD", "0131", "2000"))
            ' The word starts at 2000 before the calibration.
            Assert.Equal("2000", ReadPLC("RD", "0131", "0001"))
            Dim f As New frm_ChuanCan()
            f.Show()
            f.RB_CL.Checked = True
            ' With a factor of 2000, a standard of 1000 and a reading of 950: 2000 × 1000 / 950 =
            ' 2105.26, written as 2105.
            f.TB_KLChuanCL.Text = "1000" : f.TB_SoBaoCL.Text = "950"
            f.BT_DC_CL.PerformClick()
            Assert.Equal("2105", ReadPLC("RD", "0131", "0001"))
            ' An empty reading is refused, and the word keeps 2105.
            f.TB_SoBaoCL.Text = ""
            Dim thongBao As List(Of String) = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_DC_CL.PerformClick())
            Assert.Equal({"Nhập sai số báo"}, thongBao)
            Assert.Equal("2105", ReadPLC("RD", "0131", "0001"))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub BitumenTemperatureScalesItsSettingAndEscapeLeavesIt()
        Using plant As New NhaMayThu()
            ' HR0004 = 0150 and DM0142 = 0500 give the screen known starting words.
            plant.DatTu("HR0004 0150")
            plant.DatTu("DM0142 0500")
            ' ProcessDialogKey is protected, so reflection delivers Escape as the form's key
            ' handling would.
            Dim phim As Reflection.MethodInfo = GetType(Form).GetMethod("ProcessDialogKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim f As New frm_chinhND()
            f.Show()
            f.TB_NDnhua.Text = "170"
            phim.Invoke(f, {Keys.Escape})
            ' Escape closed the form without writing; DM0142 still reads 0500.
            Assert.Equal("0500", ReadPLC("RD", "0142", "0001"))
            f = New frm_chinhND()
            f.Show()
            f.TB_NDnhua.Text = "170"
            f.BT_chon.PerformClick()
            ' The 170 typed is written as 0600, not as the bare figure.
            Assert.Equal("0600", ReadPLC("RD", "0142", "0001"))
        End Using
    End Sub

    <Fact>
    Public Sub DmDataIsWrittenFromItsStartAddressFourDigitsAWord()
        Using New NhaMayThu()
            Dim f As New frm_DMData()
            f.Show()
            f.txt_DiachiDau.Text = "2150"
            ' Button1 applies the start address before the boxes are filled and sent.
            f.Button1.PerformClick()
            ' The other boxes keep their default text "0.000".
            f.D2151.Text = "42" : f.D2189.Text = "12345"
            Dim thongBao As List(Of String) = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_chon.PerformClick())
            Assert.Equal({"Đã gửi thành công dữ liệu xuống PLC !"}, thongBao)
            Assert.Equal("0042", ReadPLC("RD", "2151", "0001"))
            Assert.Equal("2345", ReadPLC("RD", "2189", "0001"))

            ' With an empty start address, the send is refused.
            f.txt_DiachiDau.Text = ""
            f.Button1.PerformClick()
            thongBao = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_chon.PerformClick())
            Assert.Equal({"Nhập sai địa chỉ đầu"}, thongBao)
            ' DM0001 stays 0000, so nothing was written from a default address.
            Assert.Equal("0000", ReadPLC("RD", "0001", "0001"))
            f.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SystemSettingsKeepTheirFractionsAndAFailedSendIsReported()
        Using plant As New NhaMayThu()
            ' Seeds DM0150–0152 with three words, which the screen loads and sends back unchanged.
            plant.DatTu("DM0150 0250 1234 0150")
            Dim vanHoa As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
            ' A plant whose regional settings write decimals with a comma.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("vi-VN")
            Try
                Dim f As New frm_NT()
                f.Show()
                Dim thongBao As List(Of String) = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_chon.PerformClick())
                Assert.Equal({"Đã gửi thành công dữ liệu xuống PLC !"}, thongBao)
                ' The three words come back exactly as seeded, so no fraction was lost to the
                ' comma culture.
                Assert.Equal("0250" & "1234" & "0150", ReadPLC("RD", "0150", "0003"))

                ' With the PLC process gone, the next send cannot be answered.
                plant.NgatPLC()
                thongBao = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_chon.PerformClick())
                Assert.Equal({"Không gửi được dữ liệu xuống PLC !"}, thongBao)
                f.Close()
            Finally
                ' The culture is restored, even on failure, so later tests run under the usual
                ' settings.
                Threading.Thread.CurrentThread.CurrentCulture = vanHoa
            End Try
        End Using
    End Sub
End Class

''' <summary>The work with the PLC, through the program's own code, Rs232 and the PLC stand-in on a pty pair.</summary>
Public Class PlcTests
    ''' <summary>
    ''' A plant ready to start a truck: the chosen customer and project have 4 tickets and 5000 kg
    ''' delivered, and the PLC reports the mixer ready and no weighing fault.
    ''' </summary>
    Friend Shared Sub SanSang(ByVal plant As NhaMayThu)
        ' Pointing the settings at row 3 makes the project row inserted next the one a truck is
        ' charged to; its last two values are the delivered 5000 kg and ticket count 4 that the
        ' end-of-truck test adds to.
        NhaMayThu.Sql("update ThamSo set Ma_CT_KH = 3")
        NhaMayThu.Sql("insert into CongTrinh_KhachHang values (3, 1, 'Quốc lộ 1', 1, 'Công ty A', 5000, 50000, 4)")
        plant.DatTu("HR0007 0020")
        plant.DatTu("HR0009 0002")
        ' HR0041 must be non-zero before a start can get past its wait on the weighing state, as
        ' the lost-link test shows by leaving it at 0000.
        plant.DatTu("HR0041 0020")
    End Sub

    <Fact>
    Public Sub StatusWordsShowOnTheMainScreen()
        Using plant As New NhaMayThu(khoiDong:=False)
            ' Words are written at consecutive registers from the first, so HR0001 gets 1200 and
            ' the next three give the readings 45.2 and 1.25 asserted below.
            plant.DatTu("HR0001 1200 0452 0150 0125")
            plant.DatTu("HR0007 0220")
            plant.DatTu("HR0010 0003")
            plant.DatTu("HR0017 0165 0180 0175")
            Using f As New frm_chinh()
                f.Show()
                ' Waits until the screen's polling has taken the last register written (the middle
                ' of the three words at HR0017), so every label asserted after it has already been
                ' refreshed.
                NhaMayThu.ChoDen(Function() f.LB_NhietdoNhua.Text = "180")
                Assert.Equal("Đã kết nối được với thiết bị qua cổng COM 1", f.SBP1.Text)
                Assert.Equal("1200", f.LB_cotlieu.Text)
                Assert.Equal(45.2, f.C_nhua.GiaTriThuc)
                Assert.Equal(1.25, f.C_SBS.GiaTriThuc)
                Assert.Equal(" 3", f.LB_somethuc.Text)
                Assert.Equal("Thùng cân kẹt, phải xả bằng tay", f.LB_loi2.Text)
                Assert.True(f.CTHT_xadong.TrangThaiDen)
                Assert.Equal("Nhiệt độ nhựa quá cao", f.LB_loi6.Text)
                Assert.Equal("", f.LB_loi7.Text)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub StartingWorkSendsTheParametersAndTheEndOfTruckSavesItsBatches()
        Using plant As New NhaMayThu(khoiDong:=False)
            SanSang(plant)
            Using f As New frm_chinh()
                f.Show()
                ' Nothing can start until the COM link is up, so the test waits on KetNoi before
                ' clicking.
                NhaMayThu.ChoDen(Function() KetNoi)
                ' While the program works, read what it sent, then end the truck with two batches.
                Dim thamSo As String = Nothing, hr40 As String = Nothing
                ' Ticks run on the UI thread while the start is in progress; once the menu shows
                ' work running, the tick captures what was sent and then plays the controller's
                ' end of a truck, only once because thamSo is then set.
                Dim nhip As New Timer With {.Interval = 200}
                AddHandler nhip.Tick, Sub()
                                          If Not f.MI_LamViec.Enabled OrElse thamSo IsNot Nothing Then Return
                                          thamSo = ReadPLC("RD", "0020", "0020")
                                          hr40 = ReadPLC("RH", "0040", "0001")
                                          ' Two 13-word batch records fill DM2300–DM2312 and
                                          ' DM2313–DM2325, followed by the batch count and then
                                          ' the HR0007 change, so records and count are already in
                                          ' place when the program sees the truck end.
                                          plant.DatTu("DM2300 0830 0001 0300 0250 0200 0150 0100 0452 0150 0125 0160 0165 0170")
                                          plant.DatTu("DM2313 0831 0002 0300 0250 0200 0150 0100 0452 0150 0125 0160 0165 0170")
                                          plant.DatTu("HR0010 0002")
                                          plant.DatTu("HR0007 0021")
                                      End Sub
                ' TraLoi answers the start prompt with Yes and returns the messages shown; the
                ' timer is started inside so that it ticks while the start runs.
                Dim thongBao As List(Of String) = HopThoai.TraLoi(DialogResult.Yes, Sub()
                                                                                       nhip.Start()
                                                                                       f.MI_start.PerformClick()
                                                                                   End Sub)
                nhip.Dispose()
                ' Exactly one prompt appeared, so the start raised no error message along the way.
                Assert.Equal({"Bạn thực sự muốn bắt đầu làm việc chưa ?"}, thongBao)
                ' After the time stamp: truck, batches, batch weight, the recipe, the times and limits.
                Assert.Equal("0000" & "0010" & "1000" & "0250" & "0200" & "0200" & "0150" & "0150" & "0050" & "0100" &
                             "0005" & "0180" & "0140" & "0170" & "0140" & "0030" & "0050", Mid(thamSo, 13))
                Assert.Equal("0001", hr40)

                Dim me_ As DataTable = NhaMayThu.Sql("select * from LuuMe order by ThuTuMe")
                Assert.Equal(2, me_.Rows.Count)
                Assert.Equal("08:31", me_.Rows(1)("Gio"))
                ' Bitumen 0452 is stored as 45.2 and SBS 0125 as 1.25, the same scaling the main
                ' screen uses.
                Assert.Equal(45.2, me_.Rows(0)("Nhua"))
                Assert.Equal(1.25, me_.Rows(0)("SBS"))
                Dim xe As DataTable = NhaMayThu.Sql("select * from LuuXe")
                Assert.Equal(1, xe.Rows.Count)
                Assert.Equal(me_.Rows(0)("MaLamViec"), xe.Rows(0)("MaLamViec"))
                Assert.Equal(2L, xe.Rows(0)("SoMeThuc"))
                ' Each batch weighs 300+250+200+150+100 + 45.2 + 15 + 1.25 = 1061.45, so two
                ' batches make 2122.9.
                Assert.Equal(2122.9, CDbl(xe.Rows(0)("KhoiLuongXe")), 6)
                Assert.Equal("Công ty A", xe.Rows(0)("TenKhachHang"))
                ' The ticket count goes from the project's 4 to 5, and the delivered total from
                ' 5000 to 5000 + 2122.9 = 7122.9 below.
                Assert.Equal(5L, xe.Rows(0)("SoPhieu"))
                Dim ctkh As DataRow = NhaMayThu.Sql("select * from CongTrinh_KhachHang").Rows(0)
                Assert.Equal(5L, ctkh("SoPhieu"))
                Assert.Equal(7122.9, CDbl(ctkh("KhoiLuongDaXuat")), 6)
                ' After saving the truck the program writes HR0007 back to 0000.
                Assert.Equal("0000", ReadPLC("RH", "0007", "0001"))
                Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(x) TypeOf x Is frm_ketthucme)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ATestRunTruckLeavesTheTicketNumberAndTheDeliveredTotalAsTheyWere()
        Using plant As New NhaMayThu(khoiDong:=False)
            SanSang(plant)
            Using f As New frm_chinh()
                f.Show()
                NhaMayThu.ChoDen(Function() KetNoi)
                ' Switches to test mode, in which the truck's ticket still opens but its totals
                ' are not kept.
                f.MI_chedo.PerformClick()
                Dim daKetThuc As Boolean = False
                Dim nhip As New Timer With {.Interval = 200}
                ' The tick first closes any open ticket window, since that dialog would otherwise
                ' hold the start call from returning.
                AddHandler nhip.Tick, Sub()
                                          ' The test run's ticket opens as a dialog; the operator closes it.
                                          For Each ve As frm_ketthucme In Application.OpenForms.OfType(Of frm_ketthucme)().ToArray()
                                              ve.Close()
                                          Next
                                          If Not f.MI_LamViec.Enabled OrElse daKetThuc Then Return
                                          daKetThuc = True
                                          plant.DatTu("DM2300 0830 0001 0300 0250 0200 0150 0100 0452 0150 0125 0160 0165 0170")
                                          plant.DatTu("HR0010 0001")
                                          plant.DatTu("HR0007 0021")
                                      End Sub
                HopThoai.TraLoi(DialogResult.Yes, Sub()
                                                      nhip.Start()
                                                      f.MI_start.PerformClick()
                                                  End Sub)
                nhip.Dispose()
                Assert.True(daKetThuc)
                Assert.Equal(0, NhaMayThu.Sql("select * from LuuXe").Rows.Count)
                ' The counters in TS still hold the values SanSang set up.
                Assert.Equal(4, TS.SoPhieu)
                Assert.Equal(5000.0, TS.KhoiLuongDaXuat)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub WaitingForTheWeighingStateKeepsTheScreenLiveAndALostLinkStopsTheStart()
        Using plant As New NhaMayThu(khoiDong:=False)
            plant.DatTu("HR0007 0020")
            plant.DatTu("HR0009 0002")
            ' HR0041 stays 0000: the controller has not reported its weighing state yet.
            Using f As New frm_chinh()
                f.Show()
                NhaMayThu.ChoDen(Function() KetNoi)
                Dim daNgat As Boolean = False, daCuu As Boolean = False
                Dim nhip As New Timer With {.Interval = 200}
                AddHandler nhip.Tick, Sub()
                                          ' The start is past its prompt and its parameters and waits on 0041.
                                          If daNgat OrElse Not f.D_lamviec.TrangThaiDen OrElse f.MI_LamViec.Enabled Then Return
                                          daNgat = True
                                          plant.NgatPLC()
                                      End Sub
                ' Should the screen stay frozen, the controller reports its state after a while and
                ' the link goes later, so that the test ends either way.
                Dim canh As New Threading.Thread(Sub()
                                                     For i As Integer = 1 To 80
                                                         If daNgat Then Return
                                                         Threading.Thread.Sleep(100)
                                                     Next
                                                     daCuu = True
                                                     plant.DatTu("HR0041 0020")
                                                     Threading.Thread.Sleep(2000)
                                                     plant.NgatPLC()
                                                 End Sub)
                canh.Start()
                Dim thongBao As List(Of String) = HopThoai.TraLoi(DialogResult.Yes, Sub()
                                                                                        nhip.Start()
                                                                                        f.MI_start.PerformClick()
                                                                                    End Sub)
                nhip.Dispose()
                canh.Join()
                ' daCuu stays False only if the UI kept ticking during the wait and the timer cut
                ' the link first.
                Assert.False(daCuu)
                Assert.Equal({"Bạn thực sự muốn bắt đầu làm việc chưa ?"}, thongBao)
                ' A lost link must abort the start: lamp off, work not enabled.
                Assert.False(KetNoi)
                Assert.False(f.D_lamviec.TrangThaiDen)
                Assert.False(f.MI_LamViec.Enabled)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub MixingTimeIsWrittenWithinItsRangeAndNotWithoutTheLink()
        Using plant As New NhaMayThu(khoiDong:=False)
            Using f As New frm_chinh()
                f.Show()
                NhaMayThu.ChoDen(Function() KetNoi)
                f.TB_tgtDat.Text = "70"
                ' 70 is outside the accepted 15–60 s, so only the range message appears and
                ' nothing is sent.
                Dim thongBao As List(Of String) = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_OKtgt.PerformClick())
                Assert.Equal({"Thời gian trộn phải nằm trong khoảng 15-60 giây !"}, thongBao)

                f.TB_tgtDat.Text = "45"
                thongBao = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_OKtgt.PerformClick())
                Assert.Equal({"Thay đổi thành công thời gian trộn !"}, thongBao)
                Assert.Equal(45, TS.ThoiGianTron)
                ' The accepted 45 is written to the PLC as the four-digit word 0045 at D0038.
                Assert.Equal("0045", ReadPLC("RD", "0038", "0001"))

                ' Without the link: a space starts a new entry, Enter sends it.
                plant.NgatPLC()
                ' OnKeyPress is protected, so it is called through reflection to run the text
                ' box's KeyPress handling as typed keys would.
                Dim go As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                go.Invoke(f.TB_tgtDat, {New KeyPressEventArgs(" "c)})
                f.TB_tgtDat.Text = "50"
                thongBao = HopThoai.TraLoi(DialogResult.OK, Sub() go.Invoke(f.TB_tgtDat, {New KeyPressEventArgs(ChrW(13))}))
                Assert.Equal({"Không gửi được thời gian trộn xuống PLC !"}, thongBao)
                ' The failed send leaves the stored mixing time at the earlier 45.
                Assert.Equal(45, TS.ThoiGianTron)
                Assert.False(KetNoi)
            End Using
        End Using
    End Sub
End Class

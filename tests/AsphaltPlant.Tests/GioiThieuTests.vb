''' <summary>frm_flash (Trợ giúp > Giới thiệu): the PC's date is set from its own button.</summary>
Public Class GioiThieuTests
    <Fact>
    Public Sub DateIsSetWithTodaysDateAndTheProgramGoesOn()
        Using New NhaMayThu()
            Dim f As New frm_flash()
            f.Show()
            ' The picker stays on today's date, so that the machine's clock stays where it is.
            Dim thongBao As List(Of String) = HopThoai.TraLoi(DialogResult.OK, Sub() f.BT_doingay.PerformClick())
            Assert.Equal({"Thay đổi ngày thành công !"}, thongBao)
            f.Close()
        End Using
    End Sub
End Class

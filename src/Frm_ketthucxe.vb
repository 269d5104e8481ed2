' Loads one LuuXe row, picked by MaLVin, into LX and the form's labels and text boxes, so the
' operator can review the row and edit the vehicle number, note number, dispatched quantity and
' temperature. The print button writes those four edited values back to the same row and then
' prints the chosen number of copies. Each copy is drawn by the PrintPage handler from LX, TS and
' the TenKH, TenCT and NguoiVanHanh fields. Those fields are filled only in Load, so Load must run
' before printing.
Imports System.Drawing.Printing
Public Class frm_ketthucxe
    ''' <summary>
    ''' The adapter, dataset and command last for the life of the form. Load fills them, and the
    ''' print button reuses cmd for the update.
    ''' </summary>
    Dim dbAdaptr As New OleDb.OleDbDataAdapter
    Dim ds As New DataSet
    Dim SQLStr, NguoiVanHanh As String
    Dim cmd As OleDb.OleDbCommand
    Dim tb_luuxe, tb_khachhang, tb_congtrinh As DataTable
    Dim TenKH, TenCT As String 'tên khách hàng và công trình
    Dim Tong As Double 'khối lượng tổng
    Dim FontDam As New System.Drawing.Font("Arial", 10, FontStyle.Bold)
    Dim FontNhat As New System.Drawing.Font("Arial", 10, FontStyle.Regular)
    Dim PenDen As New System.Drawing.Pen(Color.Black)

    Private Sub frm_ketthucxe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'tìm dòng chưa kết thúc
        SQLStr = "Select * from LuuXe Where MaLamViec=?"
        ' Maps the adapter's default result name "Table" to "LuuXe", so the filled table can be
        ' looked up as ds.Tables("LuuXe") below.
        dbAdaptr.TableMappings.Add("Table", "LuuXe")
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)
        ' OleDb matches ? placeholders by position, not by name, so this single value binds to the
        ' one ? in the query.
        cmd.Parameters.AddWithValue("MaLamViec", MaLVin)
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()
        tb_luuxe = ds.Tables("LuuXe")
        ' Reads only the first matching row. If no row matches MaLamViec, Rows(0) throws and the
        ' form does not finish loading.
        LX.Ngay = tb_luuxe.Rows(0).Item("Ngay") 'ngày xuất
        ' Rebuilds the date text from characters 1–2, 4–5 and 7–10, joined with slashes. Anything
        ' after the tenth character is dropped.
        LX.Ngay = Mid(LX.Ngay, 1, 2) & "/" & Mid(LX.Ngay, 4, 2) & "/" & Mid(LX.Ngay, 7, 4)
        LX.TenMac = tb_luuxe.Rows(0).Item("TenMac")
        LX.Gio = tb_luuxe.Rows(0).Item("Gio")
        LX.Ma_CT_KH = tb_luuxe.Rows(0).Item("Ma_CT_KH")
        LX.SoXe = tb_luuxe.Rows(0).Item("SoXe")
        LX.KhoiLuongXe = tb_luuxe.Rows(0).Item("KhoiLuongXe")
        LX.NhietDoXuat = tb_luuxe.Rows(0).Item("NhietDoXuat")
        LX.SoPhieu = tb_luuxe.Rows(0).Item("SoPhieu")
        LX.KhoiLuongDaXuat = tb_luuxe.Rows(0).Item("KhoiLuongDaXuat")
        LX.KhoiLuongDat = tb_luuxe.Rows(0).Item("KhoiLuongDat")
        ' The operator name is kept in a form field rather than in LX, because only the signature
        ' block of the printed page uses it.
        NguoiVanHanh = tb_luuxe.Rows(0).Item("NguoiVanHanh") 'người vận hành
        LX.Nhua = tb_luuxe.Rows(0).Item("Nhua")
        LX.PhuGia = tb_luuxe.Rows(0).Item("PhuGia")
        LX.SBS = tb_luuxe.Rows(0).Item("SBS")
        LX.CotLieu1 = tb_luuxe.Rows(0).Item("CotLieu1")
        LX.CotLieu2 = tb_luuxe.Rows(0).Item("CotLieu2")
        LX.CotLieu3 = tb_luuxe.Rows(0).Item("CotLieu3")
        LX.CotLieu4 = tb_luuxe.Rows(0).Item("CotLieu4")
        LX.CotLieu5 = tb_luuxe.Rows(0).Item("CotLieu5")

        TenKH = tb_luuxe.Rows(0).Item("TenKhachHang")
        TenCT = tb_luuxe.Rows(0).Item("TenCongTrinh")

        lb_tentram.Text = TS.TenTram
        lb_diachitram.Text = TS.DiaChiTram
        lb_dttram.Text = TS.SoDienThoaiTram
        lb_tencty.Text = TS.TenCty
        lb_diachicty.Text = TS.DiaChiCty
        lb_dtcty.Text = TS.SoDienThoaiCty

        lb_ngay.Text = LX.Ngay
        lb_gio.Text = LX.Gio
        lb_khachhang.Text = TenKH
        lb_congtrinh.Text = TenCT

        txt_soxe.Text = LX.SoXe
        ' Str puts a leading space before non-negative numbers, so 12 shows as " 12". Val in the
        ' print handler ignores that space when reading the boxes back.
        lb_sokhoi.Text = Str(LX.KhoiLuongXe)

        txt_phieu.Text = Str(LX.SoPhieu)
        lb_sokhoidat.Text = Str(LX.KhoiLuongDat)
        txt_soluongxuat.Text = Str(LX.KhoiLuongDaXuat)
        txt_nhietdo.Text = Str(LX.NhietDoXuat)
        lb_tenmac.Text = LX.TenMac
        lb_cl1.Text = Str(LX.CotLieu1)
        lb_cl2.Text = Str(LX.CotLieu2)
        lb_cl3.Text = Str(LX.CotLieu3)
        lb_cl4.Text = Str(LX.CotLieu4)
        lb_cl5.Text = Str(LX.CotLieu5)
        lb_nuoc.Text = Str(LX.Nhua)
        lb_phugia.Text = Str(LX.PhuGia)
        lb_sbs.Text = Str(LX.SBS)

    End Sub
    Private Sub BT_thoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_thoat.Click
        ' Empties the dataset's tables before setting KhoiTao and closing the form.
        ds.Clear()
        KhoiTao = True
        Me.Close()

    End Sub
    ''' <summary>
    ''' Draws one page at fixed positions, with X as a running vertical offset. The header uses rows
    ''' 20–60, X becomes 175 for the general details, 290 for the table, 370 for the blank delivery
    ''' lines and 480 for the signatures. HasMorePages is never set, so each Print call produces a
    ''' single page.
    ''' </summary>
    Private Sub PD_ketthuc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PD_ketthuc.PrintPage
        Dim X As Integer = 20
        'In thông tin chung của đơn vị
        e.Graphics.DrawString(TS.TenCty, FontDam, Brushes.Black, 60, X)
        e.Graphics.DrawString(TS.DiaChiCty, FontNhat, Brushes.Black, 60, X + 20) ' ĐỊA CHỈ
        e.Graphics.DrawString(TS.SoDienThoaiCty, FontNhat, Brushes.Black, 60, X + 40) ' ĐIỆN THOẠI
        '--BÊN PHẢI--
        e.Graphics.DrawString(TS.TenTram, FontDam, Brushes.Black, 470, X) ' TRẠM BÊ TÔNG
        e.Graphics.DrawString(TS.DiaChiTram, FontNhat, Brushes.Black, 470, X + 20) ' ĐỊA ĐIỂM
        e.Graphics.DrawString(TS.SoDienThoaiTram, FontNhat, Brushes.Black, 470, X + 40) ' ĐIẾNTHOẠI
        ' The full-width rule from x 60 to 730 sets the margins that the table below also uses.
        e.Graphics.DrawLine(PenDen, 60, X + 60, 730, X + 60) 'vẽ đường
        e.Graphics.DrawString("Phiếu số (No):  " & Str(LX.SoPhieu), FontDam, Brushes.Black, 60, X + 90) 'phiếu số
        e.Graphics.DrawString("PHIẾU XUẤT BÊ TÔNG ASPHALT", New Font("Arial", 14, FontStyle.Bold), Brushes.Black, 250, X + 100)
        e.Graphics.DrawString("(DELIVERY NOTE)", New Font("Arial", 12, FontStyle.Bold), Brushes.Black, 300, X + 120)
        X = X + 155
        'In thông tin tổng quát
        e.Graphics.DrawString("Thời gian xuất (Checkout time):   " & LX.Gio & "        Ngày (date):  " & LX.Ngay, FontNhat, Brushes.Black, 60, X + 10)
        e.Graphics.DrawString("Xuất cho khách hàng (Customer):", FontNhat, Brushes.Black, 60, X + 35)
        e.Graphics.DrawString(TenKH, FontDam, Brushes.Black, 330, X + 35)
        e.Graphics.DrawString("Công trình (Construction site):", FontNhat, Brushes.Black, 60, X + 55)
        e.Graphics.DrawString(TenCT, FontDam, Brushes.Black, 330, X + 55)
        e.Graphics.DrawString("Biển số xe lấy Asphalt (Car number):", FontNhat, Brushes.Black, 60, X + 75)
        e.Graphics.DrawString(LX.SoXe, FontDam, Brushes.Black, 330, X + 75)
        e.Graphics.DrawString("Mác thảm:", FontNhat, Brushes.Black, 500, X + 75)
        e.Graphics.DrawString(LX.TenMac, FontDam, Brushes.Black, 590, X + 75)
        X = X + 115
        ' Table grid: horizontal rules at X, X+50 and X+80 give a two-line caption row and a value
        ' row. Vertical rules at 60, 227, 394, 561 and 730 split it into four columns about 167
        ' units wide.
        e.Graphics.DrawLine(PenDen, 60, X, 730, X)
        e.Graphics.DrawLine(PenDen, 60, X + 50, 730, X + 50)
        e.Graphics.DrawLine(PenDen, 60, X + 80, 730, X + 80)
        e.Graphics.DrawLine(PenDen, 60, X, 60, X + 80) 'vẽ dọc
        e.Graphics.DrawLine(PenDen, 227, X, 227, X + 80) 'vẽ dọc
        e.Graphics.DrawLine(PenDen, 394, X, 394, X + 80) 'vẽ dọc
        e.Graphics.DrawLine(PenDen, 561, X, 561, X + 80) 'vẽ dọc
        e.Graphics.DrawLine(PenDen, 730, X, 730, X + 80) 'vẽ dọc
        e.Graphics.DrawString("Nhiệt độ xuất", FontDam, Brushes.Black, 90, X + 5)
        e.Graphics.DrawString("Temperature(T)", FontDam, Brushes.Black, 90, X + 25)
        ' Values come from LX as updated by the print button, so the page shows the edited
        ' figures, not the ones first loaded.
        e.Graphics.DrawString(LX.NhietDoXuat, FontDam, Brushes.Black, 100, X + 60)
        e.Graphics.DrawString("Khối lượng đặt hàng", FontDam, Brushes.Black, 232, X + 5)
        e.Graphics.DrawString("Total ordered(Kg)", FontDam, Brushes.Black, 232, X + 25)
        e.Graphics.DrawString(LX.KhoiLuongDat, FontDam, Brushes.Black, 277, X + 60)
        e.Graphics.DrawString("Khối lượng đã xuất", FontDam, Brushes.Black, 399, X + 5)
        e.Graphics.DrawString("Progressive total(Kg)", FontDam, Brushes.Black, 399, X + 25)
        e.Graphics.DrawString(LX.KhoiLuongDaXuat, FontDam, Brushes.Black, 444, X + 60)
        e.Graphics.DrawString("Khối lượng xuất", FontDam, Brushes.Black, 586, X + 5)
        e.Graphics.DrawString("Current load (Kg)", FontDam, Brushes.Black, 581, X + 25)
        e.Graphics.DrawString(LX.KhoiLuongXe, FontDam, Brushes.Black, 611, X + 60)
        X = X + 80
        ' Dotted lines are left blank to be filled in by hand on delivery.
        e.Graphics.DrawString("Thời gian giao bê tông nhựa (Arrival time):...................................................................................................", FontNhat, Brushes.Black, 60, X + 20)
        e.Graphics.DrawString("Nhiệt độ giao (Tempereture):.........................................................................................................................", FontNhat, Brushes.Black, 60, X + 40)
        e.Graphics.DrawString("Khối lượng giao (Trading volume):................................................................................................................", FontNhat, Brushes.Black, 60, X + 60)
        e.Graphics.DrawString("Thời tiết (Mưa/nắng) (Weather):....................................................................................................................", FontNhat, Brushes.Black, 60, X + 80)
        X = X + 110
        'In phần chữ kí 
        e.Graphics.DrawString("NGƯỜI VẬN HÀNH", FontDam, Brushes.Black, 70, X)
        e.Graphics.DrawString("(Operator)", FontDam, Brushes.Black, 100, X + 20)
        ' Printed 90 units below the caption, leaving room for a signature.
        e.Graphics.DrawString(NguoiVanHanh, FontDam, Brushes.Black, 70, X + 90)
        e.Graphics.DrawString("NGƯỜI NHẬN HÀNG", FontDam, Brushes.Black, 320, X)
        e.Graphics.DrawString("(Recipient)", FontDam, Brushes.Black, 350, X + 20)
        e.Graphics.DrawString("LÁI XE", FontDam, Brushes.Black, 630, X)
        e.Graphics.DrawString("(Driver)", FontDam, Brushes.Black, 630, X + 20)
        ' Brings this form back to the front after each page is drawn.
        Me.Activate()
    End Sub

    Private Sub BT_in_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_in.Click
        ' Copies the edited boxes into LX before saving and printing, because PrintPage reads LX.
        ' Val stops at the first non-numeric character and returns 0 for an empty box, so "12a"
        ' saves as 12.
        LX.SoPhieu = Val(txt_phieu.Text)
        LX.SoXe = Trim(txt_soxe.Text)
        LX.KhoiLuongDaXuat = Val(txt_soluongxuat.Text)
        LX.NhietDoXuat = Val(txt_nhietdo.Text)

        ' The five ? placeholders bind by position, so the AddWithValue calls below must stay in
        ' this order: SoXe, SoPhieu, NhietDoXuat, KhoiLuongDaXuat, then MaLamViec.
        SQLStr = "Update LuuXe Set SoXe=?,SoPhieu=?,NhietDoXuat=?,KhoiLuongDaXuat=? Where MaLamViec=?"
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)
        cmd.Parameters.AddWithValue("SoXe", LX.SoXe)
        ' Numbers are passed as strings, leaving the provider to convert them to the column types.
        cmd.Parameters.AddWithValue("SoPhieu", CStr(LX.SoPhieu))
        cmd.Parameters.AddWithValue("NhietDoXuat", CStr(LX.NhietDoXuat))
        cmd.Parameters.AddWithValue("KhoiLuongDaXuat", CStr(LX.KhoiLuongDaXuat))
        cmd.Parameters.AddWithValue("MaLamViec", MaLVin)
        ' The update runs before any printing, so the row is saved even when the copy count is
        ' zero.
        cmd.ExecuteNonQuery()
        ' The up-down value is converted to Integer. With 0 the loop body never runs and nothing
        ' prints. With 3, Print is called three times, and each call fires PrintPage once.
        Dim SoBanIn As Integer = N_soin.Value
        Dim Sao As Integer
        For Sao = 1 To SoBanIn
            PD_ketthuc.Print()
        Next
    End Sub
End Class

' Shows and prints the closing slip for one work session, chosen by the global MaLVin. Load runs
' four parameterized OleDb queries into the shared DataSet ds: the session header, its per-batch
' norms, its ordered batches and its totals. It then copies the first header row into the global
' LX and the form labels, and binds the three grids to ds. The print button writes the edited slip
' number, vehicle, temperature and delivered quantity back to LuuXe, then prints N_soin copies.
' PrintPage draws one page per call and carries Trangdau and LuuSome from page to page, so both
' must be reset before each Print.
Imports System.Data.OleDb
Imports System.Drawing.Printing

Public Class frm_ketthucme

#Region "Khai bao bien"
    '********************************************************************************
    '***Khai bao bien cua Frm_KetThuc
    Dim dbAdaptr As New OleDbDataAdapter
    ''' <summary>
    ''' Holds all four result tables, and the three grids are bound to them, so ds.Clear() empties
    ''' the grids as well as the data.
    ''' </summary>
    Dim ds As New DataSet
    Dim SQLStr As String
    Dim cmd As OleDbCommand
    ''' <summary>
    ''' These point into ds and are set at the end of Load. PrintPage reads them on every page, so
    ''' they must stay filled while printing.
    ''' </summary>
    Dim tb_luuxe As DataTable
    Dim tb_luume As DataTable
    Dim tb_dm As DataTable
    Dim tb_tong As DataTable
    Dim NguoiVanHanh, TenKH, TenCT As String
    Dim Tong As Double
    '-- Bien dung khi In
    Dim Trangdau As Boolean
    ''' <summary>
    ''' LuuSome is the 1-based index of the next LuuMe row to print. Together with Trangdau, which
    ''' is True only while the first page is drawn, it carries the paging state across PrintPage
    ''' calls.
    ''' </summary>
    Dim LuuSome, SoTrang As Integer
    Dim TangTrang As Boolean
    ''' <summary>
    ''' Both fonts and the pen are created once and shared by every PrintPage call.
    ''' </summary>
    Dim FontDam As New Font("Arial", 10, FontStyle.Bold)
    Dim FontNhat As New Font("Arial", 10, FontStyle.Regular)
    Dim PenDen As New Pen(Color.Black)
#End Region

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    '***************************************************************

    Private Sub frm_ketthucme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' InmeCDKT is a one-shot global flag. When it is set, the form opens with printing
        ' disabled, and the flag is cleared so the next opening prints normally.
        If InmeCDKT = True Then
            BT_in.Enabled = False
            InmeCDKT = False
        End If
        ' The paging state is set here so a first Print starts at page one and row one.
        Trangdau = True
        SoTrang = 1
        TangTrang = False
        LuuSome = 1
        SQLStr = "Select * from LuuXe Where MaLamViec=?"
        ' Each Fill below is read back later by the DataSet table name given in its mapping, at
        ' the lines that set tb_dm, tb_luuxe, tb_luume and tb_tong.
        dbAdaptr.TableMappings.Add("Table", "LuuXe")
        cmd = New OleDbCommand(SQLStr, Cn)
        ' If(MaLVin, "") passes an empty string when MaLVin is Nothing, so the query then matches
        ' no session rather than receiving a null parameter.
        cmd.Parameters.AddWithValue("?", If(MaLVin, ""))
        cmd.CommandType = CommandType.Text
        '***Lay thong tin ca
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()
        '*Tao bang dinh muc
        SQLStr = "Select DM_CotLieu1 as CotLieu1,DM_CotLieu2 as CotLieu2,DM_CotLieu3 as CotLieu3,DM_CotLieu4 as CotLieu4,DM_CotLieu5 as CotLieu5,DM_Nhua as Nhua,DM_PhuGia as PhuGia,DM_SBS as Sbs,(DM_CotLieu1 + DM_CotLieu2 + DM_CotLieu3 + DM_CotLieu4 + DM_CotLieu5 + DM_Nhua + DM_PhuGia + DM_SBS) as Tong FROM LuuXe Where MaLamViec=?"
        dbAdaptr.TableMappings.Add("Table", "DinhMuc")
        ' Only the text changes here. The command keeps the parameter added for the first query,
        ' so this query is also filtered by MaLVin.
        cmd.CommandText = SQLStr
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()
        '**Tao bang luu cac me 
        SQLStr = "Select Gio,ThuTuMe,CotLieu1,CotLieu2,CotLieu3,CotLieu4,CotLieu5,Nhua,PhuGia,SBS,(CotLieu1 + CotLieu2 + CotLieu3 + CotLieu4 + CotLieu5 + Nhua + PhuGia + SBS) as Tong  From LuuMe Where MaLamViec=? Order By ThuTuMe"
        dbAdaptr.TableMappings.Add("Table", "LuuMe")
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.Parameters.AddWithValue("?", If(MaLVin, ""))
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()
        '**Tong
        SQLStr = "Select SoMeThuc,CotLieu1,CotLieu2,CotLieu3,CotLieu4,CotLieu5,Nhua,phuGia,SBS,(CotLieu1 + CotLieu2 + CotLieu3 + CotLieu4 + CotLieu5 + Nhua + PhuGia + SBS) as Tong From LuuXe Where MaLamViec=?"
        dbAdaptr.TableMappings.Add("Table", "TongXe")
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.Parameters.AddWithValue("?", If(MaLVin, ""))
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()
        tb_dm = ds.Tables("DinhMuc")
        tb_luuxe = ds.Tables("LuuXe")
        tb_luume = ds.Tables("LuuMe")
        tb_tong = ds.Tables("TongXe")
        ' Only LuuMe is checked. The reads below assume LuuXe also has a row whenever LuuMe does.
        If tb_luume.Rows.Count = 0 Then
            MsgBox("Không có số liệu lưu trữ !", MsgBoxStyle.Information, "Thông báo")
            ds.Clear()
            Me.Close()
            Exit Sub
        End If
        ' The values go into LuuXe's first row only. Any DBNull in these columns makes the
        ' implicit conversion to LX's fields or to the string fields fail.
        LX.Ngay = tb_luuxe.Rows(0).Item("Ngay")
        ' Characters 1–2, 4–5 and 7–10 of the stored text are rejoined with "/". This assumes the
        ' day, month and year sit at those fixed positions, with separators at positions 3 and 6.
        LX.Ngay = Mid(LX.Ngay, 1, 2) + "/" + Mid(LX.Ngay, 4, 2) + "/" + Mid(LX.Ngay, 7, 4)
        LX.TenMac = tb_luuxe.Rows(0).Item("TenMac")
        LX.Gio = tb_luuxe.Rows(0).Item("Gio")
        LX.Ma_CT_KH = tb_luuxe.Rows(0).Item("Ma_CT_KH")
        LX.SoXe = tb_luuxe.Rows(0).Item("SoXe")
        LX.KhoiLuongXe = tb_luuxe.Rows(0).Item("KhoiLuongXe")
        LX.NhietDoXuat = tb_luuxe.Rows(0).Item("NhietDoXuat")
        LX.SoPhieu = tb_luuxe.Rows(0).Item("SoPhieu")
        LX.KhoiLuongDaXuat = tb_luuxe.Rows(0).Item("KhoiLuongDaXuat")
        LX.KhoiLuongDat = tb_luuxe.Rows(0).Item("KhoiLuongDat")
        NguoiVanHanh = tb_luuxe.Rows(0).Item("NguoiVanHanh")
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
        '*** Hien thi
        lb_ngay.Text = LX.Ngay
        lb_gio.Text = LX.Gio
        lb_khachhang.Text = TenKH
        lb_congtrinh.Text = TenCT
        txt_soxe.Text = LX.SoXe
        ' Str reserves a leading space for the sign, so positive numbers show with a leading
        ' blank.
        lb_sokhoi.Text = Str(LX.KhoiLuongXe)
        txt_nhietdo.Text = LX.NhietDoXuat
        txt_phieu.Text = Str(LX.SoPhieu)
        lb_sokhoidat.Text = Str(LX.KhoiLuongDat)
        txt_soluongxuat.Text = Str(LX.KhoiLuongDaXuat)
        lb_tenmac.Text = LX.TenMac
        '******
        With DG_dinhmuc
            ' Binding by table name makes the grid show ds's DinhMuc table. Clearing TableStyles
            ' leaves the default column layout taken from the query's column aliases.
            .SetDataBinding(ds, "DinhMuc")
            .BackgroundColor = Color.White
            .CaptionBackColor = Color.White
            .CaptionForeColor = Color.Black
            .ParentRowsBackColor = Color.White
            .ParentRowsForeColor = Color.SlateBlue
            .TableStyles.Clear()
        End With
        With DG_me
            .SetDataBinding(ds, "LuuMe")
            .BackgroundColor = Color.White
            .CaptionBackColor = Color.White
            .CaptionForeColor = Color.Black
            .ParentRowsBackColor = Color.White
            .ParentRowsForeColor = Color.SlateBlue
            .TableStyles.Clear()
        End With
        With DG_tong
            ' DG_tong gets a different colour scheme and keeps its default background colours.
            .SetDataBinding(ds, "TongXe")
            .CaptionForeColor = Color.LemonChiffon
            .ParentRowsBackColor = Color.Black
            .ParentRowsForeColor = Color.Yellow
            .TableStyles.Clear()
        End With
    End Sub

    Private Sub BT_thoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_thoat.Click
        ds.Clear()
        ' KhoiTao is a global flag that is raised when the form closes.
        KhoiTao = True
        Me.Close()
    End Sub

#Region "Printdocument"
    ''' <summary>
    ''' Centres text around dx by estimating its width as the trimmed length times the font size.
    ''' For "ABC" at size 10 the estimate is 30, so drawing starts at dx - 15. The font is always
    ''' bold.
    ''' </summary>
    Private Sub XauGiua(ByVal xau As String, ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal dx As Integer, ByVal dy As Integer, ByVal size As Integer)
        Dim kich_thuoc_xau As Integer = Len(Trim(xau)) * size
        Dim fontThuong As New Font("Arial", size, FontStyle.Bold)
        e.Graphics.DrawString(xau, fontThuong, Brushes.Black, dx - kich_thuoc_xau / 2, dy)
    End Sub

    ''' <summary>
    ''' Each call draws one page. Layout runs on a fixed grid in printer units: the header box has
    ''' column lines at x = 60, 227, 394, 561 and 730, and the batch table puts column k at x = 80 +
    ''' 60k, so "Tổng" sits at 680.
    ''' </summary>
    Private Sub PD_ketthuc_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PD_ketthuc.PrintPage
        Dim y_tieude As Integer = 20
        ' The company and station block, title, delivery details and four-cell quantity box appear
        ' on the first page only. Later pages start directly with the column headers at y = 20.
        If Trangdau Then
            e.Graphics.DrawString(TS.TenCty, FontDam, Brushes.Black, 60, y_tieude)
            e.Graphics.DrawString(TS.DiaChiCty, FontNhat, Brushes.Black, 60, y_tieude + 20)
            e.Graphics.DrawString(TS.SoDienThoaiCty, FontNhat, Brushes.Black, 60, y_tieude + 40)
            e.Graphics.DrawString(TS.TenTram, FontDam, Brushes.Black, 470, y_tieude)
            e.Graphics.DrawString(TS.DiaChiTram, FontNhat, Brushes.Black, 470, y_tieude + 20)
            e.Graphics.DrawString(TS.SoDienThoaiTram, FontNhat, Brushes.Black, 470, y_tieude + 40)
            e.Graphics.DrawLine(PenDen, 60, y_tieude + 60, 730, y_tieude + 60)
            e.Graphics.DrawString("Phiếu số (No):  " & Str(LX.SoPhieu), FontDam, Brushes.Black, 60, y_tieude + 90)
            e.Graphics.DrawString("PHIẾU XUẤT BÊ TÔNG ASPHALT", New Font("Arial", 14, FontStyle.Bold), Brushes.Black, 250, y_tieude + 100)
            e.Graphics.DrawString("(DELIVERY NOTE)", New Font("Arial", 12, FontStyle.Bold), Brushes.Black, 300, y_tieude + 120)

            ' On the first page y moves 20 → 175 → 290 (top of the box) → 390. The column headers
            ' print at 390, the norm row at 410, and batch rows from 440.
            y_tieude += 155
            e.Graphics.DrawString("Thời gian xuất (Checkout time):   " + LX.Gio + "        Ngày (date):  " & LX.Ngay, FontNhat, Brushes.Black, 60, y_tieude + 10)
            e.Graphics.DrawString("Xuất cho khách hàng (Customer):", FontNhat, Brushes.Black, 60, y_tieude + 35)
            e.Graphics.DrawString(TenKH, FontDam, Brushes.Black, 330, y_tieude + 35)
            e.Graphics.DrawString("Công trình (Construction site):", FontNhat, Brushes.Black, 60, y_tieude + 55)
            e.Graphics.DrawString(TenCT, FontDam, Brushes.Black, 330, y_tieude + 55)
            e.Graphics.DrawString("Biển số xe lấy Asphalt (Car number):", FontNhat, Brushes.Black, 60, y_tieude + 75)
            e.Graphics.DrawString(LX.SoXe, FontDam, Brushes.Black, 330, y_tieude + 75)
            e.Graphics.DrawString("Mác thảm:", FontNhat, Brushes.Black, 500, y_tieude + 75)
            e.Graphics.DrawString(LX.TenMac, FontDam, Brushes.Black, 590, y_tieude + 75)


            y_tieude += 115

            e.Graphics.DrawLine(PenDen, 60, y_tieude, 730, y_tieude)
            e.Graphics.DrawLine(PenDen, 60, y_tieude + 50, 730, y_tieude + 50)
            e.Graphics.DrawLine(PenDen, 60, y_tieude + 80, 730, y_tieude + 80)

            e.Graphics.DrawLine(PenDen, 60, y_tieude, 60, y_tieude + 80)
            e.Graphics.DrawLine(PenDen, 227, y_tieude, 227, y_tieude + 80)
            e.Graphics.DrawLine(PenDen, 394, y_tieude, 394, y_tieude + 80)
            e.Graphics.DrawLine(PenDen, 561, y_tieude, 561, y_tieude + 80)
            e.Graphics.DrawLine(PenDen, 730, y_tieude, 730, y_tieude + 80)

            e.Graphics.DrawString("Nhiệt độ xuất", FontDam, Brushes.Black, 90, y_tieude + 5)
            e.Graphics.DrawString("Temperature(T)", FontDam, Brushes.Black, 90, y_tieude + 25)
            e.Graphics.DrawString(LX.NhietDoXuat, FontDam, Brushes.Black, 100, y_tieude + 60)

            e.Graphics.DrawString("Khối lượng đặt hàng", FontDam, Brushes.Black, 232, y_tieude + 5)
            e.Graphics.DrawString("Total ordered(Kg)", FontDam, Brushes.Black, 232, y_tieude + 25)
            e.Graphics.DrawString(LX.KhoiLuongDat, FontDam, Brushes.Black, 277, y_tieude + 60)

            e.Graphics.DrawString("Khối lượng đã xuất", FontDam, Brushes.Black, 399, y_tieude + 5)
            e.Graphics.DrawString("Progressive total(Kg)", FontDam, Brushes.Black, 399, y_tieude + 25)
            e.Graphics.DrawString(LX.KhoiLuongDaXuat, FontDam, Brushes.Black, 444, y_tieude + 60)

            e.Graphics.DrawString("Khối lượng xuất", FontDam, Brushes.Black, 586, y_tieude + 5)
            e.Graphics.DrawString("Current load (Kg)", FontDam, Brushes.Black, 586, y_tieude + 25)
            e.Graphics.DrawString(LX.KhoiLuongXe, FontDam, Brushes.Black, 611, y_tieude + 60)
            y_tieude += 100
        End If
        Dim i As Integer
        Dim x_cot1 As Integer = 80
        Dim kho_cot As Integer = 60
        ' The column headers and the norm row repeat at the top of every page, before the batch
        ' rows.
        e.Graphics.DrawString("Giờ", FontDam, Brushes.Black, x_cot1, y_tieude)
        e.Graphics.DrawString("TT mẻ", FontDam, Brushes.Black, x_cot1 + 1 * kho_cot, y_tieude)
        e.Graphics.DrawString("CL1", FontDam, Brushes.Black, x_cot1 + 2 * kho_cot, y_tieude)
        e.Graphics.DrawString("CL2", FontDam, Brushes.Black, x_cot1 + 3 * kho_cot, y_tieude)
        e.Graphics.DrawString("CL3", FontDam, Brushes.Black, x_cot1 + 4 * kho_cot, y_tieude)
        e.Graphics.DrawString("CL4", FontDam, Brushes.Black, x_cot1 + 5 * kho_cot, y_tieude)
        e.Graphics.DrawString("CL5", FontDam, Brushes.Black, x_cot1 + 6 * kho_cot, y_tieude)
        e.Graphics.DrawString("Nhựa", FontDam, Brushes.Black, x_cot1 + 7 * kho_cot, y_tieude)
        e.Graphics.DrawString("Fgia", FontDam, Brushes.Black, x_cot1 + 8 * kho_cot, y_tieude)
        e.Graphics.DrawString("SBS", FontDam, Brushes.Black, x_cot1 + 9 * kho_cot, y_tieude)
        e.Graphics.DrawString("Tổng", FontDam, Brushes.Black, x_cot1 + 10 * kho_cot, y_tieude)
        '*Ve dinh muc cat lieu
        e.Graphics.DrawString("ĐM (Kg/mẻ):", FontDam, Brushes.Black, x_cot1, y_tieude + 20)
        ' The norm values come from the first DinhMuc row. That row has the same MaLamViec filter
        ' as the header row, so it exists whenever the header row does.
        e.Graphics.DrawString(tb_dm.Rows(0).Item("CotLieu1"), FontDam, Brushes.Black, x_cot1 + 2 * kho_cot, y_tieude + 20)
        e.Graphics.DrawString(tb_dm.Rows(0).Item("CotLieu2"), FontDam, Brushes.Black, x_cot1 + 3 * kho_cot, y_tieude + 20)
        e.Graphics.DrawString(tb_dm.Rows(0).Item("CotLieu3"), FontDam, Brushes.Black, x_cot1 + 4 * kho_cot, y_tieude + 20)
        e.Graphics.DrawString(tb_dm.Rows(0).Item("CotLieu4"), FontDam, Brushes.Black, x_cot1 + 5 * kho_cot, y_tieude + 20)
        e.Graphics.DrawString(tb_dm.Rows(0).Item("CotLieu5"), FontDam, Brushes.Black, x_cot1 + 6 * kho_cot, y_tieude + 20)
        e.Graphics.DrawString(tb_dm.Rows(0).Item("Nhua"), FontDam, Brushes.Black, x_cot1 + 7 * kho_cot, y_tieude + 20)
        e.Graphics.DrawString(tb_dm.Rows(0).Item("PhuGia"), FontDam, Brushes.Black, x_cot1 + 8 * kho_cot, y_tieude + 20)
        e.Graphics.DrawString(tb_dm.Rows(0).Item("SBS"), FontDam, Brushes.Black, x_cot1 + 9 * kho_cot, y_tieude + 20)
        e.Graphics.DrawString(tb_dm.Rows(0).Item("Tong"), FontDam, Brushes.Black, x_cot1 + 10 * kho_cot, y_tieude + 20)

        ' i_in counts the row slots used on this page and is 1-based. Row n sits at y + 20n.
        Dim i_in As Integer = 1
        y_tieude += 30
        ' i is 1-based while DataTable rows are 0-based, hence Rows(i - 1). On later pages LuuSome
        ' starts the loop at the first unprinted row.
        For i = LuuSome To tb_luume.Rows.Count
            e.Graphics.DrawString(tb_luume.Rows(i - 1).Item("Gio"), FontNhat, Brushes.Black, x_cot1, y_tieude + i_in * 20)
            e.Graphics.DrawString(Str(tb_luume.Rows(i - 1).Item("ThuTuMe")), FontNhat, Brushes.Black, x_cot1 + 1 * kho_cot, y_tieude + i_in * 20)
            e.Graphics.DrawString(Str(tb_luume.Rows(i - 1).Item("CotLieu1")), FontNhat, Brushes.Black, x_cot1 + 2 * kho_cot, y_tieude + i_in * 20)
            e.Graphics.DrawString(Str(tb_luume.Rows(i - 1).Item("CotLieu2")), FontNhat, Brushes.Black, x_cot1 + 3 * kho_cot, y_tieude + i_in * 20)
            e.Graphics.DrawString(Str(tb_luume.Rows(i - 1).Item("CotLieu3")), FontNhat, Brushes.Black, x_cot1 + 4 * kho_cot, y_tieude + i_in * 20)
            e.Graphics.DrawString(Str(tb_luume.Rows(i - 1).Item("CotLieu4")), FontNhat, Brushes.Black, x_cot1 + 5 * kho_cot, y_tieude + i_in * 20)
            e.Graphics.DrawString(Str(tb_luume.Rows(i - 1).Item("CotLieu5")), FontNhat, Brushes.Black, x_cot1 + 6 * kho_cot, y_tieude + i_in * 20)
            e.Graphics.DrawString(Str(tb_luume.Rows(i - 1).Item("Nhua")), FontNhat, Brushes.Black, x_cot1 + 7 * kho_cot, y_tieude + i_in * 20)
            e.Graphics.DrawString(Str(tb_luume.Rows(i - 1).Item("PhuGia")), FontNhat, Brushes.Black, x_cot1 + 8 * kho_cot, y_tieude + i_in * 20)
            e.Graphics.DrawString(Str(tb_luume.Rows(i - 1).Item("SBS")), FontNhat, Brushes.Black, x_cot1 + 9 * kho_cot, y_tieude + i_in * 20)
            e.Graphics.DrawString(Str(tb_luume.Rows(i - 1).Item("Tong")), FontNhat, Brushes.Black, x_cot1 + 10 * kho_cot, y_tieude + i_in * 20)

            ' A page ends after row 25 and then after every further 45 rows, so breaks fall after
            ' rows 25, 70, 115 and so on. LuuSome = i + 1 makes the next PrintPage call resume at
            ' the following row, and Exit Sub keeps the totals and signature block for the last
            ' page only.
            If ((i - 25) Mod 45 = 0) Then
                e.HasMorePages = True
                Trangdau = False
                SoTrang = SoTrang + 1
                ' The rows on a later page start at y = 70 (20 + 30 + 20). So the 45 rows of a
                ' full page end at y = 950, while the first page's 25 rows end at 920.
                y_tieude = 80
                LuuSome = i + 1
                Exit Sub
            Else
                ' If exactly 25, 70, 115… rows exist, the last row triggers a break. The next
                ' call's loop then runs zero times, so the final page holds only the headers, norm
                ' row, totals and signatures.
                e.HasMorePages = False
            End If
            i_in += 1
        Next
        ' After the loop i_in is one past the last printed row, so the totals line lands one slot
        ' below it plus 10. For example, with 3 rows on the first page: y = 430, i_in = 4, and the
        ' totals print at 510.
        y_tieude += 10
        e.Graphics.DrawString("Tổng:", FontDam, Brushes.Black, x_cot1, y_tieude + i_in * 20)
        ' SoMeThuc and the material totals come from LuuXe's stored columns, not from summing the
        ' LuuMe rows.
        e.Graphics.DrawString(Str(tb_tong.Rows(0).Item("SoMeThuc")), FontDam, Brushes.Black, x_cot1 + 1 * kho_cot, y_tieude + i_in * 20)
        e.Graphics.DrawString(Str(tb_tong.Rows(0).Item("CotLieu1")), FontDam, Brushes.Black, x_cot1 + 2 * kho_cot, y_tieude + i_in * 20)
        e.Graphics.DrawString(Str(tb_tong.Rows(0).Item("CotLieu2")), FontDam, Brushes.Black, x_cot1 + 3 * kho_cot, y_tieude + i_in * 20)
        e.Graphics.DrawString(Str(tb_tong.Rows(0).Item("CotLieu3")), FontDam, Brushes.Black, x_cot1 + 4 * kho_cot, y_tieude + i_in * 20)
        e.Graphics.DrawString(Str(tb_tong.Rows(0).Item("CotLieu4")), FontDam, Brushes.Black, x_cot1 + 5 * kho_cot, y_tieude + i_in * 20)
        e.Graphics.DrawString(Str(tb_tong.Rows(0).Item("CotLieu5")), FontDam, Brushes.Black, x_cot1 + 6 * kho_cot, y_tieude + i_in * 20)
        e.Graphics.DrawString(Str(tb_tong.Rows(0).Item("Nhua")), FontDam, Brushes.Black, x_cot1 + 7 * kho_cot, y_tieude + i_in * 20)
        e.Graphics.DrawString(Str(tb_tong.Rows(0).Item("PhuGia")), FontDam, Brushes.Black, x_cot1 + 8 * kho_cot, y_tieude + i_in * 20)
        e.Graphics.DrawString(Str(tb_tong.Rows(0).Item("SBS")), FontDam, Brushes.Black, x_cot1 + 9 * kho_cot, y_tieude + i_in * 20)
        e.Graphics.DrawString(Str(tb_tong.Rows(0).Item("Tong")), FontDam, Brushes.Black, x_cot1 + 10 * kho_cot, y_tieude + i_in * 20)

        ' The signature block starts 40 below the totals line. In the 3-row example that is y =
        ' 550, and the operator name prints 90 lower.
        y_tieude += i_in * 20 + 40
        e.Graphics.DrawString("NGƯỜI VẬN HÀNH", FontDam, Brushes.Black, 70, y_tieude)
        e.Graphics.DrawString("(Operator)", FontDam, Brushes.Black, 100, y_tieude + 20)
        e.Graphics.DrawString(NguoiVanHanh, FontDam, Brushes.Black, 70, y_tieude + 90)

        e.Graphics.DrawString("NGƯỜI NHẬN HÀNG", FontDam, Brushes.Black, 320, y_tieude)
        e.Graphics.DrawString("(Recipient)", FontDam, Brushes.Black, 350, y_tieude + 20)
        e.Graphics.DrawString("LÁI XE", FontDam, Brushes.Black, 630, y_tieude)
        e.Graphics.DrawString("(Driver)", FontDam, Brushes.Black, 630, y_tieude + 20)

        ' This is reached only on the last page, because every page break exits earlier.
        Activate()
    End Sub
#End Region

    Private Sub BT_in_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_in.Click
        ' Val reads the leading numeric part of the text and returns 0 when there is none. CType
        ' then rounds to Integer with banker's rounding, so "12.5" becomes 12 and "13.5" becomes
        ' 14.
        LX.SoPhieu = CType(Val(txt_phieu.Text), Integer)
        LX.SoXe = Trim(txt_soxe.Text)
        LX.KhoiLuongDaXuat = Val(txt_soluongxuat.Text)
        LX.NhietDoXuat = CType(Val(txt_nhietdo.Text), Integer)
        ' OleDb binds "?" parameters by position. The AddWithValue calls below must stay in the
        ' same order as the placeholders: SoXe, SoPhieu, NhietDoXuat, KhoiLuongDaXuat, then
        ' MaLamViec.
        SQLStr = "Update LuuXe Set SoXe=?,SoPhieu=?,NhietDoXuat=?,KhoiLuongDaXuat=? Where MaLamViec=?"
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.Parameters.AddWithValue("?", LX.SoXe)
        cmd.Parameters.AddWithValue("?", LX.SoPhieu)
        cmd.Parameters.AddWithValue("?", LX.NhietDoXuat)
        cmd.Parameters.AddWithValue("?", LX.KhoiLuongDaXuat)
        cmd.Parameters.AddWithValue("?", If(MaLVin, ""))
        ' The update runs before printing, so the printed slip and the stored row show the same
        ' edited values.
        cmd.ExecuteNonQuery()
        Dim j, soin As Integer
        soin = Convert.ToInt32(N_soin.Value)
        ' PrintPage changes Trangdau and LuuSome while it pages. They are reset before each copy
        ' so every copy starts again with the first-page header and row 1.
        For j = 1 To soin
            Trangdau = True
            SoTrang = 1
            TangTrang = False
            LuuSome = 1
            PD_ketthuc.Print()
        Next
    End Sub
End Class

' Builds a daily report of LuuXe records for the date picked in DTP, for all customers, one
' customer or one project. Opening the form or changing the date fills ds with that day's distinct
' customer and project names for the two combo boxes. Xem then fills dslx with the day's rows and
' one row of column sums, which are shown in DataGrid1 and DataGrid2. Printing walks the same rows
' across landscape pages, keeping the next row and page number in form fields between PrintPage
' calls, and puts the sums under the last row. Two buttons open other forms for the selected grid
' row after storing its MaLamViec in MaLVin.
Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Drawing.Printing
Public Class frm_baocao
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' One adapter is reused for every query; before each fill the default source table name
    ''' "Table" is mapped to the DataTable name that later code reads back.
    ''' </summary>
    Dim dbAdaptr As OleDbDataAdapter = New OleDbDataAdapter()
    ''' <summary>
    ''' Holds the KHang and CTrinh name lists that feed the combo boxes.
    ''' </summary>
    Dim ds As DataSet = New DataSet()
    ''' <summary>
    ''' Holds the LuuXe detail rows and the one-row Tong sums table used by the grids and the
    ''' printout.
    ''' </summary>
    Dim dslx As DataSet = New DataSet()
    Dim SQLStr As String
    Dim StrTong As String
    Dim cmd As OleDbCommand
    Dim tab_luuxe, tab_khachhang, tab_congtrinh, tab_tong As DataTable
    ''' <summary>
    ''' Selected date as yyyyMMdd text, built from the dd/MM/yyyy picker text and spliced into every
    ''' WHERE clause.
    ''' </summary>
    Dim Ngay As String
    Dim MaCT, MaKH As Integer
    Dim TenKH, TenCT As String
    Dim dv_khachhang, dv_congtrinh As DataView
    Dim dr As DataRow
    Dim landau As Boolean = True
    ''' <summary>
    ''' True until the first printed page is drawn; only that page gets the title and date line.
    ''' </summary>
    Dim Trangdau As Boolean
    ''' <summary>
    ''' 1-based number of the row the next printed page starts from.
    ''' </summary>
    Dim LuuSome As Integer
    ''' <summary>
    ''' Page number stamped at the top of each printed page.
    ''' </summary>
    Dim SoTrang As Integer
    Dim TangTrang As Boolean
    Dim FontDam As Font = New Font("Arial", 9, FontStyle.Bold)  'Khai bao phong chu dam
    Dim FontNhat As Font = New Font("Arial", 9, FontStyle.Regular) 'Khai bao phong chu nhat

    Private Sub frm_baocao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LB_tile.Visible = False
        LB_ngay.Text = ""
        LB_ng.Visible = False
        LB_t.Visible = False
        DataGrid1.Visible = False
        DataGrid2.Visible = False
        BT_xe.Visible = False
        BT_me.Visible = False
        Trangdau = True
        SoTrang = 1
        TangTrang = False
        LuuSome = 1
        ' The combos start on the names held in TS, where that day's list contains them.
        TenKH = TS.KhachHang
        TenCT = TS.CongTrinh
        DTP.CustomFormat = "dd/MM/yyyy"
        Ngay = DTP.Text
        ' Characters 7-10 are the year, 4-5 the month and 1-2 the day, so dd/MM/yyyy becomes eight
        ' digits in yyyyMMdd order; this relies on the CustomFormat set just above.
        Ngay = Mid(Ngay, 7, 4) & Mid(Ngay, 4, 2) & Mid(Ngay, 1, 2)
        KhoiTaoDanhsach()
        ' When this changes the check state, RB_tatca_CheckedChanged disables both combo boxes.
        RB_tatca.Checked = True
    End Sub
    ''' <summary>
    ''' Loads the day's distinct customer and project names; the caller must set Ngay first because
    ''' both queries read it.
    ''' </summary>
    Private Sub KhoiTaoDanhsach()
        ' The stored Ngay text is trimmed, sliced the same way as the picker text and passed
        ' through VAL, so a row matches when its dd/MM/yyyy date is the picked day; Group By
        ' leaves each customer name once, in sorted order.
        SQLStr = "Select TenKhachHang From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "' Group By TenKhachHang Order By TenKhachHang"
        dbAdaptr.TableMappings.Add("Table", "KHang")
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()
        SQLStr = "Select TenCongTrinh From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "' Group By TenCongTrinh Order By TenCongTrinh"
        dbAdaptr.TableMappings.Add("Table", "CTrinh")
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()
        ' The tables are found under the names KHang and CTrinh given by the mappings above.
        tab_khachhang = ds.Tables("KHang")
        tab_congtrinh = ds.Tables("CTrinh")
        ' A day with no customer names hides the result controls, disables printing and empties
        ' earlier results; the combos are not rebound in that case.
        If tab_khachhang.Rows.Count = 0 Then
            BT_xe.Visible = False
            BT_me.Visible = False
            LB_tile.Visible = False
            LB_ngay.Text = ""
            LB_ng.Visible = False
            LB_t.Visible = False
            DataGrid1.Visible = False
            DataGrid2.Visible = False
            BT_in.Enabled = False
            dslx.Clear()
            Exit Sub
        End If
        With CB_khachhang
            dv_khachhang = ds.Tables("KHang").DefaultView
            .DataSource = dv_khachhang
            .DisplayMember = "TenKhachHang"
            ' Setting Text after binding keeps the remembered name shown instead of the first item
            ' of the list.
            .Text = TenKH
        End With
        With CB_congtrinh
            dv_congtrinh = ds.Tables("CTrinh").DefaultView
            .DataSource = dv_congtrinh
            .DisplayMember = "TenCongTrinh"
            .Text = TenCT
        End With
    End Sub

    ''' <summary>
    ''' Reads the picked date again, builds a detail query and a sum query for the chosen filter,
    ''' fills dslx with both and binds the grids.
    ''' </summary>
    Private Sub BT_xem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_xem.Click
        Ngay = DTP.Text
        Ngay = Mid(Ngay, 7, 4) & Mid(Ngay, 4, 2) & Mid(Ngay, 1, 2)
        If RB_tatca.Checked = True Then
            ' The all option filters by date only; the customer and project options add one ?
            ' placeholder, filled from the matching combo text below.
            SQLStr = "Select Gio,TenKhachHang,TenCongTrinh,SoXe,NhietDoXuat,CotLieu1,CotLieu2,CotLieu3,CotLieu4,CotLieu5,Nhua,PhuGia,SBS,KhoiLuongXe,MaLamViec From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "' Order By Gio"
            ' Sums without Group By return exactly one row even when no record matches, which the
            ' printout relies on when it reads Rows(0).
            StrTong = "Select sum(CotLieu1) as cl1,sum(CotLieu2) as cl2,sum(CotLieu3) as cl3,sum(CotLieu4) as cl4,sum(CotLieu5) as cl5,sum(Nhua) as nh,sum(PhuGia) as fg,sum(SBS) as sb,sum(KhoiLuongXe) as sk From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "'"
        End If
        If rb_khachhang.Checked = True Then
            TenKH = Trim(CB_khachhang.Text)
            ' The trimmed combo text is both the filter value and the name remembered for the next
            ' list reload.
            SQLStr = "Select Gio,TenKhachHang,TenCongTrinh,SoXe,NhietDoXuat,CotLieu1,CotLieu2,CotLieu3,CotLieu4,CotLieu5,Nhua,PhuGia,SBS,KhoiLuongXe,MaLamViec From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "' AND TenKhachHang=? Order By Gio"
            StrTong = "Select sum(CotLieu1) as cl1,sum(CotLieu2) as cl2,sum(CotLieu3) as cl3,sum(CotLieu4) as cl4,sum(CotLieu5) as cl5,sum(Nhua) as nh,sum(PhuGia) as fg,sum(SBS) as sb,sum(KhoiLuongXe) as sk From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "' AND TenKhachHang=?"
        End If
        If RB_congtrinh.Checked = True Then
            TenCT = Trim(CB_congtrinh.Text)
            SQLStr = "Select Gio,TenKhachHang,TenCongTrinh,SoXe,NhietDoXuat,CotLieu1,CotLieu2,CotLieu3,CotLieu4,CotLieu5,Nhua,PhuGia,SBS,KhoiLuongXe,MaLamViec From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "' AND TenCongTrinh=? Order By Gio"
            StrTong = "Select sum(CotLieu1) as cl1,sum(CotLieu2) as cl2,sum(CotLieu3) as cl3,sum(CotLieu4) as cl4,sum(CotLieu5) as cl5,sum(Nhua) as nh,sum(PhuGia) as fg,sum(SBS) as sb,sum(KhoiLuongXe) as sk From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "' AND TenCongTrinh=?"
        End If
        ' Grids are unbound before dslx is emptied and refilled, and are bound again only when
        ' rows come back.
        DataGrid1.SetDataBinding(Nothing, "")
        DataGrid2.SetDataBinding(Nothing, "")
        dslx.Clear()
        ' On later clicks Fill adds rows into the existing LuuXe and Tong tables, since dslx.Clear
        ' empties rows but keeps the tables.
        dbAdaptr.TableMappings.Add("Table", "LuuXe")
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        ' OleDb matches ? placeholders by position, not by name; each query has one, so one value
        ' is added, and the sum command below needs its own.
        If rb_khachhang.Checked = True Then cmd.Parameters.AddWithValue("TenKhachHang", TenKH)
        If RB_congtrinh.Checked = True Then cmd.Parameters.AddWithValue("TenCongTrinh", TenCT)
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(dslx)
        dbAdaptr.Dispose()
        cmd.Cancel()
        dbAdaptr.TableMappings.Add("Table", "Tong")
        cmd = New OleDbCommand(StrTong, Cn)
        cmd.CommandType = CommandType.Text
        If rb_khachhang.Checked = True Then cmd.Parameters.AddWithValue("TenKhachHang", TenKH)
        If RB_congtrinh.Checked = True Then cmd.Parameters.AddWithValue("TenCongTrinh", TenCT)
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(dslx)
        dbAdaptr.Dispose()
        cmd.Cancel()
        tab_luuxe = dslx.Tables("LuuXe")
        tab_tong = dslx.Tables("Tong")
        ' With no rows, the grids stay empty, printing is disabled and the ticket buttons are hidden,
        ' so nothing of an earlier view can be printed.
        If tab_luuxe.Rows.Count = 0 Then
            BT_in.Enabled = False : BT_xe.Visible = False : BT_me.Visible = False
            MsgBox("Không có số liệu lưu trữ !", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Thông báo")
            Exit Sub
        End If
        BT_in.Enabled = True
        LB_tile.Visible = True
        LB_ng.Visible = True
        LB_t.Visible = True
        DataGrid1.Visible = True
        DataGrid2.Visible = True
        ' The label shows the picker's dd/MM/yyyy text, while the grid captions below show Ngay in
        ' yyyyMMdd form.
        LB_ngay.Text = DTP.Text
        BT_xe.Visible = True
        BT_me.Visible = True
        With DataGrid1
            .SetDataBinding(dslx, "LuuXe")
            .BackgroundColor = Color.Bisque
            .CaptionBackColor = Color.SlateBlue
            .CaptionForeColor = Color.LemonChiffon
            .ParentRowsBackColor = Color.Bisque
            .ParentRowsForeColor = Color.SlateBlue
            .CaptionText = "Thống kê số liệu trong ngày: " & Ngay
            ' With no table styles the grid shows every column of the bound table in default
            ' style.
            .TableStyles.Clear()
        End With
        With DataGrid2
            .SetDataBinding(dslx, "Tong")
            .BackgroundColor = Color.Bisque
            .CaptionBackColor = Color.SlateBlue
            .CaptionForeColor = Color.LemonChiffon
            .ParentRowsBackColor = Color.Bisque
            .ParentRowsForeColor = Color.SlateBlue
            .CaptionText = "Thống kê số liệu trong ngày: " & Ngay
            .TableStyles.Clear()
        End With
        Exit Sub
    End Sub

    Private Sub BT_thoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_thoat.Click
        '=========Tra lai ket noi cho form chinh=========
        ds.Clear()
        dslx.Clear()
        Md_chinh.KhoiTao = True
        Me.Close()
    End Sub

    Private Sub BT_in_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_in.Click
        ' PrintPage keeps its position in these fields between pages, so they are reset for each
        ' print job; otherwise a second print would begin at the row and page number where the
        ' last one stopped.
        Trangdau = True
        SoTrang = 1
        TangTrang = False
        LuuSome = 1
        ' The rightmost column starts near x 945, so the page is turned to landscape.
        PD_thongke.DefaultPageSettings.Landscape = True
        PD_thongke.Print()
    End Sub

    ''' <summary>
    ''' Called once per page during the print job; each call draws the headings, continues rows from
    ''' LuuSome, and either asks for another page or draws the totals.
    ''' </summary>
    Private Sub PD_thongke_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PD_thongke.PrintPage
        Dim X As Integer = 50
        ' X1 is where the first material column starts and Y1 the step between material columns:
        ' CL1 to SBS sit at 470, 530 and so on up to 890, and the total at 470 + 8*60 - 5 = 945.
        Dim X1 As Integer = 470
        Dim Y1 As Integer = 60
        Dim j, IL As Integer
        ' Each page is stamped with Ngay and the page number; Str puts a leading space before a
        ' positive number.
        e.Graphics.DrawString(Ngay & "- " & Str(SoTrang), New Font("Arial", 8, FontStyle.Regular), Brushes.Black, X + 100, 10)
        If Trangdau = True Then
            If rb_khachhang.Checked = True Then
                e.Graphics.DrawString("THỐNG KÊ SỐ LIỆU THEO KHÁCH HÀNG TRONG NGÀY", New Font("Arial", 14, FontStyle.Bold), Brushes.Black, X + 220, 20)
            End If
            If RB_congtrinh.Checked = True Then
                e.Graphics.DrawString("THỐNG KÊ SỐ LIỆU THEO CÔNG TRÌNH TRONG NGÀY", New Font("Arial", 14, FontStyle.Bold), Brushes.Black, X + 220, 20)
            End If
            If RB_tatca.Checked = True Then
                e.Graphics.DrawString("THỐNG KÊ SỐ LIỆU TẤT CẢ CÁC KHÁCH HÀNG TRONG NGÀY", New Font("Arial", 14, FontStyle.Bold), Brushes.Black, X + 180, 20)

            End If
            e.Graphics.DrawString("Ngày:   " & DTP.Text, New Font("Arial", 10, FontStyle.Bold), Brushes.Black, X + 380, 50)
        End If
        ' Column headings are repeated on every page at y 80.
        e.Graphics.DrawString("TT", FontDam, Brushes.Black, X + 2, 80)
        e.Graphics.DrawString("Giờ", FontDam, Brushes.Black, X + 35, 80)
        e.Graphics.DrawString("Khách hàng", FontDam, Brushes.Black, X + 75, 80)
        e.Graphics.DrawString("Công trình", FontDam, Brushes.Black, X + 185, 80)
        e.Graphics.DrawString("Số xe", FontDam, Brushes.Black, X + 280, 80)
        e.Graphics.DrawString("NĐ xuất", FontDam, Brushes.Black, X + 360, 80)
        e.Graphics.DrawString("CL1", FontDam, Brushes.Black, X1, 80)
        e.Graphics.DrawString("CL2", FontDam, Brushes.Black, X1 + 1 * Y1, 80)
        e.Graphics.DrawString("CL3", FontDam, Brushes.Black, X1 + 2 * Y1, 80)
        e.Graphics.DrawString("CL4", FontDam, Brushes.Black, X1 + 3 * Y1, 80)
        e.Graphics.DrawString("CL5", FontDam, Brushes.Black, X1 + 4 * Y1, 80)
        e.Graphics.DrawString("Nhựa", FontDam, Brushes.Black, X1 + 5 * Y1, 80)
        e.Graphics.DrawString("Fụ gia", FontDam, Brushes.Black, X1 + 6 * Y1, 80)
        e.Graphics.DrawString("SBS", FontDam, Brushes.Black, X1 + 7 * Y1, 80)
        e.Graphics.DrawString("Tổng", FontDam, Brushes.Black, X1 + 8 * Y1 - 5, 80)

        ' j counts rows on this page, so a row's y is 90 + 20*j: the first lands at 110 and the
        ' 33rd at 750.
        j = 1
        ' IL is the 1-based overall row number, so the TT column keeps counting across pages and
        ' Rows(IL - 1) is the matching table row.
        For IL = LuuSome To tab_luuxe.Rows.Count
            e.Graphics.DrawString(Str(IL), FontNhat, Brushes.Black, X + 2, 90 + (j * 20))
            e.Graphics.DrawString(tab_luuxe.Rows(IL - 1)("Gio"), FontNhat, Brushes.Black, X + 30, 90 + (j * 20))
            e.Graphics.DrawString(tab_luuxe.Rows(IL - 1)("TenKhachHang"), FontNhat, Brushes.Black, X + 75, 90 + (j * 20))
            e.Graphics.DrawString(tab_luuxe.Rows(IL - 1)("TenCongTrinh"), FontNhat, Brushes.Black, X + 185, 90 + (j * 20))
            e.Graphics.DrawString(tab_luuxe.Rows(IL - 1)("SoXe"), FontNhat, Brushes.Black, X + 280, 90 + (j * 20))
            e.Graphics.DrawString(Str(tab_luuxe.Rows(IL - 1)("NhietDoXuat")), FontNhat, Brushes.Black, X + 370, 90 + (j * 20))
            e.Graphics.DrawString(Str(tab_luuxe.Rows(IL - 1)("CotLieu1")), FontNhat, Brushes.Black, X1, 90 + (j * 20))
            e.Graphics.DrawString(Str(tab_luuxe.Rows(IL - 1)("CotLieu2")), FontNhat, Brushes.Black, X1 + 1 * Y1, 90 + (j * 20))
            e.Graphics.DrawString(Str(tab_luuxe.Rows(IL - 1)("CotLieu3")), FontNhat, Brushes.Black, X1 + 2 * Y1, 90 + (j * 20))
            e.Graphics.DrawString(Str(tab_luuxe.Rows(IL - 1)("CotLieu4")), FontNhat, Brushes.Black, X1 + 3 * Y1, 90 + (j * 20))
            e.Graphics.DrawString(Str(tab_luuxe.Rows(IL - 1)("CotLieu5")), FontNhat, Brushes.Black, X1 + 4 * Y1, 90 + (j * 20))
            e.Graphics.DrawString(Str(tab_luuxe.Rows(IL - 1)("Nhua")), FontNhat, Brushes.Black, X1 + 5 * Y1, 90 + (j * 20))
            e.Graphics.DrawString(Str(tab_luuxe.Rows(IL - 1)("PhuGia")), FontNhat, Brushes.Black, X1 + 6 * Y1, 90 + (j * 20))
            e.Graphics.DrawString(Str(tab_luuxe.Rows(IL - 1)("SBS")), FontNhat, Brushes.Black, X1 + 7 * Y1, 90 + (j * 20))
            e.Graphics.DrawString(Str(tab_luuxe.Rows(IL - 1)("KhoiLuongXe")), FontNhat, Brushes.Black, X1 + 8 * Y1 - 5, 90 + (j * 20))

            ' The break uses the overall row number, so pages hold rows 1-33, 34-66 and so on.
            ' With exactly 33 rows the break still fires at row 33; the next call's loop draws no
            ' rows and that page holds only headings and totals, at y 130.
            If IL Mod 33 = 0 Then ' Neu du so dong thi qua trang khac
                e.HasMorePages = True
                Trangdau = False  ' Neu qua trang khac thi cac trang sau bo phan chua tieu de
                SoTrang = SoTrang + 1
                ' LuuSome and SoTrang carry the position into the next PrintPage call.
                LuuSome = IL + 1
                Exit Sub
            Else
                e.HasMorePages = False
            End If
            j = j + 1
        Next IL
        ' Reached only on the last page. After the loop j is one past the last row, so with 5 rows
        ' on the page the last row is at y 190 and the totals at 110 + 6*20 = 230, leaving a blank
        ' line between.
        e.Graphics.DrawString("Tổng:", FontDam, Brushes.Black, X + 360, 110 + (j * 20))
        e.Graphics.DrawString(Str(tab_tong.Rows(0)("cl1")), FontDam, Brushes.Black, X1, 110 + (j * 20))
        e.Graphics.DrawString(Str(tab_tong.Rows(0)("cl2")), FontDam, Brushes.Black, X1 + 1 * Y1, 110 + (j * 20))
        e.Graphics.DrawString(Str(tab_tong.Rows(0)("cl3")), FontDam, Brushes.Black, X1 + 2 * Y1, 110 + (j * 20))
        e.Graphics.DrawString(Str(tab_tong.Rows(0)("cl4")), FontDam, Brushes.Black, X1 + 3 * Y1, 110 + (j * 20))
        e.Graphics.DrawString(Str(tab_tong.Rows(0)("cl5")), FontDam, Brushes.Black, X1 + 4 * Y1, 110 + (j * 20))
        ' The Nhựa, phụ gia, SBS and total sums are rounded to one decimal through Val; the CL
        ' sums are printed as returned.
        e.Graphics.DrawString(Str(Math.Round(Val((tab_tong.Rows(0)("nh"))), 1)), FontDam, Brushes.Black, X1 + 5 * Y1, 110 + (j * 20))
        e.Graphics.DrawString(Str(Math.Round(Val((tab_tong.Rows(0)("fg"))), 1)), FontDam, Brushes.Black, X1 + 6 * Y1, 110 + (j * 20))
        e.Graphics.DrawString(Str(Math.Round(Val((tab_tong.Rows(0)("sb"))), 1)), FontDam, Brushes.Black, X1 + 7 * Y1, 110 + (j * 20))
        e.Graphics.DrawString(Str(Math.Round(Val((tab_tong.Rows(0)("sk"))), 1)), FontDam, Brushes.Black, X1 + 8 * Y1 - 5, 110 + (j * 20))

        Me.Activate()
    End Sub


    Private Sub DataGrid1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGrid1.MouseDown

    End Sub

    ''' <summary>
    ''' Each of the three options enables only the combo box whose text BT_xem_Click uses for that
    ''' filter.
    ''' </summary>
    Private Sub RB_tatca_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_tatca.CheckedChanged
        If RB_tatca.Checked = True Then
            CB_khachhang.Enabled = False
            CB_congtrinh.Enabled = False
        End If
    End Sub

    Private Sub rb_khachhang_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_khachhang.CheckedChanged
        If rb_khachhang.Checked = True Then
            CB_khachhang.Enabled = True
            CB_congtrinh.Enabled = False
        End If
    End Sub

    Private Sub RB_congtrinh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_congtrinh.CheckedChanged
        If RB_congtrinh.Checked = True Then
            CB_khachhang.Enabled = False
            CB_congtrinh.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' A new date means new customer and project lists. ds is cleared first so the names from the
    ''' old day are not kept alongside the new ones. Printing waits for the next Xem, so the rows
    ''' of the old day are not printed under the new date.
    ''' </summary>
    Private Sub DTP_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTP.ValueChanged
        landau = False
        BT_in.Enabled = False
        ' Ngay is rebuilt before KhoiTaoDanhsach runs because its queries read the field.
        Ngay = DTP.Text
        Ngay = Mid(Ngay, 7, 4) & Mid(Ngay, 4, 2) & Mid(Ngay, 1, 2)
        ds.Clear()
        KhoiTaoDanhsach()
    End Sub

    Private Sub BT_xe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_xe.Click
        Dim frm_xe As AsphaltPlant.frm_ketthucxe
        frm_xe = New AsphaltPlant.frm_ketthucxe
        ' Column 14 is MaLamViec, the fifteenth field of the detail query; it is read from the
        ' grid's current row and stored in MaLVin before the dialog opens.
        MaLVin = Trim(DataGrid1.Item(DataGrid1.CurrentRowIndex, 14))
        frm_xe.ShowDialog()
    End Sub

    Private Sub BT_me_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_me.Click
        Dim frm_xmc As AsphaltPlant.frm_ketthucme
        frm_xmc = New AsphaltPlant.frm_ketthucme
        ' Same current-row lookup as BT_xe_Click, then the other dialog is shown modally.
        MaLVin = Trim(DataGrid1.Item(DataGrid1.CurrentRowIndex, 14))
        frm_xmc.ShowDialog()
    End Sub
End Class

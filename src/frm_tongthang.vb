' Totals stored LuuXe records over a chosen date range, for all records, one customer or one
' project, then shows the sums in labels and can print them. On load and whenever the end date
' changes, KhoiTaoDanhsach fills the customer and project lists for the range. BT_xem_Click runs a
' sum query and a detail query into dslx, and the print handler reads the same summed row from
' tab_tong. All handlers share the date strings (NgayDau/NgayCuoi as YYYYMMDD keys, NgayD/NgayC as
' shown text) and the chosen names TenKH/TenCT. Printing is enabled only after a Xem click that
' found rows.
Option Strict Off
Option Explicit On 
Imports System.Data
Imports System.Data.OleDb
Public Class frm_tongthang
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' One adapter is reused for every query; it is disposed after each Fill so its table mappings
    ''' start empty again before the next Add.
    ''' </summary>
    Dim dbAdaptr As New OleDbDataAdapter
    ''' <summary>
    ''' Holds the KHang and CTrinh list tables bound to the two combo boxes.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Holds the Tong (one summed row) and LuuXe (detail rows) tables from the last Xem click.
    ''' </summary>
    Dim dslx As New DataSet
    Dim SQLStr As String
    Dim StrTong As String
    Dim cmd As OleDbCommand
    Dim tab_khachhang, tab_congtrinh, tab_tong, tab_luuxe As DataTable
    ''' <summary>
    ''' NgayDau/NgayCuoi hold the picker text rearranged to YYYYMMDD for range tests; NgayD/NgayC
    ''' keep the text as shown for labels and printing.
    ''' </summary>
    Dim NgayDau, NgayD As String
    Dim NgayCuoi, NgayC As String
    Dim TenKH, TenCT As String
    Dim dv_khachhang, dv_congtrinh As DataView
    Dim dr As DataRow
    ''' <summary>
    ''' Stays True until the customer list is clicked, so the first list load binds the combos even
    ''' when the range has no customers.
    ''' </summary>
    Dim landau As Boolean = True
    Private Sub frm_tongthang_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The starting names come from TS and are written into the combo text once the lists are
        ' bound.
        TenKH = TS.KhachHang
        TenCT = TS.CongTrinh
        NgayDau = Trim(DTP1.Text)
        NgayCuoi = Trim(DTP2.Text)
        NgayD = NgayDau
        NgayC = NgayCuoi
        ' Assumes picker text in DD/MM/YYYY form: characters 7-10, then 4-5, then 1-2 give
        ' YYYYMMDD, so "DD/MM/YYYY" becomes "YYYYMMDD" and equal-length digit strings sort like
        ' dates.
        NgayDau = Mid(NgayDau, 7, 4) + Mid(NgayDau, 4, 2) + Mid(NgayDau, 1, 2)
        NgayCuoi = Mid(NgayCuoi, 7, 4) + Mid(NgayCuoi, 4, 2) + Mid(NgayCuoi, 1, 2)
        ' The lists need NgayDau/NgayCuoi, so the date strings must be built first.
        KhoiTaoDanhsach()
        ' When this changes the state, its CheckedChanged handler disables both combo boxes.
        RB_tatca.Checked = True
    End Sub

    Private Sub KhoiTaoDanhsach()

        ' Each row's Ngay text is rearranged in Access SQL the same way as NgayDau, turned into a
        ' number by VAL and kept if it lies inclusively between the two keys; Group By yields one
        ' row per distinct customer name.
        SQLStr = "Select TenKhachHang From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))>='" & Val(NgayDau) & "' AND VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))<='" & Val(NgayCuoi) & "' Group By TenKhachHang Order By TenKhachHang"
        ' The first unnamed result table from Fill is stored under the name KHang.
        dbAdaptr.TableMappings.Add("Table", "KHang")
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        ' Fill adds rows to an existing KHang table, so callers clear ds before calling this
        ' method again.
        dbAdaptr.Fill(ds)
        ' Dispose clears the adapter's table mappings, which lets the next Add reuse the source
        ' name "Table" for CTrinh.
        dbAdaptr.Dispose()
        cmd.Cancel()
        SQLStr = "Select TenCongTrinh From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))>='" & Val(NgayDau) & "' AND VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))<='" & Val(NgayCuoi) & "' Group By TenCongTrinh Order By TenCongTrinh"
        ' Same range filter, grouped by project name instead, stored as CTrinh.
        dbAdaptr.TableMappings.Add("Table", "CTrinh")
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()

        tab_khachhang = ds.Tables("KHang")
        tab_congtrinh = ds.Tables("CTrinh")

        ' After the first load, an empty range clears the previous results and hides them instead
        ' of rebinding the lists.
        If tab_khachhang.Rows.Count = 0 And Not landau Then
            dslx.Clear()
            BT_in.Enabled = False
            Panel.Visible = False
        Else
            dv_khachhang = ds.Tables("KHang").DefaultView
            With CB_khachhang
                .DataSource = dv_khachhang
                .DisplayMember = "TenKhachHang"
                ' Text is set after binding so the remembered name replaces the item that binding
                ' selects.
                .Text = TenKH
            End With
            dv_congtrinh = ds.Tables("CTrinh").DefaultView
            With CB_congtrinh
                .DataSource = dv_congtrinh
                .DisplayMember = "TenCongTrinh"
                .Text = TenCT
            End With
        End If

    End Sub

    Private Sub BT_xem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_xem.Click

        ' The dates are read again here, so the query uses the pickers' current values.
        NgayDau = Trim(DTP1.Text)
        NgayCuoi = Trim(DTP2.Text)
        NgayD = NgayDau
        NgayC = NgayCuoi
        NgayDau = Mid(NgayDau, 7, 4) & Mid(NgayDau, 4, 2) & Mid(NgayDau, 1, 2)
        NgayCuoi = Mid(NgayCuoi, 7, 4) & Mid(NgayCuoi, 4, 2) & Mid(NgayCuoi, 1, 2)
        'Nếu ngày chọn sai
        If NgayDau > NgayCuoi Then
            MsgBox("Chọn ngày sai, ngày đầu không thể lớn hơn ngày cuối !", MsgBoxStyle.Information, "Thông báo")
            Exit Sub
        End If
        ' The names are read from the combo text, which need not match a list item.
        TenKH = CB_khachhang.Text
        TenCT = CB_congtrinh.Text
        If RB_tatca.Checked Then
            ' Only one radio button is checked at a time, so exactly one of these three blocks
            ' sets the two queries; the sum query returns a single row whose tong column adds the
            ' eight component sums.
            StrTong = "Select sum(KhoiLuongXe) as sk,sum(CotLieu1) as cl1,sum(CotLieu2) as cl2,sum(CotLieu3) as cl3,sum(CotLieu4) as cl4,sum(CotLieu5) as cl5,sum(Nhua) as nh,sum(PhuGia) as fg,sum(SBS) as sb,(cl1 + cl2 + cl3 + cl4 + cl5 + nh + fg + sb) as tong From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))>='" & Val(NgayDau) & "' AND VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))<='" & Val(NgayCuoi) & "'"
            SQLStr = "Select CotLieu1 ,CotLieu2,CotLieu3,CotLieu4,CotLieu5,Nhua,PhuGia,SBS From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))>='" & Val(NgayDau) & "' AND VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))<='" & Val(NgayCuoi) & "'"
        End If
        If rb_khachhang.Checked Then
            ' The "?" is a positional OleDb placeholder, filled by the AddWithValue call below.
            StrTong = "Select sum(KhoiLuongXe) as sk,sum(CotLieu1) as cl1,sum(CotLieu2) as cl2,sum(CotLieu3) as cl3,sum(CotLieu4) as cl4,sum(CotLieu5) as cl5,sum(Nhua) as nh,sum(PhuGia) as fg,sum(SBS) as sb,(cl1 + cl2 + cl3 + cl4 + cl5 + nh + fg + sb) as tong From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))>='" & Val(NgayDau) & "' AND VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))<='" & Val(NgayCuoi) & "' AND TenKhachHang=?"
            SQLStr = "Select CotLieu1 ,CotLieu2,CotLieu3,CotLieu4,CotLieu5,Nhua,PhuGia,SBS From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))>='" & Val(NgayDau) & "' AND VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))<='" & Val(NgayCuoi) & "'  AND TenKhachHang=?"
        End If
        If RB_congtrinh.Checked Then
            StrTong = "Select sum(KhoiLuongXe) as sk,sum(CotLieu1) as cl1,sum(CotLieu2) as cl2,sum(CotLieu3) as cl3,sum(CotLieu4) as cl4,sum(CotLieu5) as cl5,sum(Nhua) as nh,sum(PhuGia) as fg,sum(SBS) as sb,(cl1 + cl2 + cl3 + cl4 + cl5  + nh + fg + sb) as tong From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))>='" & Val(NgayDau) & "' AND VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))<='" & Val(NgayCuoi) & "' AND TenCongTrinh=?"
            SQLStr = "Select CotLieu1 ,CotLieu2,CotLieu3,CotLieu4,CotLieu5,Nhua,PhuGia,SBS From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))>='" & Val(NgayDau) & "' AND VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))<='" & Val(NgayCuoi) & "'  AND TenCongTrinh=?"
        End If

        ' Both Fills below add to existing tables, so old rows are removed first.
        dslx.Clear()

        dbAdaptr.TableMappings.Add("Table", "Tong")
        cmd = New OleDbCommand(StrTong, Cn)
        cmd.CommandType = CommandType.Text
        ' Only one parameter is added, matching the single "?" in whichever query was chosen.
        If rb_khachhang.Checked Then cmd.Parameters.AddWithValue("?", TenKH)
        If RB_congtrinh.Checked Then cmd.Parameters.AddWithValue("?", TenCT)
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(dslx)
        dbAdaptr.Dispose()
        cmd.Cancel()

        ' The detail rows go to LuuXe; only their count is used here, to decide whether anything
        ' was found.
        dbAdaptr.TableMappings.Add("Table", "LuuXe")
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        If rb_khachhang.Checked Then cmd.Parameters.AddWithValue("?", TenKH)
        If RB_congtrinh.Checked Then cmd.Parameters.AddWithValue("?", TenCT)
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(dslx)
        dbAdaptr.Dispose()
        cmd.Cancel()

        LB_ngay.Text = "Từ ngày: " & NgayD & "   đến ngày: " & NgayC
        ' An aggregate query returns one row even with no matching records, so emptiness is
        ' checked on the detail table.
        tab_tong = dslx.Tables("Tong")
        tab_luuxe = dslx.Tables("LuuXe")
        ' With no rows, printing is disabled and the panel hidden, so old totals are not shown for
        ' the new range.
        If tab_luuxe.Rows.Count = 0 Then
            dslx.Clear()
            BT_in.Enabled = False
            Panel.Visible = False
            MsgBox("Không có số liệu lưu trữ !", MsgBoxStyle.Information, "Thông báo")
        Else
            BT_in.Enabled = True
            'Tất cả
            Panel.Visible = True
            ' Both captions are hidden first, then the one for the chosen mode is shown again.
            LB_CT.Visible = False
            LB_KH.Visible = False
            LB_khachhang.Text = ""
            LB_congtrinh.Text = ""

            If rb_khachhang.Checked Then
                'Theo khách hàng
                LB_KH.Visible = True
                LB_khachhang.Text = TenKH
            End If

            If RB_congtrinh.Checked Then
                'theo công trình
                LB_CT.Visible = True
                LB_congtrinh.Text = TenCT
            End If
            ' Row 0 of Tong is the only row; its values go into the labels through late binding,
            ' as Option Strict is Off.
            LB_cl1.Text = tab_tong.Rows(0).Item("cl1")
            LB_cl2.Text = tab_tong.Rows(0).Item("cl2")
            LB_cl3.Text = tab_tong.Rows(0).Item("cl3")
            LB_cl4.Text = tab_tong.Rows(0).Item("cl4")
            LB_cl5.Text = tab_tong.Rows(0).Item("cl5")
            LB_nuoc.Text = tab_tong.Rows(0).Item("nh")
            LB_fg.Text = tab_tong.Rows(0).Item("fg")
            LB_sbs.Text = tab_tong.Rows(0).Item("sb")
            ' The total label shows sk, the summed KhoiLuongXe, not the tong column.
            LB_tong.Text = tab_tong.Rows(0).Item("sk")
        End If
    End Sub

    Private Sub CB_khachhang_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_khachhang.Click
        ' Clearing this flag makes later list loads with no customers hide the results.
        landau = False
    End Sub

    Private Sub BT_thoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_thoat.Click
        dslx.Clear()
        ds.Clear()
        ' KhoiTao is set to True before the form closes; both datasets are emptied first.
        KhoiTao = True
        Me.Close()
    End Sub

    Private Sub BT_in_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_in.Click
        ' Print raises PrintPage once; the handler never sets HasMorePages, so one page is
        ' printed.
        PD_thongke.Print()
    End Sub

    Private Sub PD_thongke_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PD_thongke.PrintPage
        If rb_khachhang.Checked Then
            ' Title at y=40 and the name at y=100 for a customer, y=120 for a project; the date
            ' line sits at y=80 for every mode.
            e.Graphics.DrawString("THỐNG KÊ TỔNG SỐ LIỆU THEO KHÁCH HÀNG", New Font("Arial", 12, FontStyle.Bold), Brushes.Black, 120, 40)
            e.Graphics.DrawString("Khách hàng:                  " & TenKH, New Font("Arial", 12, FontStyle.Italic), Brushes.Black, 100, 100)
        End If
        If RB_congtrinh.Checked Then
            e.Graphics.DrawString("THỐNG KÊ TỔNG SỐ LIỆU THEO CÔNG TRÌNH", New Font("Arial", 12, FontStyle.Bold), Brushes.Black, 120, 40)
            e.Graphics.DrawString("Công trình:                  " & TenCT, New Font("Arial", 12, FontStyle.Italic), Brushes.Black, 100, 120)
        End If
        If RB_tatca.Checked Then
            ' tat ca
            e.Graphics.DrawString("THỐNG KÊ TỔNG SỐ LIỆU TẤT CẢ CÁC KHÁCH HÀNG", New Font("Arial", 12, FontStyle.Bold), Brushes.Black, 80, 40)
        End If

        ' NgayD/NgayC come from the last date change or Xem click.
        e.Graphics.DrawString("Từ ngày: " & NgayD & "   đến ngày:  " & NgayC, New Font("Arial", 12, FontStyle.Italic), Brushes.Black, 100, 80)
        'In ket qua
        e.Graphics.DrawString("Tổng cốt liệu 1 (Kg):        " & Str(tab_tong.Rows(0).Item("cl1")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 170)
        e.Graphics.DrawString("Tổng cốt liệu 2 (Kg):        " & Str(tab_tong.Rows(0).Item("cl2")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 190)
        e.Graphics.DrawString("Tổng cốt liệu 3 (Kg):        " & Str(tab_tong.Rows(0).Item("cl3")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 210)
        e.Graphics.DrawString("Tổng cốt liệu 4 (Kg):        " & Str(tab_tong.Rows(0).Item("cl4")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 230)
        e.Graphics.DrawString("Tổng cốt liệu 5 (Kg):        " & Str(tab_tong.Rows(0).Item("cl5")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 250)
        e.Graphics.DrawString("Tổng nhựa (Kg):              " & Str(tab_tong.Rows(0).Item("nh")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 270)
        e.Graphics.DrawString("Tổng phụ gia (Kg):           " & Str(tab_tong.Rows(0).Item("fg")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 290)
        e.Graphics.DrawString("Tổng SBS (Kg):                " & Str(tab_tong.Rows(0).Item("sb")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 310)
        e.Graphics.DrawString("Tổng các thành phần (Kg):    " & Str(tab_tong.Rows(0).Item("sk")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 340)
        ' Focus returns to this form after printing.
        Me.Activate()
    End Sub

    ''' <summary>
    ''' The three handlers enable only the combo box that the chosen mode filters on.
    ''' </summary>
    Private Sub RB_tatca_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_tatca.CheckedChanged
        If RB_tatca.Checked Then
            CB_khachhang.Enabled = False
            CB_congtrinh.Enabled = False
        End If
    End Sub

    Private Sub rb_khachhang_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb_khachhang.CheckedChanged
        If rb_khachhang.Checked Then
            CB_khachhang.Enabled = True
            CB_congtrinh.Enabled = False
        End If
    End Sub

    Private Sub RB_congtrinh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_congtrinh.CheckedChanged
        If RB_congtrinh.Checked Then
            CB_khachhang.Enabled = False
            CB_congtrinh.Enabled = True
        End If
    End Sub

    Private Sub DTP2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP2.ValueChanged
        ' The shown sums belong to the old dates, so printing waits for the next Xem.
        BT_in.Enabled = False
        NgayDau = Trim(DTP1.Text)
        NgayCuoi = Trim(DTP2.Text)
        NgayD = NgayDau
        NgayC = NgayCuoi
        NgayDau = Mid(NgayDau, 7, 4) + Mid(NgayDau, 4, 2) + Mid(NgayDau, 1, 2)
        NgayCuoi = Mid(NgayCuoi, 7, 4) + Mid(NgayCuoi, 4, 2) + Mid(NgayCuoi, 1, 2)
        ' The YYYYMMDD strings compare as text, which orders them by date because both have eight
        ' digits.
        If NgayDau > NgayCuoi Then
            MsgBox("Chọn ngày sai, ngày đầu không thể lớn hơn ngày cuối !", MsgBoxStyle.Information, "Thông báo")
        Else
            ' The list tables are emptied first because KhoiTaoDanhsach's Fill adds to existing
            ' rows.
            ds.Clear()
            KhoiTaoDanhsach()
        End If
    End Sub

    ''' <summary>
    ''' Only the date strings are updated here, and printing waits for the next Xem. The customer
    ''' and project lists are reloaded only when the end date changes.
    ''' </summary>
    Private Sub DTP1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTP1.ValueChanged
        BT_in.Enabled = False
        NgayDau = Trim(DTP1.Text)
        NgayCuoi = Trim(DTP2.Text)
        NgayD = NgayDau
        NgayC = NgayCuoi
        NgayDau = Mid(NgayDau, 7, 4) + Mid(NgayDau, 4, 2) + Mid(NgayDau, 1, 2)
        NgayCuoi = Mid(NgayCuoi, 7, 4) + Mid(NgayCuoi, 4, 2) + Mid(NgayCuoi, 1, 2)
    End Sub

End Class

''' <summary>
''' Shows and prints one day's summed material weights from the LuuXe table, for the whole day, one
''' customer, or one construction site. On load and on each date change, KhoiTaoDanhsach fills ds
''' with the day's customer and site names for the two combo boxes. BT_xem then runs a sum query and
''' a detail query into dslx, shows the sums in labels, and enables printing when detail rows exist.
''' PD_thongke_PrintPage draws the same sums from tab_tong. The date travels in Ngay as yyyyMMdd
''' text, and landau keeps the combos bound on first load even when the day has no data.
''' </summary>
Public Class frm_tongngay
    Private dbAdaptr As New OleDb.OleDbDataAdapter
    Private ds As New DataSet
    Private dslx As New DataSet
    Private SQLStr, StrTong As String
    Private cmd As OleDb.OleDbCommand
    Private tab_luuxe, tab_khachhang, tab_congtrinh, tab_tong As DataTable
    Private Ngay, TenKH, TenCT As String
    Private dv_khachhang, dv_congtrinh As DataView
    Private dr As DataRow
    ''' <summary>
    ''' Stays True until the user clicks the customer combo or changes the date. While it is True,
    ''' an empty day still binds the combos instead of hiding the panel.
    ''' </summary>
    Private landau As Boolean = True

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub frm_tongngay_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TenKH = TS.KhachHang
        TenCT = TS.CongTrinh
        DTP.CustomFormat = "dd/MM/yyyy"
        Ngay = DTP.Text
        ' The custom format set just above makes DTP.Text dd/MM/yyyy. Characters 7-10, 4-5 and 1-2
        ' give year, month and day, and joining them as yyyyMMdd lets Val turn the date into one
        ' number. The queries apply the same rearrangement to the stored Ngay column so rows match
        ' by day.
        Ngay = Mid(Ngay, 7, 4) & Mid(Ngay, 4, 2) & Mid(Ngay, 1, 2)
        KhoiTaoDanhsach()
        RB_tatca.Checked = True
    End Sub

    Private Sub KhoiTaoDanhsach()
        ' KHACH HANG
        SQLStr = "Select TenKhachHang From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "' Group By TenKhachHang Order By TenKhachHang"
        ' Grouping by TenKhachHang lists each customer of the selected day once, in sorted order.
        ' The mapping renames the adapter's default result table "Table" to KHang, so the rows
        ' land in ds under that name.
        dbAdaptr.TableMappings.Add("Table", "KHang")   'Gan ten cho table
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)        'Khoi tao doi tuong cmd
        cmd.CommandType = CommandType.Text              'Khoi tao kieu cmd
        dbAdaptr.SelectCommand = cmd                    'Gan cmd cho select cua dataadapter
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()

        ' CONG TRINH
        SQLStr = "Select TenCongTrinh From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "' Group By TenCongTrinh Order By TenCongTrinh"
        ' Same steps for site names, filled into the same ds as a second table, CTrinh.
        dbAdaptr.TableMappings.Add("Table", "CTrinh")   'Gan ten cho table
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)        'Khoi tao doi tuong cmd
        cmd.CommandType = CommandType.Text              'Khoi tao kieu cmd
        dbAdaptr.SelectCommand = cmd                    'Gan cmd cho select cua dataadapter
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()

        tab_khachhang = ds.Tables.Item("KHang")
        tab_congtrinh = ds.Tables.Item("CTrinh")

        ' Only the customer list is tested. While landau is still True, an empty day falls through
        ' to the binding branch, so the combos are set up on first load. Later, an empty day
        ' clears the shown results, disables printing and hides the panel, and the combos stay
        ' bound to the now empty views.
        If tab_khachhang.Rows.Count = 0 And Not landau Then
            dslx.Clear()
            BT_in.Enabled = False
            Panel.Visible = False
        Else
            ' DU LIEU KHACH HANG
            dv_khachhang = ds.Tables("KHang").DefaultView
            With CB_khachhang
                .DataSource = dv_khachhang
                .DisplayMember = "TenKhachHang"
                ' Setting Text after binding puts back the name kept in TenKH, which starts from
                ' TS.KhachHang and later holds the name last used by Xem.
                .Text = TenKH
            End With
            ' DU LIEU CONG TRINH
            dv_congtrinh = ds.Tables("CTrinh").DefaultView
            With CB_congtrinh
                .DataSource = dv_congtrinh
                .DisplayMember = "TenCongTrinh"
                .Text = TenCT
            End With
        End If
    End Sub

    Private Sub BT_xem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_xem.Click
        ' Xu ly ngay
        Ngay = DTP.Text
        Ngay = Mid(Ngay, 7, 4) & Mid(Ngay, 4, 2) & Mid(Ngay, 1, 2)
        ' Trim removes surrounding spaces from the combo text before it is used as an exact name
        ' match.
        TenKH = Trim(CB_khachhang.Text)
        TenCT = Trim(CB_congtrinh.Text)

        ' Xu ly du lieu
        If RB_tatca.Checked = True Then
            StrTong = "Select sum(KhoiLuongXe) as sk,sum(CotLieu1) as cl1,sum(CotLieu2) as cl2,sum(CotLieu3) as cl3,sum(CotLieu4) as cl4,sum(CotLieu5) as cl5,sum(Nhua) as nh,sum(PhuGia) as fg,sum(SBS) as sb From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "'"
            SQLStr = "Select CotLieu1 ,CotLieu2,CotLieu3,CotLieu4,CotLieu5,Nhua,PhuGia,SBS From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "'"
        End If
        If rb_khachhang.Checked = True Then
            StrTong = "Select sum(KhoiLuongXe) as sk,sum(CotLieu1) as cl1,sum(CotLieu2) as cl2,sum(CotLieu3) as cl3,sum(CotLieu4) as cl4,sum(CotLieu5) as cl5,sum(Nhua) as nh,sum(PhuGia) as fg,sum(SBS) as sb From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "' AND TenKhachHang=?"
            SQLStr = "Select CotLieu1 ,CotLieu2,CotLieu3,CotLieu4,CotLieu5,Nhua,PhuGia,SBS From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "'  AND TenKhachHang=?"
        End If
        If RB_congtrinh.Checked = True Then
            StrTong = "Select sum(KhoiLuongXe) as sk,sum(CotLieu1) as cl1,sum(CotLieu2) as cl2,sum(CotLieu3) as cl3,sum(CotLieu4) as cl4,sum(CotLieu5) as cl5,sum(Nhua) as nh,sum(PhuGia) as fg,sum(SBS) as sb From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "' AND TenCongTrinh=?"
            SQLStr = "Select CotLieu1 ,CotLieu2,CotLieu3,CotLieu4,CotLieu5,Nhua,PhuGia,SBS From LuuXe Where VAL(Mid(Trim(Ngay),7,4) & Mid(Trim(Ngay),4,2) & Mid(Trim(Ngay),1,2))='" & Val(Ngay) & "'  AND TenCongTrinh=?"
        End If

        ' Clearing dslx stops both Fills from adding to rows left by a previous Xem; the Tong and
        ' LuuXe tables themselves stay in the set.
        dslx.Clear()
        dbAdaptr.TableMappings.Add("Table", "Tong")   'Gan ten cho table
        cmd = New OleDb.OleDbCommand(StrTong, Cn)        'Khoi tao doi tuong cmd
        ' OleDb binds ? placeholders by position, not by name, so one value is added, and only in
        ' the mode whose query has a placeholder. Each query gets a new command, so the same
        ' parameter is added again at the second query.
        If rb_khachhang.Checked = True Then cmd.Parameters.AddWithValue("@TenKhachHang", TenKH)
        If RB_congtrinh.Checked = True Then cmd.Parameters.AddWithValue("@TenCongTrinh", TenCT)
        cmd.CommandType = CommandType.Text              'Khoi tao kieu cmd
        dbAdaptr.SelectCommand = cmd                    'Gan cmd cho select cua dataadapter
        dbAdaptr.Fill(dslx)
        dbAdaptr.Dispose()
        cmd.Cancel()

        dbAdaptr.TableMappings.Add("Table", "LuuXe")   'Gan ten cho table
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)        'Khoi tao doi tuong cmd
        If rb_khachhang.Checked = True Then cmd.Parameters.AddWithValue("@TenKhachHang", TenKH)
        If RB_congtrinh.Checked = True Then cmd.Parameters.AddWithValue("@TenCongTrinh", TenCT)
        cmd.CommandType = CommandType.Text              'Khoi tao kieu cmd
        dbAdaptr.SelectCommand = cmd                    'Gan cmd cho select cua dataadapter
        dbAdaptr.Fill(dslx)
        dbAdaptr.Dispose()
        cmd.Cancel()
        ' The date label is taken from the picker at the moment of Xem, so it matches the sums
        ' shown below it.
        LB_ngay.Text = DTP.Text
        tab_tong = dslx.Tables.Item("Tong")
        tab_luuxe = dslx.Tables.Item("LuuXe")

        ' The detail table decides whether the day has data, because a SUM query without GROUP BY
        ' still returns one row even when nothing matches.
        If tab_luuxe.Rows.Count = 0 Then
            dslx.Clear()
            BT_in.Enabled = False
            Panel.Visible = False
            MsgBox("Không có số liệu lưu trữ !", MsgBoxStyle.Information, "Thông báo")
        Else
            BT_in.Enabled = True
            Panel.Visible = True

            LB_CT.Visible = False
            LB_KH.Visible = False

            LB_khachhang.Text = ""
            LB_congtrinh.Text = ""

            If rb_khachhang.Checked = True Then
                LB_KH.Visible = True
                LB_khachhang.Text = TenKH
            End If
            If RB_congtrinh.Checked = True Then
                LB_CT.Visible = True
                LB_congtrinh.Text = TenCT
            End If

            ' Row 0 is the single sum row, and each value is converted implicitly to label text.
            ' The nh column (Nhua) is shown in LB_nuoc.
            LB_cl1.Text = tab_tong.Rows(0)("cl1")
            LB_cl2.Text = tab_tong.Rows(0)("cl2")
            LB_cl3.Text = tab_tong.Rows(0)("cl3")
            LB_cl4.Text = tab_tong.Rows(0)("cl4")
            LB_cl5.Text = tab_tong.Rows(0)("cl5")
            LB_nuoc.Text = tab_tong.Rows(0)("nh")
            LB_fg.Text = tab_tong.Rows(0)("fg")
            LB_sbs.Text = tab_tong.Rows(0)("sb")
            LB_tong.Text = tab_tong.Rows(0)("sk")
        End If
    End Sub

    Private Sub CB_khachhang_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_khachhang.Click
        ' Marks that the user has interacted, so a later empty day hides the panel instead of
        ' rebinding the combos.
        landau = False
    End Sub

    Private Sub BT_thoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_thoat.Click
        dslx.Clear()
        ds.Clear()

        KhoiTao = True
        Me.Close()
    End Sub

    Private Sub BT_in_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_in.Click
        ' Print raises PrintPage once per page, and the handler never sets HasMorePages, so one
        ' page is printed.
        PD_thongke.Print()
    End Sub

    Private Sub PD_thongke_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PD_thongke.PrintPage
        ' The mode and the date are read when printing happens, but the sums, TenKH and TenCT come
        ' from the last Xem. Printing is enabled only after a Xem that found rows, and a new date
        ' disables it again.
        If rb_khachhang.Checked = True Then
            ' The heading and name line depend on the mode. The customer line sits at y 100 and
            ' the site line at y 120, both below the date line at y 80.
            e.Graphics.DrawString("THỐNG KÊ TỔNG SỐ LIỆU THEO KHÁCH HÀNG TRONG NGÀY", New Font("Arial", 12, FontStyle.Bold), Brushes.Black, 120, 40)
            e.Graphics.DrawString("Khách hàng:                  " & TenKH, New Font("Arial", 12, FontStyle.Italic), Brushes.Black, 100, 100)
        End If
        If RB_congtrinh.Checked = True Then
            e.Graphics.DrawString("THỐNG KÊ TỔNG SỐ LIỆU THEO CÔNG TRÌNH TRONG NGÀY", New Font("Arial", 12, FontStyle.Bold), Brushes.Black, 120, 40)
            e.Graphics.DrawString("Công trình:                  " & TenCT, New Font("Arial", 12, FontStyle.Italic), Brushes.Black, 100, 120)
        End If
        If RB_tatca.Checked = True Then
            e.Graphics.DrawString("THỐNG KÊ TỔNG SỐ LIỆU TẤT CẢ CÁC KHÁCH HÀNG TRONG NGÀY", New Font("Arial", 12, FontStyle.Bold), Brushes.Black, 80, 40)
        End If
        e.Graphics.DrawString("Ngày:                        " & DTP.Text, New Font("Arial", 12, FontStyle.Italic), Brushes.Black, 100, 80)
        ' Str puts a leading space before a non-negative number, which pads the value after its
        ' label. The component lines run every 20 units from y 170 to 310, and the total sits 30
        ' lower, at 340.
        e.Graphics.DrawString("Tổng cốt liệu 1 (Kg):        " & Str(tab_tong.Rows(0)("cl1")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 170)
        e.Graphics.DrawString("Tổng cốt liệu 2 (Kg):        " & Str(tab_tong.Rows(0)("cl2")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 190)
        e.Graphics.DrawString("Tổng cốt liệu 3 (Kg):        " & Str(tab_tong.Rows(0)("cl3")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 210)
        e.Graphics.DrawString("Tổng cốt liệu 4 (Kg):        " & Str(tab_tong.Rows(0)("cl4")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 230)
        e.Graphics.DrawString("Tổng cốt liệu 5 (Kg):        " & Str(tab_tong.Rows(0)("cl5")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 250)
        e.Graphics.DrawString("Tổng nhựa (Kg):              " & Str(tab_tong.Rows(0)("nh")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 270)
        e.Graphics.DrawString("Tổng phụ gia (Kg):           " & Str(tab_tong.Rows(0)("fg")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 290)
        e.Graphics.DrawString("Tổng SBS (Kg):                " & Str(tab_tong.Rows(0)("sb")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 310)
        e.Graphics.DrawString("Tổng các thành phần (Kg):    " & Str(tab_tong.Rows(0)("sk")), New Font("Arial", 12, FontStyle.Regular), Brushes.Black, 100, 340)
        ' Brings this form back to the front once the page has been drawn.
        Activate()
    End Sub

    Private Sub RB_tatca_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_tatca.CheckedChanged
        ' CheckedChanged also fires when a button is unchecked, so each handler acts only when its
        ' own button becomes checked. Together the three handlers leave only the chosen mode's
        ' combo enabled.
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

    Private Sub DTP_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DTP.ValueChanged
        ' A date change counts as interaction, so an empty day now hides the panel.
        landau = False
        ' The shown sums belong to the old date, so printing waits for the next Xem.
        BT_in.Enabled = False
        Ngay = DTP.Text
        Ngay = Mid(Ngay, 7, 4) & Mid(Ngay, 4, 2) & Mid(Ngay, 1, 2)
        ' Clearing ds makes KhoiTaoDanhsach refill both name tables for the new date instead of
        ' adding to the old lists.
        ds.Clear()
        KhoiTaoDanhsach()
    End Sub
End Class

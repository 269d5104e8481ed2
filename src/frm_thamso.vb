' Lets the user edit batch settings and pick a customer, site and vehicle, then saves the choices
' to the database. On load, KhoiTaoDanhSach fills three combo boxes from lookup tables, and the
' current TS values are copied into the text boxes. The ticket count and exported volume are set
' aside at the same time. The accept button validates the inputs and writes them back into TS. It
' then finds or creates the CongTrinh_KhachHang row for the chosen customer and site pair and
' updates ThamSo. Adding a vehicle opens frm_them and reloads the lists while keeping the current
' selections.
Imports System.Data.OleDb
Public Class frm_thamso
    Inherits System.Windows.Forms.Form
    Private dbAdaptr As New OleDbDataAdapter
    Private ds As New DataSet
    Private SQLStr As String
    Private cmd As OleDbCommand

    ''' <summary>
    ''' Filled by KhoiTaoDanhSach; tab_CTKH is the table scanned on accept to find an existing
    ''' customer and site pair.
    ''' </summary>
    Private tab_khachhang As DataTable, tab_congtrinh As DataTable, tab_soxe As DataTable, tab_CTKH As DataTable
    Private dr As DataRow
    Private dv_khachhang As DataView, dv_soxe As DataView, dv_congtrinh As DataView
    Private landau As Boolean
    ''' <summary>
    ''' Snapshot of TS.SoPhieu and TS.KhoiLuongDaXuat taken at load, so each accept starts from the
    ''' same values even after several attempts.
    ''' </summary>
    Private luusophieu As Integer, luusokhoi As Double

    Private Sub frm_thamso_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Cn.State = ConnectionState.Closed Then Cn.Open()
        landau = True
        KhoiTaoDanhSach(TS.KhachHang, TS.CongTrinh, TS.SoXe)
        ' Str puts a leading space before non-negative numbers, so Trim removes it; Str writes a
        ' "." decimal point, which Val reads back the same way, e.g. 1.5 shows as "1.5".
        TB_sokhoi.Text = Trim(Str(TS.KhoiLuongMe))
        TB_some.Text = Trim(Str(TS.SoMeDinhMuc))
        txt_sokhoidat.Text = Trim(Str(TS.KhoiLuongDat))
        txt_tgxa.Text = Trim(Str(TS.ThoiGianXa))
        txt_tgtron.Text = Trim(Str(TS.ThoiGianTron))
        luusophieu = TS.SoPhieu
        luusokhoi = TS.KhoiLuongDaXuat
        TB_sokhoi.Select()
    End Sub

    ''' <summary>
    ''' Loads four tables into ds, binds the combo boxes to their default views, and then preselects
    ''' each box by the display text passed in.
    ''' </summary>
    Private Sub KhoiTaoDanhSach(ByVal KH As String, ByVal CT As String, ByVal SX As String)
        '---------------------------------
        SQLStr = "Select * from BienSoXe"
        dbAdaptr.TableMappings.Add("Table", "BienSoXe")
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        ' The mapped name is the name later read back with ds.Tables, so the mapping and lookup
        ' strings must stay in step.
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()
        '---------------------------------
        SQLStr = "Select * from KhachHang Order By MaKhachHang"
        dbAdaptr.TableMappings.Add("Table", "KhachHang")
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()
        '-------------------
        SQLStr = "Select * from CongTrinh Order by MaCongTrinh"
        dbAdaptr.TableMappings.Add("Table", "CongTrinh")
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()
        '---------------------------------
        SQLStr = "Select * from CongTrinh_KhachHang Order by Ma_CT_KH"
        dbAdaptr.TableMappings.Add("Table", "CT_KH")
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()
        '------------------------------------------------------------------------------
        tab_khachhang = ds.Tables("KhachHang")
        tab_congtrinh = ds.Tables("CongTrinh")
        tab_soxe = ds.Tables("BienSoXe")
        tab_CTKH = ds.Tables("CT_KH")
        '---------------cong trinh-------------------------
        dv_congtrinh = ds.Tables("CongTrinh").DefaultView
        With CB_congtrinh
            .DataSource = dv_congtrinh
            .ValueMember = "MaCongTrinh"
            .DisplayMember = "TenCongTrinh"
            .Text = CT
        End With
        '----------------khach hang----------------------------
        dv_khachhang = ds.Tables("KhachHang").DefaultView
        With CB_khachhang
            .DataSource = dv_khachhang
            .ValueMember = "MaKhachHang"
            .DisplayMember = "TenKhachHang"
            .Text = KH
        End With
        '---------Bien so xe--------------------
        dv_soxe = ds.Tables("BienSoXe").DefaultView
        With CB_soxe
            .DataSource = dv_soxe
            .ValueMember = "MaSoXe"
            .DisplayMember = "SoXe"
            .Text = SX
        End With
    End Sub

    ''' <summary>
    ''' Closes without writing anything to TS or the database.
    ''' </summary>
    Private Sub BT_boqua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_boqua.Click
        KhoiTao = True
        Me.Close()
    End Sub

    Private Sub BT_chon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_chon.Click
        'Luu dau: trong truong hop thay doi tham so dieu khien thi phieu dang van hanh phai giu nguyen gia tri
        ' thay o day doi gia tri dau trong truong hop thay doi tham so dieu khien nhieu lan
        TS.SoPhieu = luusophieu
        TS.KhoiLuongDaXuat = luusokhoi
        '----------------------Kiem tra du lieu ----------------------
        If TB_sokhoi.Text = "" Or Val(TB_sokhoi.Text) <= 0 Or Val(TB_sokhoi.Text) > 1800 Then
            MsgBox("Nhập sai khối lượng mẻ", MsgBoxStyle.Information, "Thông báo")
            TB_sokhoi.Select()
            Exit Sub
        End If

        If TB_some.Text = "" Or Val(TB_some.Text) < 1 Or Val(TB_some.Text) > 99 Then
            MsgBox("Nhập sai số mẻ (1->99)", MsgBoxStyle.Information, "Thông báo")
            TB_some.Select()
            Exit Sub
        End If

        If CB_khachhang.Text = "" Then
            MsgBox("Chưa chọn tên khách hàng", MsgBoxStyle.Information, "Thông báo")
            CB_khachhang.Select()
            Exit Sub
        End If

        If txt_tgtron.Text = "" Or Val(txt_tgtron.Text) < 15 Or Val(txt_tgtron.Text) > 120 Then
            MsgBox("Nhập sai thời gian trộn (15-120s)", MsgBoxStyle.Information, "Thông báo")
            txt_tgtron.Select()
            Exit Sub
        End If

        ' Written into TS only after all checks pass, so a rejected input leaves these fields
        ' unchanged.
        TS.SoXe = Trim(CB_soxe.Text)
        TS.KhoiLuongMe = Val(TB_sokhoi.Text)
        TS.SoMeDinhMuc = CInt(Val(TB_some.Text))
        TS.KhachHang = Trim(CB_khachhang.Text)
        TS.MaKhachHang = CB_khachhang.SelectedValue
        TS.CongTrinh = Trim(CB_congtrinh.Text)
        TS.MaCongTrinh = CB_congtrinh.SelectedValue
        TS.KhoiLuongDat = Val(txt_sokhoidat.Text)
        TS.ThoiGianXa = CInt(Val(txt_tgxa.Text))
        TS.ThoiGianTron = CInt(Val(txt_tgtron.Text))
        Dim Tontai As Boolean = False
        ' Matches on the customer and site names, not codes; the first matching row wins, and its
        ' stored counters replace the restored ones.
        For Each dr In tab_CTKH.Rows
            If TS.KhachHang = dr.Item("TenKhachHang") And TS.CongTrinh = dr.Item("TenCongTrinh") Then
                MaCTKH = dr.Item("Ma_CT_KH")
                Tontai = True
                TS.SoPhieu = dr.Item("SoPhieu")
                TS.KhoiLuongDaXuat = dr.Item("KhoiLuongDaXuat")
                ' When the box is ticked, the pair's ticket count and exported volume start again
                ' from zero.
                If Check_phieu.Checked = True Then
                    TS.SoPhieu = 0
                    TS.KhoiLuongDaXuat = 0
                End If
                ' Both sides of the key comparison are formatted with str, so the match is done as
                ' text, e.g. key 5 becomes " 5" on both sides.
                SQLStr = "Update CongTrinh_KhachHang Set KhoiLuongDaXuat='" & TS.KhoiLuongDaXuat & "',KhoiLuongDat='" & TS.KhoiLuongDat & "',SoPhieu='" & TS.SoPhieu & "' Where str(Ma_CT_KH)='" & Str(MaCTKH) & "'"
                cmd = New OleDbCommand(SQLStr, Cn)
                cmd.ExecuteNonQuery()
                Exit For
            End If
        Next
        If Tontai = False Then
            Dim Bien_ma_ctkh As Integer
            ' The query sorts by Ma_CT_KH, so the last row holds the largest key; keys 1, 2, 5
            ' give a new key of 6, and an empty table gives 1.
            If tab_CTKH.Rows.Count = 0 Then
                Bien_ma_ctkh = 1
            Else
                Bien_ma_ctkh = tab_CTKH.Rows(tab_CTKH.Rows.Count - 1).Item("Ma_CT_KH")
                Bien_ma_ctkh = Bien_ma_ctkh + 1
            End If
            MaCTKH = Bien_ma_ctkh
            TS.SoPhieu = 0
            TS.KhoiLuongDaXuat = 0
            ' OleDb matches "?" placeholders by position, so the site name must be added before
            ' the customer name.
            SQLStr = "Insert into CongTrinh_KhachHang(Ma_CT_KH,MaCongTrinh,TenCongTrinh,MaKhachHang,TenKhachHang,KhoiLuongDaXuat,KhoiLuongDat,SoPhieu) values ('" & MaCTKH & "','" & TS.MaCongTrinh & "',?,'" & TS.MaKhachHang & "',?,'" & TS.KhoiLuongDaXuat & "','" & TS.KhoiLuongDat & "','" & TS.SoPhieu & "')"
            cmd = New OleDbCommand(SQLStr, Cn)
            cmd.Parameters.AddWithValue("@TenCongTrinh", Trim(TS.CongTrinh))
            cmd.Parameters.AddWithValue("@TenKhachHang", Trim(TS.KhachHang))
            cmd.ExecuteNonQuery()
        End If
        '-------------Ghi vao bang tham so
        SQLStr = "Update ThamSo Set KhoiLuongMe='" & TS.KhoiLuongMe & "',SoMeDinhMuc='" & TS.SoMeDinhMuc & "',ThoiGianXa='" & TS.ThoiGianXa & "',ThoiGianTron='" & TS.ThoiGianTron & "',SoXe=?,Ma_CT_KH='" & MaCTKH & "'"
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.Parameters.AddWithValue("@SoXe", Trim(TS.SoXe))
        cmd.ExecuteNonQuery()
        '---------------------------------------------------------
        TS_Next = TS
        KhoiTao = True
        ' Empties the loaded tables so the next load of this form fills them again.
        ds.Clear()
        Me.Close()
    End Sub

    Private Sub BT_themSX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_themSX.Click
        Dim f As New frm_them
        f.ShowDialog()
        ' The current texts are saved before the reload, so the selections can be restored by name
        ' after frm_them may have added rows.
        Dim SX As String, KH As String, CT As String
        SX = CB_soxe.Text
        KH = CB_khachhang.Text
        CT = CB_congtrinh.Text
        ds.Clear()
        KhoiTaoDanhSach(KH, CT, SX)
    End Sub
End Class

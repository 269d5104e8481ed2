' Lets the operator choose or edit a mix recipe (Mac) and set the batch values for the next truck,
' then stores them and sends them to the PLC. Load opens the shared connection Cn and fills the
' customer, job-site and truck lists into ds. It fills the recipe grid from ds1 and copies the
' next truck's values from TS_Next into the boxes. The grid feeds the recipe boxes; BT_them saves
' a new or edited recipe and reloads the grid. BT_chon copies the selected recipe into MC_Next,
' checks the batch inputs and writes them to TS_Next and to the ThamSo and CongTrinh_KhachHang
' tables. It then sends one packed parameter string to the PLC and sets a bit in a PLC word before
' closing.
Option Explicit On 
Imports System.Data.OleDb

Public Class frm_Mac_ThamSo_Next

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' One adapter serves every query in the form. Before each Fill a table mapping names the table
    ''' the rows go into, and the adapter is disposed after each use.
    ''' </summary>
    Dim dbAdaptr As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' ds holds the truck, customer, job-site and customer/job-site tables, and ds1 holds only the
    ''' Mac recipes, so each can be cleared and refilled on its own.
    ''' </summary>
    Dim ds, ds1 As New DataSet
    Dim SQLStr As String
    ''' <summary>
    ''' Shared command. Load sets it from Cn, and KhoiTaoDanhSach and BT_chon_Click replace it.
    ''' KhoitaoDanhsach1 and BT_them_Click reuse whichever one was set last, always on Cn.
    ''' </summary>
    Dim cmd As OleDbCommand
    Dim tab_khachhang, tab_congtrinh, tab_soxe, tab_CTKH As DataTable
    Dim dr As DataRow
    Dim dv_khachhang, dv_soxe, dv_congtrinh As DataView
    Dim landau As Boolean
    ''' <summary>
    ''' Ticket number and delivered mass as they were at load. BT_chon_Click puts them back into
    ''' TS_Next at the start of each attempt.
    ''' </summary>
    Dim luusophieu As Integer
    Dim luusokhoi As Double
    Dim tab_mac As DataTable
    ''' <summary>
    ''' Recipe name that KhoitaoDanhsach1 selects in the grid. It is set from TS_Next at load and
    ''' from the name box after a save.
    ''' </summary>
    Dim TenMC As String

    Private Sub frm_Mac_ThamSo_Next_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Cn is not created by this form, so it is opened only if it is closed.
        If Cn.State = ConnectionState.Closed Then Cn.Open()
        landau = True
        ' The saved customer, job site and truck become the combo texts, so the previous choice
        ' shows first.
        KhoiTaoDanhSach(TS_Next.KhachHang, TS_Next.CongTrinh, TS_Next.SoXe)
        ' Str puts a space before a positive number, and Trim removes it.
        TB_sokhoi.Text = Trim(Str(TS_Next.KhoiLuongMe))
        TB_some.Text = Trim(Str(TS_Next.SoMeDinhMuc))
        txt_sokhoidat.Text = Trim(Str(TS_Next.KhoiLuongDat))
        txt_tgxa.Text = Trim(Str(TS_Next.ThoiGianXa))
        txt_tgtron.Text = Trim(Str(TS_Next.ThoiGianTron))
        luusophieu = TS_Next.SoPhieu
        luusokhoi = TS_Next.KhoiLuongDaXuat
        TB_sokhoi.Select()
        TenMC = TS_Next.TenMac
        ' The Mac query in KhoitaoDanhsach1 reuses cmd, so cmd is set to a command on Cn before
        ' that call.
        cmd = Cn.CreateCommand
        ' False keeps the grid on the row named TenMC rather than on the last row.
        KhoitaoDanhsach1(False)
        ' Edit mode is the start state. Setting Checked raises CheckedChanged only if the value
        ' changes, so the name box is also disabled here directly.
        RB_suamac.Checked = True
        TB_tenmac.Enabled = False
    End Sub
    ''' <summary>
    ''' Loads four tables into ds, binds three combos to their default views and sets each combo's
    ''' text to the given name. It is called at load, and again after a truck is added, once ds has
    ''' been cleared so that rows are not added twice.
    ''' </summary>
    Private Sub KhoiTaoDanhSach(ByVal KH As String, ByVal CT As String, ByVal SX As String)
        'Lay ten khach hang tu he CSDL
        SQLStr = "Select * from BienSoXe"
        ' Fill names its result "Table", and this mapping stores the rows under BienSoXe instead.
        ' Each later query adds its own mapping the same way.
        dbAdaptr.TableMappings.Add("Table", "BienSoXe")
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text

        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()

        SQLStr = "Select * from KhachHang Order By MaKhachHang"
        dbAdaptr.TableMappings.Add("Table", "KhachHang")
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()
        ' Lay ten cong trinh
        SQLStr = "Select * from CongTrinh Order by MaCongTrinh"
        dbAdaptr.TableMappings.Add("Table", "CongTrinh")

        cmd = New OleDb.OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()

        SQLStr = "Select * from CongTrinh_KhachHang Order by Ma_CT_KH"
        ' The customer/job-site pairs are not bound to a control. BT_chon_Click searches tab_CTKH
        ' for the chosen pair and for the next free code.
        dbAdaptr.TableMappings.Add("Table", "CT_KH")

        cmd = New OleDb.OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()
        '***************************************************************************************************
        tab_khachhang = ds.Tables("KhachHang")
        tab_congtrinh = ds.Tables("CongTrinh")
        tab_soxe = ds.Tables("BienSoXe")
        tab_CTKH = ds.Tables("CT_KH")

        ' Text is set after DataSource and the members, since binding selects the first row. The
        ' text then picks the row with that display name.
        dv_congtrinh = ds.Tables("CongTrinh").DefaultView
        With CB_congtrinh
            .DataSource = dv_congtrinh
            .ValueMember = "MaCongTrinh"
            .DisplayMember = "TenCongTrinh"
            .Text = CT
        End With
        dv_khachhang = ds.Tables("KhachHang").DefaultView
        With CB_khachhang
            .DataSource = dv_khachhang
            .ValueMember = "MaKhachHang"
            .DisplayMember = "TenKhachHang"
            .Text = KH
        End With
        dv_soxe = ds.Tables("BienSoXe").DefaultView
        With CB_soxe
            .DataSource = dv_soxe
            .ValueMember = "MaSoXe"
            .DisplayMember = "SoXe"
            .Text = SX
        End With
    End Sub
    ''' <summary>
    ''' Reloads the Mac table into ds1, binds it to DG_mac and moves the current row. With xoa it
    ''' goes to the last row. Otherwise it goes to the row whose trimmed TenMac equals TenMC, or to
    ''' the last row if none does. For rows A, B, C, TenMC B gives index 1 and an unknown name gives
    ''' 2. Callers clear ds1 first.
    ''' </summary>
    Private Sub KhoitaoDanhsach1(ByVal xoa As Boolean)
        Dim so As Integer
        Dim tonn As Boolean
        DG_mac.SetDataBinding(Nothing, "")
        SQLStr = "Select TenMac,Nhua,PhuGia,SBS,CotLieu1,CotLieu2,CotLieu3,CotLieu4,CotLieu5 from Mac"
        dbAdaptr.TableMappings.Add("Table", "Mac")
        cmd.CommandText = SQLStr
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds1)
        dbAdaptr.Dispose()
        cmd.Cancel()
        tab_mac = ds1.Tables("Mac")
        ' With no recipes the grid stays unbound and has no current row. The radio handler and
        ' BT_chon_Click check the row count for this case.
        If tab_mac.Rows.Count = 0 Then Exit Sub
        tonn = False
        so = 0
        ' so counts the rows before the match, which gives the match's zero-based index.
        For Each dr In tab_mac.Rows
            If Trim(TenMC) = Trim(dr("TenMac")) Then
                tonn = True
                Exit For
            End If
            so = so + 1
        Next
        If tonn = False Then
            so = tab_mac.Rows.Count - 1
        End If

        With DG_mac
            .SetDataBinding(ds1, "mac")
            .BackgroundColor = Color.Lavender
            .CaptionBackColor = Color.SlateBlue
            .CaptionForeColor = Color.LemonChiffon
            .ParentRowsBackColor = Color.Lavender
            .ParentRowsForeColor = Color.SlateBlue
            .CaptionText = "Danh sách mác"
            ' With no table styles the grid uses its default columns in the order of the SELECT,
            ' and the handlers below read columns 0 to 8 by that order.
            .TableStyles.Clear()
        End With
        If xoa = True Then
            DG_mac.CurrentRowIndex = tab_mac.Rows.Count - 1
        Else
            DG_mac.CurrentRowIndex = so
        End If
    End Sub

    ''' <summary>
    ''' Reloads the lists after the dialog closes so that new rows appear. The current combo texts
    ''' are saved first and handed back, so the choices survive the reload.
    ''' </summary>
    Private Sub BT_themSX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_themSX.Click
        Dim frm_them As New frm_them

        frm_them.ShowDialog()
        Dim SX As String = CB_soxe.Text
        Dim KH As String = CB_khachhang.Text
        Dim CT As String = CB_congtrinh.Text

        ' Clear empties the tables but keeps them in ds, so the refill does not repeat rows.
        ds.Clear()


        KhoiTaoDanhSach(KH, CT, SX)
    End Sub

    ''' <summary>
    ''' Saves the recipe in the boxes. It inserts a new row when RB_taomoi is checked, and otherwise
    ''' updates the row with that name. The name checks apply only to a new recipe; the mix checks
    ''' apply in both modes.
    ''' </summary>
    Private Sub BT_them_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_them.Click
        Dim Mac_new As Mac
        Dim cv As Double

        If RB_taomoi.Checked Then
            If TB_tenmac.Text = "" Then
                MsgBox("Chưa nhập tên mác", MsgBoxStyle.Information, "Thông báo")
                TB_tenmac.Select()
                Exit Sub
            End If
            ' The limit counts the trimmed name, so spaces around it are not counted.
            If Len(Trim(TB_tenmac.Text)) > 7 Then
                MsgBox("Tên mác tối đa là 7 ký tự", MsgBoxStyle.Information, "Thông báo")
                TB_tenmac.Select()
                Exit Sub
            End If
            ' Duplicates are found against the loaded grid table with both sides trimmed, not by a
            ' new query.
            For Each dr In tab_mac.Rows
                If Trim(TB_tenmac.Text) = Trim(dr("TenMac")) Then
                    MsgBox("Tên mác đã có trong lưu trữ, nhập tên mác khác", MsgBoxStyle.Information, "Thông báo")
                    TB_tenmac.Select()
                    Exit Sub
                End If
            Next
        End If
        ' SBS is left out of the sum. Nhua, PhuGia and the five CotLieu values must total exactly
        ' 1000; for example 55+5+300+250+200+150+40 gives 1000 and passes.
        cv = Val(TB_nhua.Text) + Val(TB_phugia.Text) + Val(TB_cl1.Text) + Val(TB_cl2.Text) + Val(TB_cl3.Text) + Val(TB_cl4.Text) + Val(TB_cl5.Text)
        If cv <> 1000 Then
            MsgBox("Tổng các thành phần phải bằng 1000 !", MsgBoxStyle.Information, "Thông báo")
            TB_nhua.Select()
            Exit Sub
        End If
        ' SBS has its own limit and must be below 10. It is kept to one decimal below, and
        ' GuiThamSo_Next sends it in tenths.
        If Val(TB_SBS.Text) >= 10 Then
            MsgBox("Định mức SBS không vượt quá từ 10 kg/tấn thảm", MsgBoxStyle.Information, "Thông báo")
            TB_SBS.Select()
            Exit Sub
        End If
        ' TenMC takes the saved name, so the reload selects the row just saved.
        TenMC = Trim(TB_tenmac.Text)
        Mac_new.TenMac = Trim(TB_tenmac.Text)
        ' PhuGia and the CotLieu values are rounded to whole numbers, while Nhua keeps its
        ' fraction.
        Mac_new.PhuGia = CInt(Val(TB_phugia.Text))
        Mac_new.Nhua = Val(TB_nhua.Text)
        Mac_new.SBS = Math.Round(Val(TB_SBS.Text), 1)
        Mac_new.CotLieu1 = CInt(Val(TB_cl1.Text))
        Mac_new.CotLieu2 = CInt(Val(TB_cl2.Text))
        Mac_new.CotLieu3 = CInt(Val(TB_cl3.Text))
        Mac_new.CotLieu4 = CInt(Val(TB_cl4.Text))
        Mac_new.CotLieu5 = CInt(Val(TB_cl5.Text))
        If RB_taomoi.Checked Then
            ' Only the name goes in as a parameter; the numbers are joined into the SQL as quoted
            ' text.
            SQLStr = "Insert into Mac(TenMac,Nhua,PhuGia,SBS,CotLieu1,CotLieu2,CotLieu3,CotLieu4,CotLieu5) values (?,'" & Mac_new.Nhua & "','" & Mac_new.PhuGia & "','" & Mac_new.SBS & "','" & Mac_new.CotLieu1 & "','" & Mac_new.CotLieu2 & "','" & Mac_new.CotLieu3 & "','" & Mac_new.CotLieu4 & "','" & Mac_new.CotLieu5 & "')"
            cmd.CommandText = SQLStr
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@TenMac", Mac_new.TenMac)
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
        End If
        ' In edit mode the name box is disabled, so the row is matched by the name of the selected
        ' grid row, trimmed on both sides.
        If RB_suamac.Checked Then
            SQLStr = "Update Mac Set " & _
                "Nhua='" & Mac_new.Nhua & _
                "',PhuGia='" & Mac_new.PhuGia & _
                "',SBS='" & Mac_new.SBS & _
                "',CotLieu1='" & Mac_new.CotLieu1 & _
                "',CotLieu2='" & Mac_new.CotLieu2 & _
                "',CotLieu3='" & Mac_new.CotLieu3 & _
                "',CotLieu4='" & Mac_new.CotLieu4 & _
                "',CotLieu5='" & Mac_new.CotLieu5 & "' Where trim(TenMac)=?"
            cmd.CommandText = SQLStr
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@TenMac", Mac_new.TenMac)
            cmd.ExecuteNonQuery()
            cmd.Parameters.Clear()
        End If
        ' Clearing ds1 before the reload keeps the grid from showing each recipe twice.
        ds1.Clear()
        KhoitaoDanhsach1(False)
    End Sub

    ''' <summary>
    ''' Copies the current grid row into the nine recipe boxes, in the column order of the Mac
    ''' query. It runs in either mode, so in create mode it also overwrites the name box.
    ''' </summary>
    Private Sub DG_mac_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DG_mac.CurrentCellChanged
        Dim dong As Integer = DG_mac.CurrentRowIndex

        TB_tenmac.Text = DG_mac(dong, 0)
        TB_nhua.Text = DG_mac(dong, 1)
        TB_phugia.Text = DG_mac(dong, 2)
        TB_SBS.Text = DG_mac(dong, 3)
        TB_cl1.Text = DG_mac(dong, 4)
        TB_cl2.Text = DG_mac(dong, 5)
        TB_cl3.Text = DG_mac(dong, 6)
        TB_cl4.Text = DG_mac(dong, 7)
        TB_cl5.Text = DG_mac(dong, 8)
    End Sub

    ''' <summary>
    ''' Switching to edit refills the boxes from the current row and locks the name, since the
    ''' update finds its row by that name. Leaving edit unlocks the name box.
    ''' </summary>
    Private Sub RB_suamac_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_suamac.CheckedChanged
        If RB_suamac.Checked Then
            ' With no stored recipes the grid has no row to show.
            If tab_mac.Rows.Count = 0 Then Exit Sub
            Dim dong As Integer = DG_mac.CurrentRowIndex
            TB_tenmac.Text = DG_mac(dong, 0)
            TB_nhua.Text = DG_mac(dong, 1)
            TB_phugia.Text = DG_mac(dong, 2)
            TB_SBS.Text = DG_mac(dong, 3)
            TB_cl1.Text = DG_mac(dong, 4)
            TB_cl2.Text = DG_mac(dong, 5)
            TB_cl3.Text = DG_mac(dong, 6)
            TB_cl4.Text = DG_mac(dong, 7)
            TB_cl5.Text = DG_mac(dong, 8)
            TB_tenmac.Enabled = False
        Else
            TB_tenmac.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Runs on both check and uncheck, so the name box is cleared whenever this button changes
    ''' state.
    ''' </summary>
    Private Sub RB_taomoi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_taomoi.CheckedChanged
        TB_tenmac.Text = ""
    End Sub

    ''' <summary>
    ''' Commits the selected recipe and the batch values for the next truck. The recipe is copied
    ''' into TS_Next and MC_Next before any check, so an attempt that stops on a bad input still
    ''' leaves them changed. The database writes come before the device check, so a failed send
    ''' leaves ThamSo and CongTrinh_KhachHang already updated. On success it sets XeNext and KhoiTao
    ''' and closes the form.
    ''' </summary>
    Private Sub BT_chon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_chon.Click
        ' With no recipe rows the grid has no current row, so nothing is done.
        If tab_mac.Rows.Count = 0 Then Exit Sub
        Dim dong As Integer = DG_mac.CurrentRowIndex
        TS_Next.TenMac = DG_mac(dong, 0)
        MC_Next.TenMac = DG_mac(dong, 0)
        MC_Next.Nhua = DG_mac(dong, 1)
        MC_Next.PhuGia = DG_mac(dong, 2)
        MC_Next.SBS = DG_mac(dong, 3)
        MC_Next.CotLieu1 = DG_mac(dong, 4)
        MC_Next.CotLieu2 = DG_mac(dong, 5)
        MC_Next.CotLieu3 = DG_mac(dong, 6)
        MC_Next.CotLieu4 = DG_mac(dong, 7)
        MC_Next.CotLieu5 = DG_mac(dong, 8)

        '********************************************** CACH LAM MOI ***********************************************
        TS_Next.SoPhieu = luusophieu
        ' Each attempt starts from the values captured at load, so values changed by an earlier
        ' click that stopped part way are not carried into this one.
        TS_Next.KhoiLuongDaXuat = luusokhoi
        ' The batch mass is rejected when empty, not above zero or above 1800. A whole number up to
        ' 1800 fits the 4-character PLC field.
        If TB_sokhoi.Text = "" Or Val(TB_sokhoi.Text) <= 0 Or Val(TB_sokhoi.Text) > 1800 Then
            MsgBox("Nhập sai khối lượng mẻ", MsgBoxStyle.Information, "Thông báo")
            TB_sokhoi.Select()
            Exit Sub
        End If
        ' The batch count must be 1 to 99.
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
        ' The mixing time must be 15 to 120 seconds. The discharge time and the target mass are
        ' not checked.
        If txt_tgtron.Text = "" Or Val(txt_tgtron.Text) < 15 Or Val(txt_tgtron.Text) > 120 Then
            MsgBox("Nhập sai thời gian trộn (15-120s)", MsgBoxStyle.Information, "Thông báo")
            txt_tgtron.Select()
            Exit Sub
        End If
        ' Luu Ten Mac va thuoc tinh TS, MC vao CSDL
        SQLStr = "Update ThamSo Set TenMac=?"
        ' The statement has no Where clause, so every ThamSo row gets the recipe name.
        cmd.CommandText = SQLStr
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@TenMac", Trim(TS_Next.TenMac))
        cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()
        TS_Next.SoXe = Trim(CB_soxe.Text)
        TS_Next.KhoiLuongMe = Val(TB_sokhoi.Text)
        TS_Next.SoMeDinhMuc = CInt(Val(TB_some.Text))
        TS_Next.KhachHang = Trim(CB_khachhang.Text)
        ' SelectedValue gives the code of the bound row that matches the text: MaKhachHang here
        ' and MaCongTrinh below.
        TS_Next.MaKhachHang = CB_khachhang.SelectedValue
        TS_Next.CongTrinh = Trim(CB_congtrinh.Text)
        TS_Next.MaCongTrinh = CB_congtrinh.SelectedValue
        TS_Next.KhoiLuongDat = Val(txt_sokhoidat.Text)
        TS_Next.ThoiGianXa = CInt(Val(txt_tgxa.Text))
        TS_Next.ThoiGianTron = CInt(Val(txt_tgtron.Text))

        ' Kiem tra cap nhat bang CTKH
        Dim datontai As Boolean = False
        Dim so, d1 As Integer

        ' Rows are matched by customer and job-site name, not by code, and only the first match is
        ' used. The code goes to MaCTKH_Next, and becomes MaCTKH when this truck takes over. For
        ' the running truck's own pair the ticket number is the stored one + 1, for example 41
        ' becomes 42, as the running truck takes the stored one + 1; another pair continues from
        ' its stored number. Check_phieu resets the ticket number and delivered mass to 0.
        For Each dr In tab_CTKH.Rows
            ' The trimmed combo texts are compared with the stored names as they are, so a stored
            ' name with spaces around it never matches.
            If TS_Next.KhachHang = dr("TenKhachHang") And TS_Next.CongTrinh = dr("TenCongTrinh") Then
                ' Du lieu ton tai
                MaCTKH_Next = dr("Ma_CT_KH")
                datontai = True
                TS_Next.SoPhieu = dr("SoPhieu")
                If MaCTKH_Next = MaCTKH Then TS_Next.SoPhieu += 1
                TS_Next.KhoiLuongDaXuat = dr("KhoiLuongDaXuat")
                If Check_phieu.Checked Then
                    TS_Next.SoPhieu = 0
                    TS_Next.KhoiLuongDaXuat = 0
                End If
                SQLStr = "Update CongTrinh_KhachHang Set " & _
                "KhoiLuongDaXuat='" & TS_Next.KhoiLuongDaXuat & _
                "',KhoiLuongDat='" & TS_Next.KhoiLuongDat & _
                "',SoPhieu='" & TS_Next.SoPhieu & _
                "' Where str(Ma_CT_KH)='" & Str(MaCTKH_Next) & "'"
                cmd = New OleDbCommand(SQLStr, Cn)
                cmd.ExecuteNonQuery()
                Exit For
            End If
        Next
        ' The list was ordered by Ma_CT_KH, so the last row holds the highest code. A new code is
        ' that code + 1, for example 17 gives 18, or 1 when the table is empty. tab_CTKH is read
        ' when the lists load, and a row inserted here is added to it as well, so that a second
        ' Chọn in this form finds the pair and a further new pair gets the next code.
        If datontai = False Then
            If tab_CTKH.Rows.Count = 0 Then
                so = 1
            Else
                d1 = tab_CTKH.Rows.Count - 1
                so = tab_CTKH.Rows(d1).Item("Ma_CT_KH")
                so = so + 1
            End If
            MaCTKH_Next = so
            TS_Next.SoPhieu = 0
            TS_Next.KhoiLuongDaXuat = 0
            SQLStr = "Insert into CongTrinh_KhachHang(Ma_CT_KH,MaCongTrinh,TenCongTrinh,MaKhachHang,TenKhachHang,KhoiLuongDaXuat,KhoiLuongDat,SoPhieu) values ('" & MaCTKH_Next & "','" & TS_Next.MaCongTrinh & "',?,'" & TS_Next.MaKhachHang & "',?,'" & TS_Next.KhoiLuongDaXuat & "','" & TS_Next.KhoiLuongDat & "','" & TS_Next.SoPhieu & "')"
            cmd = New OleDbCommand(SQLStr, Cn)
            cmd.Parameters.AddWithValue("@TenCongTrinh", Trim(TS_Next.CongTrinh))
            cmd.Parameters.AddWithValue("@TenKhachHang", Trim(TS_Next.KhachHang))
            cmd.ExecuteNonQuery()
            tab_CTKH.Rows.Add(MaCTKH_Next, TS_Next.MaCongTrinh, Trim(TS_Next.CongTrinh), TS_Next.MaKhachHang, Trim(TS_Next.KhachHang), TS_Next.KhoiLuongDaXuat, TS_Next.KhoiLuongDat, TS_Next.SoPhieu)
        End If
        ' Ties the parameters to the chosen pair's code. Like the name update, it has no Where
        ' clause and applies to every row.
        SQLStr = "Update ThamSo Set " & _
               "KhoiLuongMe='" & TS_Next.KhoiLuongMe & _
               "',SoMeDinhMuc='" & TS_Next.SoMeDinhMuc & _
               "',ThoiGianXa='" & TS_Next.ThoiGianXa & _
               "',ThoiGianTron='" & TS_Next.ThoiGianTron & _
               "',SoXe=?" & _
               ",Ma_CT_KH='" & MaCTKH_Next & "'"
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.Parameters.AddWithValue("@SoXe", TS_Next.SoXe)
        cmd.ExecuteNonQuery()

        ' KetNoi is checked only after all database writes.
        If KetNoi = False Then
            MsgBox("Không kết nối được với thiết bị", MsgBoxStyle.Information, "Thông báo")
            Exit Sub
        End If
        Dim good As Boolean
        Dim istr, kqdoc As String
        Dim itmp As Integer
        ' The parameter block must reach the PLC before the command bit is set.
        If GuiThamSo_Next() = False Then
            MsgBox("Không gửi được tham số xuống PLC", MsgBoxStyle.Information, "Thông báo")
            Exit Sub
        End If
        ' Reads word 0040 and ORs in 32, which turns one bit on and keeps the rest. For example, a
        ' value that converts to 5 becomes 37; Hex gives 25 and the padding makes 0025.
        kqdoc = ReadPLC("RH", "0040", "0001")
        itmp = HexToDec(kqdoc)
        itmp = itmp Or 32
        istr = Hex(itmp)
        While Len(istr) < 4
            istr = "0" & istr
        End While
        ' Mode 02 is set only around the write, and 03 is restored right after it, as in
        ' GuiThamSo_Next.
        SetPLCMode("02")
        good = WritePLC("WH", "0040", istr)
        SetPLCMode("03")
        If good = False Then
            MsgBox("Không gửi được lệnh làm việc cho xe tiếp theo", MsgBoxStyle.Information, "Thông báo")
            Exit Sub
        End If
        ' The flags are set only after both writes succeed, just before the form closes.
        XeNext = True
        KhoiTao = True
        ds.Clear()
        ds1.Clear()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Pads on the left with zeros to dai characters, so 7 with 4 gives 0007. A longer string is
    ''' returned as it is and is never cut.
    ''' </summary>
    Private Function ThemKyTu(ByVal Xau As String, ByVal dai As Integer) As String
        While Len(Xau) < dai
            Xau = "0" + Xau
        End While
        Return Xau
    End Function

    ''' <summary>
    ''' Packs the next truck's values into one string and writes it with WD at 1820. The string
    ''' starts with a 12-digit time stamp in the order minutes, seconds, day, hour, two-digit year,
    ''' month. It goes on with seventeen 4-character zero-padded fields, 80 characters in all. Each
    ''' value must fit in 4 characters, since ThemKyTu never shortens and a longer value would move
    ''' every later field.
    ''' </summary>
    Private Function GuiThamSo_Next() As Boolean
        Dim so, Chuoi, Chuoi1 As String
        Dim i As Integer
        Dim goodw As Boolean

        Chuoi = ""
        ' In .NET format strings mm is minutes, MM is months and HH is the 24-hour hour, and each
        ' part has two digits.
        Chuoi1 = Trim(Format(Now, "mm")) + Trim(Format(Now, "ss")) + Trim(Format(Now, "dd")) + Trim(Format(Now, "HH")) + Trim(Format(Now, "yy")) + Trim(Format(Now, "MM"))
        Chuoi = Chuoi + Chuoi1
        ' The truck number keeps its last 4 characters, is zero-padded and has each non-digit
        ' turned to 0, so 29A12 becomes 9A12 and then 9012. Replace changes every copy of that
        ' character at once.
        So = Trim(TS_Next.SoXe)
        If Len(So) > 4 Then
            While Len(So) > 4
                So = Mid(So, 2)
            End While
        End If
        So = ThemKyTu(So, 4)
        Dim ktu As String
        For i = 1 To Len(So)
            ktu = Mid(So, i, 1)
            If Not IsNumeric(ktu) Then
                So = Replace(So, ktu, "0")
            End If
        Next
        Chuoi = Chuoi + So
        '*****************************************************************************
        So = Trim(Str(TS_Next.SoMeDinhMuc))
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '*************************************************************************************************
        So = TS_Next.KhoiLuongMe
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '*******************************************************************************************************
        So = Trim(Str(MC_Next.CotLieu1))
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '************************************************************************************************************
        So = Trim(Str(MC_Next.CotLieu2))
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '*************************************************************************************************************
        So = Trim(Str(MC_Next.CotLieu3))
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '************************************************************************************************************
        So = Trim(Str(MC_Next.CotLieu4))
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '******************************************************************************************************
        So = Trim(Str(MC_Next.CotLieu5))
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '***********************************************************************************************************
        So = Trim(Str(MC_Next.PhuGia))
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '*************************************************************************************************************
        So = Trim(Str(MC_Next.Nhua))
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '******************************************************************************************************************
        So = Trim(Str(TS_Next.ThoiGianXa))
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '***************************************************************************************************
        So = Trim(Str(TS_Next.CotLieuCao))
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '*******************************************************************************************************
        So = Trim(Str(TS_Next.CotLieuThap))
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '*********************************************************************************************************
        So = Trim(Str(TS_Next.NhuaCao))
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '*********************************************************************************************************
        So = Trim(Str(TS_Next.NhuaThap))
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '**********************************************************************************************************
        So = Trim(Str(TS_Next.ThoiGianTron))
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '****************************************************************************************************************
        So = Trim(Str(10 * MC_Next.SBS))
        So = ThemKyTu(So, 4)
        Chuoi = Chuoi + So
        '****************************************************************************************************************
        SetPLCMode("02")
        goodw = WritePLC("WD", "1820", Chuoi)
        SetPLCMode("03")
        If goodw = False Then
            MsgBox("Không gửi được tham số điều khiển !", MsgBoxStyle.Information, "Thông báo")
            GuiThamSo_Next = False
            Exit Function
        End If
        GuiThamSo_Next = True
    End Function

    ''' <summary>
    ''' Closes without saving or sending anything, and empties both datasets as BT_chon_Click does
    ''' at its end.
    ''' </summary>
    Private Sub BT_boqua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_boqua.Click
        ds.Clear()
        ds1.Clear()
        Me.Close()
    End Sub
End Class

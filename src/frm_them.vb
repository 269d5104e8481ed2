' Maintains three lookup tables, KhachHang, CongTrinh and BienSoXe, through the shared connection
' Cn. KhoitaoDS loads all three into one DataSet and binds each to its own grid. Each add or
' delete handler writes straight to the database with an OleDb command, then clears the DataSet
' and calls KhoitaoDS again, so the grids always show what was reloaded rather than local edits.
' Add handlers reject empty or duplicate names and take the next code from the last loaded row, so
' they depend on the Order By clauses in KhoitaoDS.
Imports System.Data
Imports System.Data.OleDb
Public Class frm_them
    Inherits System.Windows.Forms.Form
   
    ''' <summary>
    ''' One adapter and one DataSet are reused for all three loads and for every reload after an
    ''' insert or delete.
    ''' </summary>
    Private dbAdaptr As New OleDb.OleDbDataAdapter()
    Private ds As New DataSet
    Private SQLStr As String
    Private cmd As OleDb.OleDbCommand
    ''' <summary>
    ''' These point into ds and are reassigned on every KhoitaoDS call, so the handlers always scan
    ''' the most recently loaded rows.
    ''' </summary>
    Private tab_khachhang, tab_congtrinh, tab_soxe As DataTable
    ''' <summary>
    ''' A form-level loop variable shared by the three duplicate-name scans.
    ''' </summary>
    Private dr As DataRow

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub BT_thoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_thoat.Click
        KhoiTao = True
        Close()
    End Sub

    Private Sub frm_them_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The other handlers run commands on Cn without opening it, so they rely on it being
        ' opened here.
        If Cn.State = ConnectionState.Closed Then Cn.Open()
        KhoitaoDS()
    End Sub

    ''' <summary>
    ''' Unbinds the grids, runs the three selects in a fixed order into ds, caches each table, then
    ''' rebinds and styles the grids.
    ''' </summary>
    Private Sub KhoitaoDS()
        ' The grids are unbound before filling so they do not track the tables while rows are
        ' being loaded.
        DG_khachhang.SetDataBinding(Nothing, "")
        DG_congtrinh.SetDataBinding(Nothing, "")
        DG_soxe.SetDataBinding(Nothing, "")
        ' Ordering by the code column puts the highest code in the last row, which
        ' BT_SX_them_Click uses to build the next code.
        SQLStr = "Select MaSoXe,SoXe,NgayNhap from BienSoXe Order By MaSoXe"
        dbAdaptr.TableMappings.Add("Table", "BienSoXe")
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        ' The "Table" mapping names the filled table BienSoXe, the name used later by ds.Tables
        ' and SetDataBinding.
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()

        SQLStr = "Select MaKhachHang,TenKhachHang,NgayNhap from KhachHang Order By MaKhachHang"
        dbAdaptr.TableMappings.Add("Table", "KhachHang")
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()

        SQLStr = "Select MaCongTrinh,TenCongTrinh,NgayNhap from CongTrinh Order by MaCongTrinh"
        dbAdaptr.TableMappings.Add("Table", "CongTrinh")
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()

        ' Tables are looked up by the mapped names, so these must match the names passed to
        ' TableMappings.Add above.
        tab_khachhang = ds.Tables("KhachHang")
        tab_congtrinh = ds.Tables("CongTrinh")
        tab_soxe = ds.Tables("BienSoXe")


        With DG_khachhang
            .SetDataBinding(ds, "KhachHang")
            .BackgroundColor = System.Drawing.Color.Lavender
            .CaptionBackColor = System.Drawing.Color.SlateBlue
            .CaptionForeColor = System.Drawing.Color.LemonChiffon
            .ParentRowsBackColor = System.Drawing.Color.Lavender
            .ParentRowsForeColor = System.Drawing.Color.SlateBlue
            .CaptionText = "Danh sách khách hàng"
            ' With no table styles the grid shows every selected column in select order, so column
            ' 1 is the name column that the delete handlers read.
            .TableStyles.Clear()
        End With

        With DG_congtrinh
            .SetDataBinding(ds, "CongTrinh")
            .BackgroundColor = System.Drawing.Color.Lavender


            .CaptionBackColor = System.Drawing.Color.SlateBlue
            .CaptionForeColor = System.Drawing.Color.LemonChiffon
            .ParentRowsBackColor = System.Drawing.Color.Lavender
            .ParentRowsForeColor = System.Drawing.Color.SlateBlue
            .CaptionText = "Danh sách công trình"
            .TableStyles.Clear()
        End With

        With DG_soxe
            .SetDataBinding(ds, "BienSoXe")
            .BackgroundColor = System.Drawing.Color.Lavender

            .CaptionBackColor = System.Drawing.Color.SlateBlue
            .CaptionForeColor = System.Drawing.Color.LemonChiffon
            .ParentRowsBackColor = System.Drawing.Color.Lavender
            .ParentRowsForeColor = System.Drawing.Color.SlateBlue
            .CaptionText = "Danh sách số xe"
            .TableStyles.Clear()
        End With
    End Sub

    ' Sub menu cac nut chon
    Private Sub BT_KH_them_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_KH_them.Click
        ' Validates the trimmed name, checks it against the loaded rows, computes the next code
        ' and inserts, then reloads everything.
        Dim tenkh As String
        tenkh = Trim(TB_khachhang.Text)
        Dim makh As Integer
        If tenkh = "" Then
            MsgBox("Chưa nhập tên khách hàng", MsgBoxStyle.Information, "Thông báo")
            TB_khachhang.Select()
            Exit Sub
        Else
            ' An empty table starts codes at 1.
            If tab_khachhang.Rows.Count = 0 Then
                makh = 1
            Else
                For Each dr In tab_khachhang.Rows
                    ' Both sides are trimmed and compared without regard to case, as the database
                    ' compares them, so names that differ only in outer spaces or in case count as
                    ' duplicates.
                    If UCase(tenkh) = UCase(Trim(dr("TenKhachHang"))) Then
                        MsgBox("Tên khách hàng đã có trong danh sách, nhập tên khác", MsgBoxStyle.Information, "Thông báo")
                        TB_khachhang.Select()
                        Exit Sub
                    End If
                Next
                ' The last row holds the highest code because of the Order By. For codes 1, 2, 5
                ' the new code is 6. Gaps are not refilled, but deleting the row with code 6 lets
                ' the next insert reuse 6.
                makh = tab_khachhang.Rows(tab_khachhang.Rows.Count - 1)("MaKhachHang")
                makh = makh + 1
            End If
        End If
        ' The code and today's date, written as dd/MM/yyyy text, are placed into the SQL string,
        ' while the name goes through the ? placeholder.
        SQLStr = "Insert into KhachHang(MaKhachHang,TenKhachHang,NgayNhap) values ('" & makh & "',?,'" & Format(Now, "dd/MM/yyyy") & "')"
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)
        ' OleDb binds ? placeholders by position, not by name, so parameters must be added in the
        ' order the placeholders appear.
        cmd.Parameters.AddWithValue("@TenKhachHang", tenkh)
        cmd.ExecuteNonQuery()
        ' Clear empties the rows but keeps the tables, so KhoitaoDS refills the same tables
        ' instead of appending duplicates.
        ds.Clear()
        KhoitaoDS()
    End Sub

    Private Sub BT_KH_xoa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_KH_xoa.Click
        ' With no rows there is no current row to read, so nothing is deleted.
        If tab_khachhang.Rows.Count = 0 Then Exit Sub
        Dim i As Integer
        Dim s As String
        i = DG_khachhang.CurrentRowIndex
        ' Column 1 of the current row is the name, and the row is matched by that name rather than
        ' by its code.
        s = DG_khachhang.Item(i, 1)
        ' Every row whose trimmed name equals the selected name is deleted, not only the selected
        ' row.
        SQLStr = "Delete from KhachHang Where trim(TenKhachHang) = ?"
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)
        cmd.Parameters.AddWithValue("@TenKhachHang", Trim(s))
        cmd.ExecuteNonQuery()
        ds.Clear()
        KhoitaoDS()
    End Sub

    ''' <summary>
    ''' Same flow as BT_KH_them_Click, applied to CongTrinh and its grid.
    ''' </summary>
    Private Sub BT_CT_them_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_CT_them.Click
        Dim tencongtrinh As String
        tencongtrinh = Trim(TB_congtrinh.Text)
        Dim macongtrinh As Integer
        If tencongtrinh = "" Then
            MsgBox("Chưa nhập tên công trình", MsgBoxStyle.Information, "Thông báo")
            TB_congtrinh.Select()
            Exit Sub
        Else
            If tab_congtrinh.Rows.Count = 0 Then
                macongtrinh = 1
            Else
                For Each dr In tab_congtrinh.Rows
                    If UCase(tencongtrinh) = UCase(Trim(dr("TenCongTrinh"))) Then
                        MsgBox("Tên công trình đã có trong danh sách, nhập tên khác", MsgBoxStyle.Information, "Thông báo")
                        TB_congtrinh.Select()
                        Exit Sub
                    End If
                Next
                macongtrinh = tab_congtrinh.Rows(tab_congtrinh.Rows.Count - 1)("MaCongTrinh")
                macongtrinh = macongtrinh + 1
            End If
        End If
        SQLStr = "Insert into CongTrinh(MaCongTrinh,TenCongTrinh,NgayNhap) values ('" & macongtrinh & "',?,'" & Format(Now, "dd/MM/yyyy") & "')"
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)
        cmd.Parameters.AddWithValue("@TenCongTrinh", tencongtrinh)
        cmd.ExecuteNonQuery()
        ds.Clear()
        KhoitaoDS()
    End Sub

    ''' <summary>
    ''' Same flow as BT_KH_xoa_Click: removes CongTrinh rows matching the selected name.
    ''' </summary>
    Private Sub BT_CT_xoa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_CT_xoa.Click
        If tab_congtrinh.Rows.Count = 0 Then Exit Sub
        Dim i As Integer
        Dim s As String
        i = DG_congtrinh.CurrentRowIndex
        s = DG_congtrinh.Item(i, 1)
        SQLStr = "Delete from CongTrinh Where trim(TenCongTrinh) = ?"
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)
        cmd.Parameters.AddWithValue("@TenCongTrinh", Trim(s))
        cmd.ExecuteNonQuery()
        ds.Clear()
        KhoitaoDS()
    End Sub

    ''' <summary>
    ''' Same flow as the other add handlers, with an extra length limit on the plate text.
    ''' </summary>
    Private Sub BT_SX_them_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_SX_them.Click
        Dim soxe As String
        soxe = Trim(TB_soxe.Text)
        Dim masoxe As Integer
        ' The limit is checked after trimming. "  12A345678  " becomes 9 characters and is
        ' accepted, while a 10-character value is rejected.
        If soxe = "" Or Len(soxe) > 9 Then
            MsgBox("Nhập sai, biển số xe tối đa là 9 ký tự", MsgBoxStyle.Information, "Thông báo")
            TB_soxe.Select()
            Exit Sub
        Else
            If tab_soxe.Rows.Count = 0 Then
                masoxe = 1
            Else
                For Each dr In tab_soxe.Rows
                    ' The comparison ignores case, so "12a345" is treated as a duplicate of
                    ' "12A345".
                    If UCase(soxe) = UCase(Trim(dr("SoXe"))) Then
                        MsgBox("Biển số xe đã có trong danh sách, nhập số xe khác", MsgBoxStyle.Information, "Thông báo")
                        TB_soxe.Select()
                        Exit Sub
                    End If
                Next
                ' The code comes from the last BienSoXe row, which holds the highest code because
                ' of the Order By MaSoXe.
                masoxe = tab_soxe.Rows(tab_soxe.Rows.Count - 1)("MaSoXe")
                masoxe = masoxe + 1
            End If
        End If
        SQLStr = "Insert into BienSoXe(MaSoXe,SoXe,NgayNhap) values ('" & masoxe & "',?,'" & Format(Now, "dd/MM/yyyy") & "')"
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)
        cmd.Parameters.AddWithValue("@SoXe", soxe)
        cmd.ExecuteNonQuery()
        ds.Clear()
        KhoitaoDS()
    End Sub

    ''' <summary>
    ''' Removes BienSoXe rows whose trimmed SoXe equals the value in the selected grid row, then
    ''' reloads.
    ''' </summary>
    Private Sub BT_SX_xoa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_SX_xoa.Click
        If tab_soxe.Rows.Count = 0 Then Exit Sub
        Dim i As Integer
        Dim s As String
        i = DG_soxe.CurrentRowIndex
        s = DG_soxe.Item(i, 1)
        SQLStr = "Delete from BienSoXe Where trim(SoXe) = ?"
        cmd = New OleDb.OleDbCommand(SQLStr, Cn)
        cmd.Parameters.AddWithValue("@SoXe", Trim(s))
        cmd.ExecuteNonQuery()
        ds.Clear()
        KhoitaoDS()
    End Sub

End Class

' A Windows Forms dialog that shows the stored grades (rows of the Mac table: a name plus Nhua,
' PhuGia, SBS and five CotLieu amounts) in a grid and lets the user pick, delete, add or edit one.
' KhoitaoDanhsach loads the table into the shared DataSet, binds the grid and places its cursor.
' Each write clears the DataSet and calls it again to reload. Moving through the grid copies the
' current row into the text boxes, and the add/edit handler validates those boxes before writing.
' Picking a grade copies it into TS and MC, saves its name in ThamSo, sets KhoiTao and closes the
' form.
Option Strict Off
Option Explicit On

Public Class frm_chonmac
    Dim dbAdaptr As New System.Data.OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Holds the Mac table for the grid. It is cleared before every reload so that Fill does not
    ''' add the fresh rows to the old ones.
    ''' </summary>
    Dim ds As New DataSet
    Dim SQLStr As String
    ''' <summary>
    ''' Created once from Cn in the Load handler and reused for every select, insert, update and
    ''' delete. Parameters are cleared before and after each use.
    ''' </summary>
    Dim cmd As System.Data.OleDb.OleDbCommand

    Public Sub New()
        InitializeComponent()
    End Sub

#Region " UserCode "
    Dim tab_mac As DataTable
    Dim dr As DataRow
    ''' <summary>
    ''' Name of the grade to put the cursor on. It is read from TS at load and replaced by the saved
    ''' name after an add or edit.
    ''' </summary>
    Dim TenMC As String
    Private Sub frm_chonmac_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TenMC = Md_chinh.TS.TenMac
        ' The command must exist before KhoitaoDanhsach runs, because that method only sets its
        ' text.
        cmd = Cn.CreateCommand
        KhoitaoDanhsach(False)
        RB_suamac.Checked = True
        TB_tenmac.Enabled = False
    End Sub
    ''' <summary>
    ''' xoa True puts the cursor on the last row, which is used after a delete. Otherwise the cursor
    ''' goes to the row whose trimmed name equals TenMC, or to the last row if none matches. With
    ''' rows A, B, C and TenMC "B", Bientam is 1. With "X", the loop ends at 3 and is reset to 2.
    ''' </summary>
    Private Sub KhoitaoDanhsach(ByVal xoa As Boolean)
        ' Unbinding first keeps the grid from showing the table while it is being refilled.
        DG_mac.SetDataBinding(Nothing, "")
        SQLStr = "Select TenMac,Nhua,PhuGia,SBS,CotLieu1,CotLieu2,CotLieu3,CotLieu4,CotLieu5 from Mac"
        dbAdaptr.TableMappings.Add("Table", "Mac")
        cmd.CommandText = SQLStr
        cmd.CommandType = CommandType.Text
        dbAdaptr.SelectCommand = cmd
        dbAdaptr.Fill(ds)
        dbAdaptr.Dispose()
        cmd.Cancel()
        tab_mac = ds.Tables.Item("Mac")
        Dim con As Boolean
        Dim Bientam As Integer
        ' With an empty table the method returns here, so the grid is left unbound.
        If tab_mac.Rows.Count = 0 Then Exit Sub
        con = False
        Bientam = 0
        For Each dr In tab_mac.Rows
            If Trim(TenMC) = Trim(dr("TenMac")) Then
                con = True
                Exit For
            End If
            Bientam = Bientam + 1
        Next
        If con = False Then Bientam = tab_mac.Rows.Count - 1
        With DG_mac
            .SetDataBinding(ds, "mac")
            .BackgroundColor = Color.Lavender
            .CaptionBackColor = Color.SlateBlue
            .CaptionForeColor = Color.LemonChiffon
            .ParentRowsBackColor = Color.Lavender
            .ParentRowsForeColor = Color.SlateBlue
            .CaptionText = "Danh sách mác"
            ' With no table style the grid shows the columns in SELECT order. The handlers depend
            ' on that order when they read columns 0 to 8 by position.
            .TableStyles.Clear()
        End With
        If xoa = True Then
            DG_mac.CurrentRowIndex = tab_mac.Rows.Count - 1
        Else
            DG_mac.CurrentRowIndex = Bientam
        End If
    End Sub
    ''' <summary>
    ''' Closes without touching TS, MC or the database.
    ''' </summary>
    Private Sub BT_boqua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_boqua.Click
        KhoiTao = True
        ds.Clear()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Columns are read by position in SELECT order. The ThamSo update has no WHERE clause, so it
    ''' writes the chosen name into every ThamSo row.
    ''' </summary>
    Private Sub BT_chon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_chon.Click
        If tab_mac.Rows.Count = 0 Then Exit Sub
        Dim Bientam As Integer
        Bientam = DG_mac.CurrentRowIndex
        TS.TenMac = DG_mac.Item(Bientam, 0)
        MC.TenMac = DG_mac.Item(Bientam, 0)
        MC.Nhua = DG_mac.Item(Bientam, 1)
        MC.PhuGia = DG_mac.Item(Bientam, 2)
        MC.SBS = DG_mac.Item(Bientam, 3)
        MC.CotLieu1 = DG_mac.Item(Bientam, 4)
        MC.CotLieu2 = DG_mac.Item(Bientam, 5)
        MC.CotLieu3 = DG_mac.Item(Bientam, 6)
        MC.CotLieu4 = DG_mac.Item(Bientam, 7)
        MC.CotLieu5 = DG_mac.Item(Bientam, 8)
        SQLStr = "Update ThamSo Set TenMac=?"
        cmd.CommandText = SQLStr
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@TenMac", Trim(TS.TenMac))
        cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()
        MC_Next = MC
        KhoiTao = True
        ds.Clear()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Deletes by the trimmed name of the grid's current row. It then reloads with the cursor on
    ''' the last row, since the old index may now be past the end.
    ''' </summary>
    Private Sub BT_xoa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_xoa.Click
        If tab_mac.Rows.Count = 0 Then Exit Sub
        Dim Bientam As Integer
        Dim TRUNG As String
        Bientam = DG_mac.CurrentRowIndex
        TRUNG = DG_mac.Item(Bientam, 0)
        SQLStr = "Delete from Mac Where trim(TenMac) = ?"
        cmd.CommandText = SQLStr
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@TenMac", Trim(TRUNG))
        cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()
        ds.Clear()
        KhoitaoDanhsach(True)
    End Sub
    ''' <summary>
    ''' Runs whatever the radio buttons show, so clicking a row in create mode also overwrites the
    ''' name box.
    ''' </summary>
    Private Sub DG_mac_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DG_mac.CurrentCellChanged
        Dim Bientam As Integer
        Bientam = DG_mac.CurrentRowIndex
        TB_tenmac.Text = DG_mac.Item(Bientam, 0)
        TB_nhua.Text = DG_mac.Item(Bientam, 1)
        TB_phugia.Text = DG_mac.Item(Bientam, 2)
        TB_SBS.Text = DG_mac.Item(Bientam, 3)
        TB_cl1.Text = DG_mac.Item(Bientam, 4)
        TB_cl2.Text = DG_mac.Item(Bientam, 5)
        TB_cl3.Text = DG_mac.Item(Bientam, 6)
        TB_cl4.Text = DG_mac.Item(Bientam, 7)
        TB_cl5.Text = DG_mac.Item(Bientam, 8)
    End Sub
    ''' <summary>
    ''' In create mode the name must be non-empty, at most 7 characters after trimming, and unused
    ''' (trimmed comparison). In both modes Nhua, PhuGia and CotLieu1 to CotLieu5 must sum to
    ''' exactly 1000, with SBS excluded, and SBS must be below 10. For example,
    ''' 50+10+300+250+200+150+40 passes. Val turns non-numeric text into 0.
    ''' </summary>
    Private Sub BT_them_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_them.Click
        Dim macMoi As Mac
        Dim Tong As Double
        If RB_taomoi.Checked = True Then
            If TB_tenmac.Text = "" Then
                MsgBox("Chưa nhập tên mác", MsgBoxStyle.Information, "Thông báo")
                TB_tenmac.Select()
                Exit Sub
            End If
            If Len(Trim(TB_tenmac.Text)) > 7 Then
                MsgBox("Tên mác tối đa là 7 ký tự", MsgBoxStyle.Information, "Thông báo")
                TB_tenmac.Select()
                Exit Sub
            End If
            For Each dr In tab_mac.Rows
                If Trim(TB_tenmac.Text) = Trim(dr("TenMac")) Then
                    MsgBox("Tên mác đã có trong lưu trữ, nhập tên mác khác", MsgBoxStyle.Information, "Thông báo")
                    TB_tenmac.Select()
                    Exit Sub
                End If
            Next
        End If
        Tong = Val(TB_nhua.Text) + Val(TB_phugia.Text) + Val(TB_cl1.Text) + Val(TB_cl2.Text) + Val(TB_cl3.Text) + Val(TB_cl4.Text) + Val(TB_cl5.Text)
        If Tong <> 1000 Then
            MsgBox("Tổng các thành phần (ngoại trừ SBS) phải bằng 1000 !", MsgBoxStyle.Information, "Thông báo")
            TB_nhua.Select()
        Else
            If Val(TB_SBS.Text) >= 10 Then
                MsgBox("Định mức SBS không vượt quá từ 10 kg/tấn thảm", MsgBoxStyle.Information, "Thông báo")
                TB_SBS.Select()
            Else
                TenMC = Trim(TB_tenmac.Text)
                macMoi.TenMac = Trim(TB_tenmac.Text)
                ' The sum was checked on unrounded values, but PhuGia and the CotLieu amounts are
                ' stored through CInt, which rounds halves to even (12.5 becomes 12). Nhua stays
                ' as typed, and SBS is rounded to one decimal (4.56 becomes 4.6).
                macMoi.PhuGia = CInt(Val(TB_phugia.Text))
                macMoi.Nhua = Val(TB_nhua.Text)
                macMoi.SBS = Math.Round(Val(TB_SBS.Text), 1)
                macMoi.CotLieu1 = CInt(Val(TB_cl1.Text))
                macMoi.CotLieu2 = CInt(Val(TB_cl2.Text))
                macMoi.CotLieu3 = CInt(Val(TB_cl3.Text))
                macMoi.CotLieu4 = CInt(Val(TB_cl4.Text))
                macMoi.CotLieu5 = CInt(Val(TB_cl5.Text))
                If RB_taomoi.Checked = True Then
                    ' Only the name is passed as a parameter. The amounts are converted with CStr
                    ' and placed in the SQL as quoted literals.
                    SQLStr = "Insert into Mac(TenMac,Nhua,PhuGia,SBS,CotLieu1,CotLieu2,CotLieu3,CotLieu4,CotLieu5) values (?,'" & CStr(macMoi.Nhua) & "','" & CStr(macMoi.PhuGia) & "','" & CStr(macMoi.SBS) & "','" & CStr(macMoi.CotLieu1) & "','" & CStr(macMoi.CotLieu2) & "','" & CStr(macMoi.CotLieu3) & "','" & CStr(macMoi.CotLieu4) & "','" & CStr(macMoi.CotLieu5) & "')"
                    cmd.CommandText = SQLStr
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@TenMac", macMoi.TenMac)
                    cmd.ExecuteNonQuery()
                    cmd.Parameters.Clear()
                End If
                If RB_suamac.Checked = True Then
                    ' The row to update is found by the name shown in the locked name box. As in the
                    ' delete, the stored name is trimmed, so names saved with trailing spaces match.
                    SQLStr = "Update Mac Set Nhua='" & CStr(macMoi.Nhua) & "',PhuGia='" & CStr(macMoi.PhuGia) & "',SBS='" & CStr(macMoi.SBS) & "',CotLieu1='" & CStr(macMoi.CotLieu1) & "',CotLieu2='" & CStr(macMoi.CotLieu2) & "',CotLieu3='" & CStr(macMoi.CotLieu3) & "',CotLieu4='" & CStr(macMoi.CotLieu4) & "',CotLieu5='" & CStr(macMoi.CotLieu5) & "' Where trim(TenMac)=?"
                    cmd.CommandText = SQLStr
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@TenMac", macMoi.TenMac)
                    cmd.ExecuteNonQuery()
                    cmd.Parameters.Clear()
                End If
                ' TenMC now holds the saved name, so the reload puts the cursor back on the row
                ' just written.
                ds.Clear()
                KhoitaoDanhsach(False)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Entering edit mode refills the boxes from the current row and locks the name, so the update
    ''' targets the row shown. Leaving edit mode unlocks the name.
    ''' </summary>
    Private Sub RB_suamac_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_suamac.CheckedChanged
        Dim Bientam As Integer
        If RB_suamac.Checked = True Then
            ' With no stored grades the grid has no row to show.
            If tab_mac.Rows.Count = 0 Then Exit Sub
            Bientam = DG_mac.CurrentRowIndex
            TB_tenmac.Text = DG_mac.Item(Bientam, 0)
            TB_nhua.Text = DG_mac.Item(Bientam, 1)
            TB_phugia.Text = DG_mac.Item(Bientam, 2)
            TB_SBS.Text = DG_mac.Item(Bientam, 3)
            TB_cl1.Text = DG_mac.Item(Bientam, 4)
            TB_cl2.Text = DG_mac.Item(Bientam, 5)
            TB_cl3.Text = DG_mac.Item(Bientam, 6)
            TB_cl4.Text = DG_mac.Item(Bientam, 7)
            TB_cl5.Text = DG_mac.Item(Bientam, 8)
            TB_tenmac.Enabled = False
        Else
            TB_tenmac.Enabled = True
        End If
    End Sub
    Private Sub RB_taomoi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_taomoi.CheckedChanged
        ' Only the name is cleared. The amount boxes keep the current row's values as a starting
        ' point for the new grade.
        TB_tenmac.Text = ""
    End Sub
#End Region

End Class

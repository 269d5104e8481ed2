' Handlers on the main form that change values held in PLC memory and open related dialogs. Each
' write checks the shared KetNoi flag, validates the value and pads it to four characters, then
' calls SetPLCMode("02"), WritePLC and SetPLCMode("03") before testing the result, so mode "03" is
' restored whether or not the write succeeded. Single-bit commands read a whole hex word, change
' one bit and write the word back. The dangthaydoiTGT flag tracks whether the mixing-time box is
' in its editable white state or its read-only black/lime state.
Option Strict Off
Option Explicit On 
Imports System
Imports ToolOPC
Imports System.Drawing.Imaging
Imports System.ComponentModel



Partial Public Class frm_chinh
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The form is created before the connection check, but it is shown and made an owned form only
    ''' when KetNoi is true.
    ''' </summary>
    Private Sub MenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem12.Click
        Dim a As New frm_NT
        If Not KetNoi Then MsgBox("Không kết nối được với thiết bị", MsgBoxStyle.Information, "Thông báo") : Exit Sub
        a.Show() : AddOwnedForm(a)
    End Sub

    ''' <summary>
    ''' Sends the mixing time to decimal word 0038. The Enter path in TB_tgtDat_KeyPress repeats
    ''' these steps, so a change to one should be made in both.
    ''' </summary>
    Private Sub BT_OKtgt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_OKtgt.Click
        Dim tgt As String
        Dim tgtsua As Integer
        If Not KetNoi Then MsgBox("Không kết nối được với PLC qua cổng Com !", MsgBoxStyle.Information, "Thông báo") : Exit Sub
        ' Val ignores text after the digits and gives 0 for non-numeric input, which the 15-60
        ' check then rejects. A fraction is rounded when stored in the Integer.
        tgtsua = Val(TB_tgtDat.Text)
        If tgtsua < 15 Or tgtsua > 60 Then MsgBox("Thời gian trộn phải nằm trong khoảng 15-60 giây !", MsgBoxStyle.Information, "Thông báo") : TB_tgtDat.Select() : Exit Sub

        ' Str puts a leading space before positive numbers, so Trim is needed before padding. For
        ' example, 45 becomes "45" and then "0045".
        tgt = Trim(Str(tgtsua))
        Do While Len(tgt) < 4
            tgt = "0" & tgt
        Loop

        SetPLCMode("02")
        Dim ketqua As Boolean = WritePLC("WD", "0038", tgt) 'Write to pLC memory address for Phần mềm quản lý
        SetPLCMode("03")
        If Not ketqua Then MsgBox("Không gửi được thời gian trộn xuống PLC !", MsgBoxStyle.Information, "Thông báo") : Exit Sub

        MsgBox("Thay đổi thành công thời gian trộn !", MsgBoxStyle.Information, "Thông báo")
        ' TS.ThoiGianTron and the display are updated only after the PLC accepted the write, so on
        ' failure the box stays editable.
        TS.ThoiGianTron = tgtsua
        TB_tgtDat.BackColor = Color.Black
        TB_tgtDat.ForeColor = Color.Lime
        TB_tgtDat.ReadOnly = True
        dangthaydoiTGT = False
        BT_OKtgt.Enabled = False
    End Sub

    ''' <summary>
    ''' Outside edit mode, Space enters it and clears the box. While editing, Enter validates and
    ''' sends the value, and Escape leaves edit mode without writing.
    ''' </summary>
    Private Sub TB_tgtDat_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_tgtDat.KeyPress
        Dim tgtsua As Integer
        Dim tgt As String
        If dangthaydoiTGT Then
            If e.KeyChar = Chr(13) Then
                If Not KetNoi Then MsgBox("Không kết nối được với PLC qua cổng Com !", MsgBoxStyle.Information, "Thông báo") : Exit Sub
                tgtsua = Val(TB_tgtDat.Text)
                If tgtsua < 15 Or tgtsua > 60 Then MsgBox("Thời gian trộn phải nằm trong khoảng 15-60 giây !", MsgBoxStyle.Information, "Thông báo") : TB_tgtDat.Select() : Exit Sub

                tgt = Trim(Str(tgtsua))
                Do While Len(tgt) < 4
                    tgt = "0" & tgt
                Loop

                SetPLCMode("02")
                Dim kqSuathamsoPLC As Boolean = WritePLC("WD", "0038", tgt) 'Write to pLC memory address for Phần mềm quản lý
                SetPLCMode("03")
                If Not kqSuathamsoPLC Then MsgBox("Không gửi được thời gian trộn xuống PLC !", MsgBoxStyle.Information, "Thông báo") : Exit Sub

                MsgBox("Thay đổi thành công thời gian trộn !", MsgBoxStyle.Information, "Thông báo")
                TS.ThoiGianTron = tgtsua
                TB_tgtDat.BackColor = Color.Black
                TB_tgtDat.ForeColor = Color.Lime
                TB_tgtDat.ReadOnly = True
                dangthaydoiTGT = False
                BT_OKtgt.Enabled = False
            End If
            If e.KeyChar = Chr(27) Then
                TB_tgtDat.BackColor = Color.Black
                TB_tgtDat.ForeColor = Color.Lime
                TB_tgtDat.ReadOnly = True
                dangthaydoiTGT = False
                BT_OKtgt.Enabled = False
            End If
        Else
            If e.KeyChar = Chr(32) Then
                dangthaydoiTGT = True
                BT_OKtgt.Enabled = True
                TB_tgtDat.ReadOnly = False
                TB_tgtDat.Clear()
                TB_tgtDat.BackColor = Color.White
                TB_tgtDat.ForeColor = Color.Black
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unlike the Space key, a click enables editing without clearing the current text.
    ''' </summary>
    Private Sub TB_tgtDat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_tgtDat.Click
        dangthaydoiTGT = True
        BT_OKtgt.Enabled = True
        TB_tgtDat.ReadOnly = False
        TB_tgtDat.BackColor = Color.White
        TB_tgtDat.ForeColor = Color.Black
    End Sub

    ''' <summary>
    ''' Double-clicking either TB_HSnhua or TB_tgtDat returns only the mixing-time box to its
    ''' read-only display.
    ''' </summary>
    Private Sub TB_tgtDat_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TB_HSnhua.DoubleClick, TB_tgtDat.DoubleClick
        TB_tgtDat.BackColor = Color.Black
        TB_tgtDat.ForeColor = Color.Lime
        TB_tgtDat.ReadOnly = True
        dangthaydoiTGT = False
        BT_OKtgt.Enabled = False
    End Sub

    Private Sub MenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem16.Click
        Dim a As New frm_ChinhPassNT
        If Not KetNoi Then MsgBox("Không kết nối được với thiết bị", MsgBoxStyle.Information, "Thông báo") : Exit Sub
        a.Show() : AddOwnedForm(a)
    End Sub

    Private Sub MI_DMData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_DMData.Click
        Dim a As New frm_DMData
        If Not KetNoi Then MsgBox("Không kết nối được với PLC", MsgBoxStyle.Information, "Thông báo") : Exit Sub
        a.Show() : AddOwnedForm(a)
    End Sub

    Private Sub MI_ThamSoNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_ThamSoNext.Click
        Dim a As New frm_Mac_ThamSo_Next
        a.Show() : AddOwnedForm(a)
    End Sub

    ''' <summary>
    ''' Clears bit 5 of hex word 0040 by read-modify-write, so the other bits keep their values.
    ''' XeNext becomes False only after the write succeeds.
    ''' </summary>
    Private Sub MI_Clear_XeNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Clear_XeNext.Click
        Dim tg, kq As String, Gia_tri As Integer
        tg = ""
        If Not KetNoi Then MsgBox("Không kết nối được với thiết bị", MsgBoxStyle.Information, "Thông báo") : Exit Sub

        tg = ReadPLC("RH", "0040", "0001")
        Gia_tri = HexToDec(tg)
        ' 65503 is &HFFDF. For example, a word value of 96 (&H60) And 65503 gives 64, which Hex
        ' turns into "40" and the loop pads to "0040".
        Gia_tri = Gia_tri And 65503 ' gia tri And voi 1111111111011111

        kq = Hex(Gia_tri)
        Do While Len(kq) < 4
            kq = "0" & kq
        Loop

        SetPLCMode("02")
        Dim ketquahuyXeNext As Boolean = WritePLC("WH", "0040", kq) 'Write to pLC memory address for Phần mềm quản lý
        SetPLCMode("03")
        If Not ketquahuyXeNext Then MsgBox("Không gửi được lệnh hủy làm việc xe tiếp theo", MsgBoxStyle.Information, "Thông báo") : Exit Sub

        XeNext = False
    End Sub

    ''' <summary>
    ''' Toggles the TB_HSnhua box. When the box is shown, decimal word 0170 is read and loaded
    ''' through Val, with no KetNoi check on this path.
    ''' </summary>
    Private Sub MI_HSnhua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_HSnhua.Click
        Dim tin As String = ""

        If TB_HSnhua.Visible = False Then
            TB_HSnhua.Visible = True
            tin = ReadPLC("RD", "0170", "0001")
            TB_HSnhua.Text = Val(tin)
            TB_HSnhua.Select()
        Else
            TB_HSnhua.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Enter writes the value to word 0170, Escape hides the box without writing, and Space empties
    ''' it.
    ''' </summary>
    Private Sub TB_HSnhua_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TB_HSnhua.KeyPress
        Dim hesoPLC As Integer
        Dim hesoS As String

        If e.KeyChar = Chr(13) Then
            If Not KetNoi Then MsgBox("Không kết nối được với PLC qua cổng Com !", MsgBoxStyle.Information, "Thông báo") : Exit Sub

            hesoPLC = Val(TB_HSnhua.Text)
            ' Non-numeric text reads as 0 through Val, so it passes this 0-9 check. A valid entry
            ' such as 7 is written as "0007".
            If hesoPLC < 0 Or hesoPLC > 9 Then MsgBox("Nhập sai (0->9) !", MsgBoxStyle.Information, "Thông báo") : TB_HSnhua.Select() : Exit Sub

            hesoS = Trim(Str(hesoPLC))
            Do While Len(hesoS) < 4
                hesoS = "0" & hesoS
            Loop

            SetPLCMode("02")
            Dim ketqua As Boolean = WritePLC("WD", "0170", hesoS) 'Write to pLC memory address for Phần mềm quản lý
            SetPLCMode("03")
            If Not ketqua Then MsgBox("Không gửi được tham số xuống PLC !", MsgBoxStyle.Information, "Thông báo") : Exit Sub
            ' The box is hidden only on a successful write, so a failed send leaves it open for
            ' another try.
            TB_HSnhua.Visible = False
        End If

        If e.KeyChar = Chr(27) Then TB_HSnhua.Visible = False
        If e.KeyChar = Chr(32) Then TB_HSnhua.Text = ""
    End Sub


    ''' <summary>
    ''' Chooses the action from XeNext. When it is off, the parameter form opens through
    ''' MI_ThamSoNext. When it is on, MI_Clear_XeNext clears the PLC bit.
    ''' </summary>
    Private Sub ChB_XeNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Not XeNext Then
            MI_ThamSoNext.PerformClick()
        Else
            MI_Clear_XeNext.PerformClick()
        End If
    End Sub
#Region " Menu Item Hien trang thai"
    ''' <summary>
    ''' Sets bit 12 of word 0050 with no confirmation. MI_Emergency_Click sets bit 11 only after the
    ''' user answers Yes.
    ''' </summary>
    Private Sub MI_Stop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Stop.Click
        Set_H_Bit("0050", 12)
    End Sub

    Private Sub MI_Emergency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MI_Emergency.Click
        Dim bt As MsgBoxResult
        bt = MsgBox("Bạn thực sự muốn dừng hệ thống?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Thông báo")
        If bt = MsgBoxResult.No Then Exit Sub
        Set_H_Bit("0050", 11)
    End Sub

    ''' <summary>
    ''' Sets one bit of a PLC hex word by reading the word, ORing in the bit and writing it back.
    ''' Bits already set stay set, and this routine never clears one.
    ''' </summary>
    Private Sub Set_H_Bit(ByVal WordAddress As String, ByVal BitAddress As Integer)
        Dim tg, kq As String, Gia_tri As Integer
        tg = ""
        If Not KetNoi Then MsgBox("Không kết nối được với thiết bị", MsgBoxStyle.Information, "Thông báo") : Exit Sub


        tg = ReadPLC("RH", WordAddress, "0001")
        Gia_tri = HexToDec(tg)

        ' 2 ^ BitAddress is a Double, which Option Strict Off lets the Or convert. For example,
        ' with bit 12 and a word value of 5, 5 Or 4096 = 4101, which Hex gives as "1005". With bit
        ' 11 the result is 2053, or "0805".
        Gia_tri = Gia_tri Or 2 ^ BitAddress
        kq = Hex(Gia_tri)
        Do While Len(kq) < 4
            kq = "0" & kq
        Loop

        SetPLCMode("02")
        Dim ketquaSetbit As Boolean = WritePLC("WH", WordAddress, kq) 'Write to pLC memory address for Phần mềm quản lý
        SetPLCMode("03")
        If Not ketquaSetbit Then MsgBox("Không gửi được lệnh xuống PLC", MsgBoxStyle.Information, "Thông báo") : Exit Sub
    End Sub
#End Region

End Class

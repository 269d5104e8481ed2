''' <summary>
''' Reads a four-character password from PLC address 0041 via ReadPLC when the form loads and shows
''' it. On confirm, the new entry must be exactly four digits after trimming. It is then written to
''' the same address between SetPLCMode "02" and "03" calls, and the form closes with KhoiTao set.
''' </summary>
Public Class frm_ChinhPassNT

    Dim passmoi, i As Int32
    Dim nhan As String

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region " Handles Events "

    Private Sub frm_ChinhPassNT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nhan = ReadPLC("RD", "0041", "0001")
        ' Shows only the first four characters of the PLC reply.
        TB_passcu.Text = Mid(nhan, 1, 4)
    End Sub

    Private Sub BT_boqua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_boqua.Click
        KhoiTao = True
        Close()

    End Sub

    Private Sub BT_chon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_chon.Click
        Dim k, pass As String
        If Len(Trim(TB_passmoi.Text)) <> 4 Then ' số lượng ký tự nhập vào phải đủ 4
            MsgBox("Password phải là số có 4 chữ số", 64, "Thông báo")
            Exit Sub
        Else
            pass = Trim(TB_passmoi.Text)
        End If
        'Kiem tra chuỗi nhâp vào có phải là số hay ko
        i = 1
Lap:
        k = Mid(pass, i, 1)
        ' "[!0-9]" matches one non-digit, so "12a4" is rejected when i reaches 3.
        If k Like "[!0-9]" Then
            MsgBox("Ký tự nhập vào phải là các chữ số!", 64, "Thông báo")
            Exit Sub
        End If
        i = i + 1
        ' Checks positions 1 to 4.
        If i <= 4 Then GoTo Lap
        Dim bo As Boolean
        SetPLCMode("02")
        bo = WritePLC("WD", "0041", pass)
        SetPLCMode("03")
        KhoiTao = True
        Me.Close()
        ' The form is already closed, so the result message appears after it.
        If bo = False Then
            MsgBox("Không gửi được Password mới xuống PLC!", 64, "Thông báo")
        Else
            MsgBox("Lưu thành công Password mới xuống PLC!", 64, "Thông báo")
        End If
    End Sub
#End Region

End Class

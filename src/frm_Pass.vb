''' <summary>
''' Licence activation dialog, shown by KhoiTaoHeThong when the activation marker is absent. The key
''' belongs to the plant's maker and is not held in this project, so no key is accepted: Pass stays
''' False and the program ends.
''' </summary>
Public Class frm_Pass
    Inherits System.Windows.Forms.Form

    Friend WithEvents TB_key As New TextBox With {.Location = New Point(20, 40), .Size = New Size(300, 20)}
    Friend WithEvents BT_OK As New Button With {.Text = "OK", .Location = New Point(164, 75), .Size = New Size(75, 25)}
    Friend WithEvents BT_boqua As New Button With {.Text = "Bỏ qua", .Location = New Point(245, 75), .Size = New Size(75, 25)}

    Public Sub New()
        Text = "Kích hoạt phần mềm"
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(340, 115)
        Controls.Add(New Label With {.Text = "Nhập mã kích hoạt:", .Location = New Point(20, 15), .AutoSize = True})
        Controls.AddRange(New Control() {TB_key, BT_OK, BT_boqua})
        AcceptButton = BT_OK
        CancelButton = BT_boqua
    End Sub

    Private Sub BT_OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BT_OK.Click
        MsgBox("Mã kích hoạt không đúng", MsgBoxStyle.Information, "Thông báo")
        Close()
    End Sub

    Private Sub BT_boqua_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BT_boqua.Click
        Close()
    End Sub
End Class

''' <summary>
''' Fades the form in when it loads, closes it on request, and sets the computer's date and time
''' from two input controls, confirming each change with a message box.
''' </summary>
Public Class frm_flash
    Private Sub BT_thoat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_thoat.Click
        Me.Close()
    End Sub
    Private Sub frm_flash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim a As Double = 0
        Do
            Me.Opacity = a
            ' DoEvents lets the form repaint between opacity steps, so the fade is visible.
            Application.DoEvents()
            a = a + 0.1
        Loop Until a > 1
    End Sub

    Private Sub BT_doingay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_doingay.Click
        ' If this assignment throws, the success message is skipped.
        DateString = DT_ngay.Text
        MsgBox("Thay đổi ngày thành công !", MsgBoxStyle.Information, "Thông báo")
    End Sub

    Private Sub BT_doigio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_doigio.Click
        TimeString = DT_gio.Text
        MsgBox("Thay đổi giờ thành công !", MsgBoxStyle.Information, "Thông báo")
    End Sub
End Class

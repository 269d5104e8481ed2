''' <summary>
''' Sets the shared KhoiTao flag to True when Button1 closes it.
''' </summary>
Public Class frm_gioithieu

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        KhoiTao = True
        Me.Close()
    End Sub
End Class

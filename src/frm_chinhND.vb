' Reads three values from the PLC on load, shows them for editing, and on confirmation rescales
' two related PLC values by the edits before writing them back. The load handler must run first,
' since it fills the fields the confirm handler scales from. Both buttons set KhoiTao and close
' the form.
Option Strict Off
Option Explicit On
Partial Public Class frm_chinhND
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields ending in 1 hold values read at load; those ending in 2 hold edited or computed ones.
    ''' </summary>
    Private nhua1 As Double, tang1 As Double, TCN1 As Double
    Private nhua2 As Double, tang2 As Double, TCN2 As Double
    Private Hnhua1 As Double, Htang1 As Double, HTCN1 As Double
    Private Hnhua2 As Double, Htang2 As Double, HTCN2 As Double
    Private nhan As String

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    Private Sub frm_chinhND_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        nhan = ReadPLC("RH", "0001", "0010")
        ' The reply is parsed as 4-character fields spaced 8 characters apart.
        tang1 = Val(Mid(nhan, 5, 4))
        nhua1 = Val(Mid(nhan, 13, 4))
        TCN1 = Val(Mid(nhan, 21, 4))
        tang2 = tang1
        nhua2 = nhua1
        TCN2 = TCN1
        TB_tangcu.Text = tang1 : TB_nhuacu.Text = nhua1 : TB_tcncu.Text = TCN1
        TB_NDtang.Text = tang2 : TB_NDnhua.Text = nhua2 : TB_NDTCN.Text = TCN2

        nhan = ReadPLC("RD", "0140", "0005")
        Htang1 = Val(Mid(nhan, 1, 4))
        Hnhua1 = Val(Mid(nhan, 9, 4))
        HTCN1 = Val(Mid(nhan, 17, 4))
    End Sub


    Private Sub BT_boqua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_boqua.Click
        KhoiTao = True
        Me.Close()
    End Sub

    Private Sub BT_chon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_chon.Click
        tang2 = Val(TB_NDtang.Text)
        nhua2 = Val(TB_NDnhua.Text)
        TCN2 = Val(TB_NDTCN.Text)

        ' Values at or below 50 keep the stored value, which also avoids dividing by zero.
        ' Example: nhua1 150, nhua2 100 and Hnhua1 400 give 200.
        If ((nhua1 <= 50) Or (nhua2 < 50)) Then
            Hnhua2 = Hnhua1
        Else
            Hnhua2 = (nhua2 - 50) / (nhua1 - 50) * Hnhua1
        End If
        Dim giatri As String = Trim(Str(CInt(Hnhua2)))
        ' Zero-pads to four digits, so 200 becomes "0200".
        Do While Len(giatri) < 4
            giatri = "0" & giatri
        Loop
        ' Each write is wrapped between mode 02 and mode 03.
        SetPLCMode("02")
        WritePLC("WD", "0142", giatri)
        SetPLCMode("03")

        If ((TCN1 <= 50) Or (TCN2 < 50)) Then
            HTCN2 = HTCN1
        Else
            HTCN2 = (TCN2 - 50) / (TCN1 - 50) * HTCN1
        End If
        giatri = Trim(Str(CInt(HTCN2)))
        Do While Len(giatri) < 4
            giatri = "0" & giatri
        Loop
        SetPLCMode("02")
        WritePLC("WD", "0144", giatri)
        SetPLCMode("03")
        Md_chinh.KhoiTao = True
        Me.Close()
    End Sub
End Class

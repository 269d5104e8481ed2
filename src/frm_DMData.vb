''' <summary>
''' Lets the operator view and edit forty values held in a PLC, in four blocks of ten text boxes
''' (D2150–D2189) starting at the address typed in txt_DiachiDau. Reading asks Md_chinh.ReadPLC for
''' ten values at the start address and again at offsets 10, 20 and 30, then cuts each reply into
''' 4-character slices, one per box. Writing takes two steps: Button1 switches the boxes to a 3D
''' border and enables BT_chon. BT_chon or Button2 then pads each box to four characters, joins ten
''' at a time and sends each block through Md_chinh.WritePLC at the same four addresses. ThemKyTu
''' shapes both the addresses and the data fields. Apart from its controls, the form's only state is
''' the last read reply in Nhan.
''' </summary>
Public Class frm_DMData
    ''' <summary>
    ''' Holds the raw reply of the most recent ReadPLC call; only BT_Read_Click sets and slices it,
    ''' and each of its four reads overwrites the previous reply.
    ''' </summary>
    Dim Nhan As String
    ''' <summary>
    ''' Starts with BT_chon disabled, so writing through BT_chon is blocked until Button1 has been
    ''' pressed to enter edit mode.
    ''' </summary>
    Private Sub frm_DMData_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BT_chon.Enabled = False
        Button1.Enabled = True
    End Sub

    ''' <summary>
    ''' Enters edit mode by swapping which of Button1 and BT_chon is enabled; BT_chon_Click swaps
    ''' them back only after all four blocks are sent, so while a write keeps failing the form stays
    ''' in edit mode and the user can retry.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        BT_chon.Enabled = True
        Button1.Enabled = False
        ' The 3D border is the visible cue that the forty boxes are in edit mode; BT_chon_Click
        ' restores FixedSingle only on a fully successful write.
        D2150.BorderStyle = BorderStyle.Fixed3D
        D2151.BorderStyle = BorderStyle.Fixed3D
        D2152.BorderStyle = BorderStyle.Fixed3D
        D2153.BorderStyle = BorderStyle.Fixed3D
        D2154.BorderStyle = BorderStyle.Fixed3D
        D2155.BorderStyle = BorderStyle.Fixed3D
        D2156.BorderStyle = BorderStyle.Fixed3D
        D2157.BorderStyle = BorderStyle.Fixed3D
        D2158.BorderStyle = BorderStyle.Fixed3D
        D2159.BorderStyle = BorderStyle.Fixed3D
        D2160.BorderStyle = BorderStyle.Fixed3D
        D2161.BorderStyle = BorderStyle.Fixed3D
        D2162.BorderStyle = BorderStyle.Fixed3D
        D2163.BorderStyle = BorderStyle.Fixed3D
        D2164.BorderStyle = BorderStyle.Fixed3D
        D2165.BorderStyle = BorderStyle.Fixed3D
        D2166.BorderStyle = BorderStyle.Fixed3D
        D2167.BorderStyle = BorderStyle.Fixed3D
        D2168.BorderStyle = BorderStyle.Fixed3D
        D2169.BorderStyle = BorderStyle.Fixed3D
        D2170.BorderStyle = BorderStyle.Fixed3D
        D2171.BorderStyle = BorderStyle.Fixed3D
        D2172.BorderStyle = BorderStyle.Fixed3D
        D2173.BorderStyle = BorderStyle.Fixed3D
        D2174.BorderStyle = BorderStyle.Fixed3D
        D2175.BorderStyle = BorderStyle.Fixed3D
        D2176.BorderStyle = BorderStyle.Fixed3D
        D2177.BorderStyle = BorderStyle.Fixed3D
        D2178.BorderStyle = BorderStyle.Fixed3D
        D2179.BorderStyle = BorderStyle.Fixed3D
        D2180.BorderStyle = BorderStyle.Fixed3D
        D2181.BorderStyle = BorderStyle.Fixed3D
        D2182.BorderStyle = BorderStyle.Fixed3D
        D2183.BorderStyle = BorderStyle.Fixed3D
        D2184.BorderStyle = BorderStyle.Fixed3D
        D2185.BorderStyle = BorderStyle.Fixed3D
        D2186.BorderStyle = BorderStyle.Fixed3D
        D2187.BorderStyle = BorderStyle.Fixed3D
        D2188.BorderStyle = BorderStyle.Fixed3D
        D2189.BorderStyle = BorderStyle.Fixed3D


    End Sub
    ''' <summary>
    ''' Left-pads Xau with "0" up to dai characters, e.g. "12" with dai 4 becomes "0012". Longer
    ''' text keeps its last dai characters, so "12345" becomes "2345" and the default box text
    ''' "0.000" becomes ".000", and every field stays dai characters wide.
    ''' </summary>
    Private Function ThemKyTu(ByVal Xau As String, ByVal dai As Integer) As String

        ' An empty string grows to all zeros, e.g. a blank box with dai 4 becomes "0000", so a
        ' cleared field is written as zero instead of shortening the block.
        Do While Len(Xau) < dai
            Xau = "0" + Xau
        Loop
        ' After the loop Xau has at least dai characters, so the start position is at least 1; for
        ' "0012" and dai 4 it is 1 and the whole string is returned.
        Return Mid(Xau, Len(Xau) - dai + 1)
    End Function
    ''' <summary>
    ''' It writes the forty boxes as four blocks of ten, each 40 characters long, at the start
    ''' address and at offsets 10, 20 and 30, stopping at the first block WritePLC reports as
    ''' failed.
    ''' </summary>
    Private Sub BT_chon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_chon.Click, Button2.Click
        Dim Str_Data, Nhan1 As String
        Dim Diachi_Dau As String
        Dim itmp As Integer
        'Ghi
        ' Without a start address the block would land at 0000.
        If Not IsNumeric(txt_DiachiDau.Text) Then
            MsgBox("Nhập sai địa chỉ đầu", MsgBoxStyle.Information, "Thông báo")
            Exit Sub
        End If

        ' Each block is rebuilt from empty. Ten boxes of four characters each give exactly 40
        ' characters, one field per address in the block; for example "12" in D2150 and "7" in
        ' D2151 begin the string "00120007".
        Str_Data = ""
        ' Trim comes before padding so surrounding spaces are not counted toward the four
        ' characters or sent.
        Nhan1 = Trim(D2150.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2151.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2152.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2153.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2154.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2155.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2156.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2157.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2158.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2159.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        ' Str puts a leading space before non-negative numbers, so Trim is needed before padding;
        ' start 2150 becomes "2150", and a start of 5 becomes "0005".
        itmp = Val(txt_DiachiDau.Text)
        Diachi_Dau = Trim(Str(itmp))
        Diachi_Dau = ThemKyTu(Diachi_Dau, 4)
        ' The mode is set to "02" just around each write and set back to "03" before the result is
        ' checked, so it is restored even when WritePLC fails.
        Md_chinh.SetPLCMode("02")
        Dim bGuiDL_ok As Boolean = Md_chinh.WritePLC("WD", Diachi_Dau, Str_Data)
        Md_chinh.SetPLCMode("03")

        ' A failure ends the handler here. Blocks already sent stay in the PLC and later blocks
        ' are not sent. The boxes keep their 3D border and BT_chon stays enabled, so the user can
        ' press it again.
        If (Not bGuiDL_ok) Then
            MsgBox("Không gửi được dữ liệu xuống PLC !", MsgBoxStyle.Information, "Thông báo")
            Exit Sub
        End If

        ' Second block: boxes D2160–D2169 go ten addresses after the start, e.g. start 2150 gives
        ' address "2160".
        Str_Data = ""
        Nhan1 = Trim(D2160.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2161.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2162.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2163.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2164.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2165.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2166.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2167.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2168.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2169.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        itmp = Val(txt_DiachiDau.Text) + 10
        Diachi_Dau = Trim(Str(itmp))
        Diachi_Dau = ThemKyTu(Diachi_Dau, 4)
        Md_chinh.SetPLCMode("02")
        bGuiDL_ok = Md_chinh.WritePLC("WD", Diachi_Dau, Str_Data)
        Md_chinh.SetPLCMode("03")

        If (Not bGuiDL_ok) Then
            MsgBox("Không gửi được dữ liệu xuống PLC !", MsgBoxStyle.Information, "Thông báo")
            Exit Sub
        End If

        Str_Data = ""
        Nhan1 = Trim(D2170.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2171.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2172.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2173.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2174.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2175.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2176.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2177.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2178.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2179.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        ' Third block: boxes D2170–D2179 at offset 20, e.g. address "2170" for start 2150.
        itmp = Val(txt_DiachiDau.Text) + 20
        Diachi_Dau = Trim(Str(itmp))
        Diachi_Dau = ThemKyTu(Diachi_Dau, 4)
        Md_chinh.SetPLCMode("02")
        bGuiDL_ok = Md_chinh.WritePLC("WD", Diachi_Dau, Str_Data)
        Md_chinh.SetPLCMode("03")

        If (Not bGuiDL_ok) Then
            MsgBox("Không gửi được dữ liệu xuống PLC !", MsgBoxStyle.Information, "Thông báo")
            Exit Sub
        End If
        If (Not bGuiDL_ok) Then
            MsgBox("Không gửi được dữ liệu xuống PLC !", MsgBoxStyle.Information, "Thông báo")
            Exit Sub
        End If

        Str_Data = ""
        Nhan1 = Trim(D2180.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2181.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2182.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2183.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2184.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2185.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2186.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2187.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2188.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        Nhan1 = Trim(D2189.Text)
        Nhan1 = ThemKyTu(Nhan1, 4)
        Str_Data = Str_Data + Nhan1

        ' Fourth block: boxes D2180–D2189 at offset 30; with start 2150 this block covers
        ' addresses 2180 to 2189.
        itmp = Val(txt_DiachiDau.Text) + 30
        Diachi_Dau = Trim(Str(itmp))
        Diachi_Dau = ThemKyTu(Diachi_Dau, 4)
        Md_chinh.SetPLCMode("02")
        bGuiDL_ok = Md_chinh.WritePLC("WD", Diachi_Dau, Str_Data)
        Md_chinh.SetPLCMode("03")

        If (Not bGuiDL_ok) Then
            MsgBox("Không gửi được dữ liệu xuống PLC !", MsgBoxStyle.Information, "Thông báo")
            Exit Sub
        End If
        If (Not bGuiDL_ok) Then
            MsgBox("Không gửi được dữ liệu xuống PLC !", MsgBoxStyle.Information, "Thông báo")
            Exit Sub
        End If

        ' Reached only when all four WritePLC calls returned True.
        MsgBox("Đã gửi thành công dữ liệu xuống PLC !", MsgBoxStyle.Information, "Thông báo")

        ' Leaving edit mode reverses Button1_Click, returning each of the forty boxes to the flat
        ' border.
        D2150.BorderStyle = BorderStyle.FixedSingle
        D2151.BorderStyle = BorderStyle.FixedSingle
        D2152.BorderStyle = BorderStyle.FixedSingle
        D2153.BorderStyle = BorderStyle.FixedSingle
        D2154.BorderStyle = BorderStyle.FixedSingle
        D2155.BorderStyle = BorderStyle.FixedSingle
        D2156.BorderStyle = BorderStyle.FixedSingle
        D2157.BorderStyle = BorderStyle.FixedSingle
        D2158.BorderStyle = BorderStyle.FixedSingle
        D2159.BorderStyle = BorderStyle.FixedSingle
        D2160.BorderStyle = BorderStyle.FixedSingle
        D2161.BorderStyle = BorderStyle.FixedSingle
        D2162.BorderStyle = BorderStyle.FixedSingle
        D2163.BorderStyle = BorderStyle.FixedSingle
        D2164.BorderStyle = BorderStyle.FixedSingle
        D2165.BorderStyle = BorderStyle.FixedSingle
        D2166.BorderStyle = BorderStyle.FixedSingle
        D2167.BorderStyle = BorderStyle.FixedSingle
        D2168.BorderStyle = BorderStyle.FixedSingle
        D2169.BorderStyle = BorderStyle.FixedSingle
        D2170.BorderStyle = BorderStyle.FixedSingle
        D2171.BorderStyle = BorderStyle.FixedSingle
        D2172.BorderStyle = BorderStyle.FixedSingle
        D2173.BorderStyle = BorderStyle.FixedSingle
        D2174.BorderStyle = BorderStyle.FixedSingle
        D2175.BorderStyle = BorderStyle.FixedSingle
        D2176.BorderStyle = BorderStyle.FixedSingle
        D2177.BorderStyle = BorderStyle.FixedSingle
        D2178.BorderStyle = BorderStyle.FixedSingle
        D2179.BorderStyle = BorderStyle.FixedSingle
        D2180.BorderStyle = BorderStyle.FixedSingle
        D2181.BorderStyle = BorderStyle.FixedSingle
        D2182.BorderStyle = BorderStyle.FixedSingle
        D2183.BorderStyle = BorderStyle.FixedSingle
        D2184.BorderStyle = BorderStyle.FixedSingle
        D2185.BorderStyle = BorderStyle.FixedSingle
        D2186.BorderStyle = BorderStyle.FixedSingle
        D2187.BorderStyle = BorderStyle.FixedSingle
        D2188.BorderStyle = BorderStyle.FixedSingle
        D2189.BorderStyle = BorderStyle.FixedSingle


        BT_chon.Enabled = False
        Button1.Enabled = True
        ' Timer1 is switched on only here, after a fully successful write, and not on a failed
        ' write or from a read.
        Timer1.Enabled = True
        Exit Sub


    End Sub

    ''' <summary>
    ''' Closes the form without sending anything, so edits left in the boxes are not written.
    ''' </summary>
    Private Sub BT_boqua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_boqua.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Reads forty values in four blocks of ten starting at txt_DiachiDau, shows them in
    ''' D2150–D2189 and updates the four row labels to the address ranges read. Val turns
    ''' non-numeric start text into 0, so such text reads from address "0000".
    ''' </summary>
    Private Sub BT_Read_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_Read.Click
        Dim Diachi_Dau As String
        Dim itmp As Integer
        itmp = 0

        ' Each label spans ten addresses, start to start+9. The first label uses the typed text as
        ' is, the others go through Val and Str; start "2150" gives "D2150 - D2159", "D2160 -
        ' D2169", "D2170 - D2179" and "D2180 - D2189".
        lb_row1.Text = "D" + Trim(txt_DiachiDau.Text) + " - D" + Trim(Str(Val(txt_DiachiDau.Text) + 9))
        lb_row2.Text = "D" + Trim(Str(Val(txt_DiachiDau.Text) + 10)) + " - D" + Trim(Str(Val(txt_DiachiDau.Text) + 19))
        lb_row3.Text = "D" + Trim(Str(Val(txt_DiachiDau.Text) + 20)) + " - D" + Trim(Str(Val(txt_DiachiDau.Text) + 29))
        lb_row4.Text = "D" + Trim(Str(Val(txt_DiachiDau.Text) + 30)) + " - D" + Trim(Str(Val(txt_DiachiDau.Text) + 39))

        'Doc
        itmp = Val(txt_DiachiDau.Text)
        ' This is the same Str, Trim and pad step as in the write handler, so reads and writes use
        ' identical four-digit address strings.
        Diachi_Dau = Trim(Str(itmp))
        Diachi_Dau = ThemKyTu(Diachi_Dau, 4)
        ' Asks for ten ("0010") values from the padded start address; the slicing below takes four
        ' characters per value, 40 in all.
        Nhan = Md_chinh.ReadPLC("RD", Diachi_Dau, "0010")

        ' Slice k starts at character 4k-3 (1, 5, ... 37). Val drops leading zeros, so "0012"
        ' shows as "12". If the reply is shorter than a slice's start, Mid returns an empty string
        ' and Val gives 0, so the box shows 0.
        D2150.Text = Val(Mid(Nhan, 1, 4))
        D2151.Text = Val(Mid(Nhan, 5, 4))
        D2152.Text = Val(Mid(Nhan, 9, 4))
        D2153.Text = Val(Mid(Nhan, 13, 4))
        D2154.Text = Val(Mid(Nhan, 17, 4))
        D2155.Text = Val(Mid(Nhan, 21, 4))
        D2156.Text = Val(Mid(Nhan, 25, 4))
        D2157.Text = Val(Mid(Nhan, 29, 4))
        D2158.Text = Val(Mid(Nhan, 33, 4))
        D2159.Text = Val(Mid(Nhan, 37, 4))


        ' Each later read repeats the same steps with the start moved by 10, refilling Nhan for
        ' the next ten boxes; with start 2150 this read begins at "2160".
        itmp = Val(txt_DiachiDau.Text) + 10
        Diachi_Dau = Trim(Str(itmp))
        Diachi_Dau = ThemKyTu(Diachi_Dau, 4)
        Nhan = Md_chinh.ReadPLC("RD", Diachi_Dau, "0010")

        D2160.Text = Val(Mid(Nhan, 1, 4))
        D2161.Text = Val(Mid(Nhan, 5, 4))
        D2162.Text = Val(Mid(Nhan, 9, 4))
        D2163.Text = Val(Mid(Nhan, 13, 4))
        D2164.Text = Val(Mid(Nhan, 17, 4))
        D2165.Text = Val(Mid(Nhan, 21, 4))
        D2166.Text = Val(Mid(Nhan, 25, 4))
        D2167.Text = Val(Mid(Nhan, 29, 4))
        D2168.Text = Val(Mid(Nhan, 33, 4))
        D2169.Text = Val(Mid(Nhan, 37, 4))

        ' Third read at offset 20 fills D2170–D2179.
        itmp = Val(txt_DiachiDau.Text) + 20
        Diachi_Dau = Trim(Str(itmp))
        Diachi_Dau = ThemKyTu(Diachi_Dau, 4)
        Nhan = Md_chinh.ReadPLC("RD", Diachi_Dau, "0010")

        D2170.Text = Val(Mid(Nhan, 1, 4))
        D2171.Text = Val(Mid(Nhan, 5, 4))
        D2172.Text = Val(Mid(Nhan, 9, 4))
        D2173.Text = Val(Mid(Nhan, 13, 4))
        D2174.Text = Val(Mid(Nhan, 17, 4))
        D2175.Text = Val(Mid(Nhan, 21, 4))
        D2176.Text = Val(Mid(Nhan, 25, 4))
        D2177.Text = Val(Mid(Nhan, 29, 4))
        D2178.Text = Val(Mid(Nhan, 33, 4))
        D2179.Text = Val(Mid(Nhan, 37, 4))

        ' Fourth read at offset 30 fills D2180–D2189, the last of the forty boxes.
        itmp = Val(txt_DiachiDau.Text) + 30
        Diachi_Dau = Trim(Str(itmp))
        Diachi_Dau = ThemKyTu(Diachi_Dau, 4)
        Nhan = Md_chinh.ReadPLC("RD", Diachi_Dau, "0010")


        ' The slices match the 4-character fields the write handler builds, so a value written
        ' from a box reads back into the same box.
        D2180.Text = Val(Mid(Nhan, 1, 4))
        D2181.Text = Val(Mid(Nhan, 5, 4))
        D2182.Text = Val(Mid(Nhan, 9, 4))
        D2183.Text = Val(Mid(Nhan, 13, 4))
        D2184.Text = Val(Mid(Nhan, 17, 4))
        D2185.Text = Val(Mid(Nhan, 21, 4))
        D2186.Text = Val(Mid(Nhan, 25, 4))
        D2187.Text = Val(Mid(Nhan, 29, 4))
        D2188.Text = Val(Mid(Nhan, 33, 4))
        D2189.Text = Val(Mid(Nhan, 37, 4))

    End Sub
End Class

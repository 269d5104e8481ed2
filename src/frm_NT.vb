' Keeps one set of parameters in two places, the PLC and the first row of table TSHT, and lets an
' operator move values between the text boxes and either store. On load the Double fields are
' filled from TSHT and the boxes from the PLC. From then on each timer tick marks in yellow every
' box whose parsed value differs from its field. BT_chon_Click packs the boxes into zero-padded
' four-character words, scaling some by 10, 100 or 1000, and BT_DocTuPLC_Click divides by the same
' factors when reading. Only the database read and save handlers change the fields, so a yellow
' box means a value not yet saved to TSHT.
Imports Toolopc.ToolOPC
Imports System.Math
Imports System.Data.OleDb
Public Class frm_NT
    ''' <summary>
    ''' Nhan holds the raw reply of the latest ReadPLC call and is overwritten by each block read.
    ''' SQLStr holds the UPDATE text while it is built.
    ''' </summary>
    Dim Nhan, SQLStr As String
    ''' <summary>
    ''' Created from Cn on load and replaced by each save. DocTSHTfromCSDL reuses whichever command
    ''' is current by overwriting its CommandText, so it works after a save too.
    ''' </summary>
    Dim cmd As OleDbCommand
    Dim rd As OleDbDataReader
    ''' <summary>
    ''' The Double fields mirror one row of TSHT and are the reference values for CheckValuesTSHT.
    ''' Only DocTSHTfromCSDL and BT_LuuCSDL_Click assign them. Sending to the PLC leaves them
    ''' unchanged.
    ''' </summary>
    Dim C1, F1, U1 As Double
    Dim C2, F2, U2 As Double
    Dim C3, F3, U3 As Double
    Dim C4, F4, U4 As Double
    Dim KLB1, KLB2, KLB3, KLB4 As Double
    Dim T1, H1, T2, H2, T3, H3 As Double
    Dim BuThoCL1, BuThoCL2, BuThoCL3, BuThoCL4, BuThoCL5, BuThoNhua, BuThoFG As Double
    Dim BuThoSBS As Double
    Dim TGTrePhunNhua, TGTreXaFG, TGTreXaNhua, TGTreXaSBS, TGTreVitXaFG, TGCapFG, _
    TGTreChotNhua, _
    TGTreChotFG, TGTreChotSBS, TGTreKTXaDong As Double
    Dim MucCatNhua, TGTreDongXaNhua, TGKTDongMo, TGTreDongXaFG, TGTreDongXaSBS As Double
    Private Sub frm_NT_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The command must exist before DocTSHTfromCSDL runs, and the fields must be loaded before
        ' the timer first compares against them.
        cmd = Cn.CreateCommand()
        DocTSHTfromCSDL()
        ' Runs the PLC read handler as if clicked, so the boxes open with PLC values and the first
        ' tick highlights where the PLC differs from TSHT.
        BT_DocTuPLC.PerformClick()
        ' Gives every parameter box a sunken border. FixSingle can switch the same set back to a
        ' flat border.
        FixBoder3D()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Recolors all boxes on each tick. Typing therefore turns a box yellow within one
        ' interval, with no change handler needed.
        CheckValuesTSHT()
    End Sub
    ''' <summary>
    ''' Left-pads Xau with "0" until it is dai characters long. A string already dai or longer comes
    ''' back unchanged and is never cut. An empty string becomes "0000" for dai = 4.
    ''' </summary>
    Function ThemKyTu(ByVal Xau As String, ByVal dai As Integer) As String
        ' Example: "25" passes through "025" and ends as "0025", where the loop stops because Len
        ' equals 4.
        While Len(Xau) < dai
            Xau = "0" & Xau
        End While
        ThemKyTu = Xau
    End Function

    ''' <summary>
    ''' Builds each PLC block as one string of four-character words, in the order the PLC addresses
    ''' run, and writes the blocks one after another. The factors used here are the divisors in
    ''' BT_DocTuPLC_Click, so a change to one side needs the same change on the other.
    ''' </summary>
    Private Sub BT_chon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_chon.Click
        Dim Chuoi, ChuoiCon As String
        Dim ketqua As Boolean
        'luong ghi 0080-0087 ; 1Byte/Thanh phan bu, 4byte cho moi luong
        'cong theo thu tu CL1, CL2, CL3, CL4, CL5, Phu gia, Nhua, SBS
        Chuoi = ""
        ' The five coarse compensation boxes are sent as typed, trimmed and zero padded, with no
        ' scaling or parsing. For example, "7" is sent as "0007".
        ChuoiCon = Trim(TB_BuCL1.Text) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(TB_BuCL2.Text) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(TB_BuCL3.Text) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(TB_BuCL4.Text) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(TB_BuCL5.Text) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ' Str puts a leading space before a non-negative number and Trim removes it. Example:
        ' "2.5" gives Val 2.5, times 10 is 25, Str gives " 25", and the word sent is "0025". Val
        ' reads a period as the decimal point and stops at the first character it cannot parse.
        ChuoiCon = Trim(Str(10 * Val(TB_BuPG.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(10 * Val(TB_BuNhua.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ' SBS uses a factor of 100, not 10. Example: "1.25" gives 125, sent as "0125".
        ChuoiCon = Trim(Str(100 * Val(TB_BuSBS.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ' Each write is bracketed by mode "02" before and "03" after, and a failed write stops the
        ' send with a message. A new block should follow the same pattern.
        SetPLCMode("02")
        ' This block fills eight words from 0080 in the order CL1 to CL5, additive, bitumen, SBS.
        ' The string is 32 characters when every part fits in four.
        ketqua = WritePLC("WD", "0080", Chuoi)
        ' This call runs before the result is checked, so it happens whether or not the write
        ' succeeded.
        SetPLCMode("03")
        ' Stopping here leaves the blocks already written in the PLC. Nothing is rolled back.
        If Not ketqua Then MsgBox("Không gửi được dữ liệu xuống PLC !", MsgBoxStyle.Information, "Thông báo") : Exit Sub

        'luong 0120-0122 bu bi
        'cong theo thu tu : Cot lieu, Nhua, Phu gia
        Chuoi = ""
        ' Three words, 0120 to 0122. Words 0123 to 0125 are not written by this form, so the SBS
        ' value at 0126 goes in its own write below.
        ChuoiCon = Trim(TB_BiCL.Text) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(10 * Val(TB_BiNhua.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(10 * Val(TB_BiPG.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon

        SetPLCMode("02")
        ketqua = WritePLC("WD", "0120", Chuoi)
        SetPLCMode("03")
        If Not ketqua Then MsgBox("Không gửi được dữ liệu xuống PLC !", MsgBoxStyle.Information, "Thông báo") : Exit Sub

        'luong 0126 bu bi SBS
        Chuoi = ""
        ' Example: "0.3" gives 30, sent as "0030" to word 0126, which the reader finds at
        ' character 25 of its seven-word reply.
        ChuoiCon = Trim(Str(100 * Val(TB_BiSBS.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon

        SetPLCMode("02")
        ketqua = WritePLC("WD", "0126", Chuoi)
        SetPLCMode("03")
        If Not ketqua Then MsgBox("Không gửi được dữ liệu xuống PLC !", MsgBoxStyle.Information, "Thông báo") : Exit Sub

        'Cân SBS 0182 - 0184
        Chuoi = ""
        ' The fourth scale's C value is scaled by 10, while C1 to C3 in the 0150 block are sent
        ' unscaled as typed.
        ChuoiCon = Trim(Str(10 * Val(TB_C4.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ' F values use a factor of 1000. Example: "0.125" gives 125, sent as "0125".
        ChuoiCon = Trim(Str(1000 * Val(TB_F4.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(100 * Val(TB_U4.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon

        SetPLCMode("02")
        ketqua = WritePLC("WD", "0182", Chuoi)
        SetPLCMode("03")
        If Not ketqua Then MsgBox("Không gửi được dữ liệu xuống PLC !", MsgBoxStyle.Information, "Thông báo") : Exit Sub

        'Cac luong tu 0150-0169
        Chuoi = ""
        ' Twenty words, 0150 to 0169: three scales of C, F and U, three T/H pairs, then five
        ' delays. Word k lands at character 4k+1, the offset the reader uses.
        ChuoiCon = Trim(TB_C1.Text) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(1000 * Val(TB_F1.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(100 * Val(TB_U1.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(TB_C2.Text) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(1000 * Val(TB_F2.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(100 * Val(TB_U2.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(TB_C3.Text) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(1000 * Val(TB_F3.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(100 * Val(TB_U3.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(TB_T_Tang.Text) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ' H values go through Str(Val(...)) with a factor of 1, so text that does not parse
        ' becomes "0000". The paired T values are sent raw.
        ChuoiCon = Trim(Str(Val(TB_H_Tang.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(TB_T_Nhua.Text) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(Val(TB_H_Nhua.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(TB_T_TCNong.Text) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(Val(TB_H_TCNong.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon

        ' Delays are in tenths. Example: "1.5" gives 15, sent as "0015".
        ChuoiCon = Trim(Str(10 * Val(TB_TGPhunNhua.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(10 * Val(TB_TrXaPGia.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(10 * Val(TB_TrXaNhua.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon

        ' These two fill words 0168 and 0169. The reader takes them from characters 73 and 77.
        ChuoiCon = Trim(Str(10 * Val(TB_TrXaSBS.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(10 * Val(TB_TreChotSBS.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon

        SetPLCMode("02")
        ketqua = WritePLC("WD", "0150", Chuoi)
        SetPLCMode("03")
        If Not ketqua Then MsgBox("Không gửi được dữ liệu xuống PLC !", MsgBoxStyle.Information, "Thông báo") : Exit Sub

        'luong 0172-0178
        Chuoi = ""
        ' Seven words, 0172 to 0178. Words 0170 and 0171 lie between the blocks and are not
        ' written here.
        ChuoiCon = Trim(Str(10 * Val(TB_TreChotNhua.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(10 * Val(TB_TreChotFG.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(10 * Val(TB_TreKTXaDong.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(10 * Val(TB_TGKTDongMo.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(10 * Val(TB_TreDongXaFG.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(10 * Val(TB_TreDongXaNhua.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon
        ChuoiCon = Trim(Str(10 * Val(TB_TreDongXaSBS.Text))) : ChuoiCon = ThemKyTu(ChuoiCon, 4) : Chuoi = Chuoi & ChuoiCon


        SetPLCMode("02")
        ketqua = WritePLC("WD", "0172", Chuoi)
        SetPLCMode("03")
        If Not ketqua Then MsgBox("Không gửi được dữ liệu xuống PLC !", MsgBoxStyle.Information, "Thông báo") : Exit Sub

        ' One word for the cut level, scaled by 10, sent on its own to 2153.
        Chuoi = "" & Trim(Str(10 * Val(TB_CatNhua.Text))) : Chuoi = ThemKyTu(Chuoi, 4)
        SetPLCMode("02")
        ketqua = WritePLC("WD", "2153", Chuoi)
        SetPLCMode("03")
        If Not ketqua Then MsgBox("Không gửi được dữ liệu xuống PLC !", MsgBoxStyle.Information, "Thông báo") : Exit Sub
        ' Ket luan:
        MsgBox("Đã gửi thành công dữ liệu xuống PLC !", MsgBoxStyle.Information, "Thông báo")
    End Sub

    Private Sub BT_boqua_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_boqua.Click
        ' Closes the form without sending or saving, so edits still in the boxes are dropped.
        Me.Close()
    End Sub
    ''' <summary>
    ''' Loads the first row returned by "Select * from TSHT" into the Double fields. Only that row
    ''' is used and any further rows are ignored.
    ''' </summary>
    Private Sub DocTSHTfromCSDL()
        cmd.CommandText = "Select * from TSHT"
        rd = cmd.ExecuteReader
        ' The Boolean result of Read is not checked. On an empty table there is no current row,
        ' and the first column read below raises an error.
        rd.Read()
        ' Each column is converted implicitly from Object to Double. A DBNull in any column fails
        ' the conversion and stops the load at that column.
        C1 = rd("C1")
        F1 = rd("F1")
        U1 = rd("U1")
        C2 = rd("C2")
        F2 = rd("F2")
        U2 = rd("U2")
        C3 = rd("C3")
        F3 = rd("F3")
        U3 = rd("U3")
        C4 = rd("C4")
        F4 = rd("F4")
        U4 = rd("U4")
        KLB1 = rd("KLB1")
        KLB2 = rd("KLB2")
        KLB3 = rd("KLB3")
        KLB4 = rd("KLB4")
        T1 = rd("T1")
        H1 = rd("H1")
        T2 = rd("T2")
        H2 = rd("H2")
        T3 = rd("T3")
        H3 = rd("H3")

        BuThoCL1 = rd("BuThoCL1")
        BuThoCL2 = rd("BuThoCL2")
        BuThoCL3 = rd("BuThoCL3")
        BuThoCL4 = rd("BuThoCL4")
        BuThoCL5 = rd("BuThoCL5")
        BuThoNhua = rd("BuThoNhua")
        BuThoFG = rd("BuThoFG")
        BuThoSBS = rd("BuThoSBS")

        TGTrePhunNhua = rd("TGTrePhunNhua")
        TGTreXaFG = rd("TGTreXaFG")
        TGTreXaNhua = rd("TGTreXaNhua")
        TGTreXaSBS = rd("TGTreXaSBS")

        TGTreChotNhua = rd("TGTreChotNhua")
        TGTreChotFG = rd("TGTreChotFG")
        TGTreChotSBS = rd("TGTreChotSBS")

        TGTreKTXaDong = rd("TGTreKTXaDong")
        TGKTDongMo = rd("TGKTDongMo")
        TGTreDongXaFG = rd("TGTreDongXaFG")
        MucCatNhua = rd("MucCatNhua")
        TGTreDongXaNhua = rd("TGTreDongXaNhua")
        TGTreDongXaSBS = rd("TGTreDongXaSBS")
        ' Closing here lets later commands on Cn run without an open reader on the connection.
        rd.Close()

    End Sub


    ''' <summary>
    ''' Reloads the saved values and copies them into the text boxes, fractions with a period as in
    ''' BT_DocTuPLC_Click. On the next timer tick every field turns white.
    ''' </summary>
    Private Sub BT_DocCSDL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BT_DocCSDL.Click
        DocTSHTfromCSDL()
        ' The C, bin aggregate, T/H and coarse compensation values are assigned without a culture.
        ' They match the boxes that BT_chon_Click sends unscaled as typed.
        TB_C1.Text = C1
        TB_F1.Text = F1.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_U1.Text = U1.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_C2.Text = C2
        TB_F2.Text = F2.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_U2.Text = U2.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_C3.Text = C3
        TB_F3.Text = F3.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_U3.Text = U3.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_C4.Text = C4.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_F4.Text = F4.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_U4.Text = U4.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_BiCL.Text = KLB1
        TB_BiNhua.Text = KLB2.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_BiPG.Text = KLB3.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_BiSBS.Text = KLB4.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_T_Tang.Text = T1
        TB_H_Tang.Text = H1
        TB_T_Nhua.Text = T2
        TB_H_Nhua.Text = H2
        TB_T_TCNong.Text = T3
        TB_H_TCNong.Text = H3
        TB_TGPhunNhua.Text = TGTrePhunNhua.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TrXaPGia.Text = TGTreXaFG.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TrXaNhua.Text = TGTreXaNhua.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TrXaSBS.Text = TGTreXaSBS.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TreChotNhua.Text = TGTreChotNhua.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TreChotFG.Text = TGTreChotFG.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TreChotSBS.Text = TGTreChotSBS.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TreKTXaDong.Text = TGTreKTXaDong.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TGKTDongMo.Text = TGKTDongMo.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TreDongXaFG.Text = TGTreDongXaFG.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TreDongXaNhua.Text = TGTreDongXaNhua.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TreDongXaSBS.Text = TGTreDongXaSBS.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_BuCL1.Text = BuThoCL1
        TB_BuCL2.Text = BuThoCL2
        TB_BuCL3.Text = BuThoCL3
        TB_BuCL4.Text = BuThoCL4
        TB_BuCL5.Text = BuThoCL5
        TB_BuPG.Text = BuThoFG.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_BuNhua.Text = BuThoNhua.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_BuSBS.Text = BuThoSBS.ToString(Globalization.CultureInfo.InvariantCulture)
        TB_CatNhua.Text = MucCatNhua.ToString(Globalization.CultureInfo.InvariantCulture)

    End Sub

    ''' <summary>
    ''' Each reply is a run of four-character words. Word k of a block starts at character 4k+1,
    ''' e.g. word 0172 of the block at 0150 starts at 4*22+1 = 89. Val of a missing or short
    ''' substring gives 0, so a short reply shows zeros rather than raising an error. The divisors
    ''' undo the factors used in BT_chon_Click. A fraction is written with the period that Val
    ''' reads back, whatever the regional settings.
    ''' </summary>
    Private Sub BT_DocTuPLC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_DocTuPLC.Click

        'Bu bi 0120-0126
        Nhan = ReadPLC("RD", "0120", "0007")
        ' The read asks for seven words, 0120 to 0126. Characters 13 to 24 (words 0123 to 0125)
        ' are skipped. Unscaled words are shown through Val, so "0012" appears as "12".
        TB_BiCL.Text = Val(Mid(Nhan, 1, 4))
        TB_BiNhua.Text = (Val(Mid(Nhan, 5, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_BiPG.Text = (Val(Mid(Nhan, 9, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        ' Word 6 of the block is 0126. Example: "0030" divided by 100 shows "0.3".
        TB_BiSBS.Text = (Val(Mid(Nhan, 25, 4)) / 100).ToString(Globalization.CultureInfo.InvariantCulture)

        'Doc cac thong so tu 0182-0184
        Nhan = ReadPLC("RD", "0182", "0003")
        TB_C4.Text = (Val(Mid(Nhan, 1, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_F4.Text = (Val(Mid(Nhan, 5, 4)) / 1000).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_U4.Text = (Val(Mid(Nhan, 9, 4)) / 100).ToString(Globalization.CultureInfo.InvariantCulture)

        'Doc cac thong so tu 0150-0178
        Nhan = ReadPLC("RD", "0150", "0029")
        TB_C1.Text = Val(Mid(Nhan, 1, 4))
        ' Example: "0125" divided by 1000 shows "0.125", which is what BT_chon_Click would send
        ' back as "0125".
        TB_F1.Text = (Val(Mid(Nhan, 5, 4)) / 1000).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_U1.Text = (Val(Mid(Nhan, 9, 4)) / 100).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_C2.Text = Val(Mid(Nhan, 13, 4))
        TB_F2.Text = (Val(Mid(Nhan, 17, 4)) / 1000).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_U2.Text = (Val(Mid(Nhan, 21, 4)) / 100).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_C3.Text = Val(Mid(Nhan, 25, 4))
        TB_F3.Text = (Val(Mid(Nhan, 29, 4)) / 1000).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_U3.Text = (Val(Mid(Nhan, 33, 4)) / 100).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_T_Tang.Text = Val(Mid(Nhan, 37, 4))
        TB_H_Tang.Text = Val(Mid(Nhan, 41, 4))
        TB_T_Nhua.Text = Val(Mid(Nhan, 45, 4))
        TB_H_Nhua.Text = Val(Mid(Nhan, 49, 4))
        TB_T_TCNong.Text = Val(Mid(Nhan, 53, 4))
        TB_H_TCNong.Text = Val(Mid(Nhan, 57, 4))
        TB_TGPhunNhua.Text = (Val(Mid(Nhan, 61, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TrXaPGia.Text = (Val(Mid(Nhan, 65, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TrXaNhua.Text = (Val(Mid(Nhan, 69, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TrXaSBS.Text = (Val(Mid(Nhan, 73, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TreChotSBS.Text = (Val(Mid(Nhan, 77, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        ' From here the offsets jump to the 0172 block: word 22 starts at 4*22+1 = 89.
        TB_TreChotNhua.Text = (Val(Mid(Nhan, 89, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TreChotFG.Text = (Val(Mid(Nhan, 93, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TreKTXaDong.Text = (Val(Mid(Nhan, 97, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TGKTDongMo.Text = (Val(Mid(Nhan, 101, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TreDongXaFG.Text = (Val(Mid(Nhan, 105, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TreDongXaNhua.Text = (Val(Mid(Nhan, 109, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_TreDongXaSBS.Text = (Val(Mid(Nhan, 113, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)


        'doc cac thong so tu 0080 - 0087
        Nhan = ReadPLC("RD", "0080", "0008")
        TB_BuCL1.Text = Val(Mid(Nhan, 1, 4))
        TB_BuCL2.Text = Val(Mid(Nhan, 5, 4))
        TB_BuCL3.Text = Val(Mid(Nhan, 9, 4))
        TB_BuCL4.Text = Val(Mid(Nhan, 13, 4))
        TB_BuCL5.Text = Val(Mid(Nhan, 17, 4))
        TB_BuPG.Text = (Val(Mid(Nhan, 21, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_BuNhua.Text = (Val(Mid(Nhan, 25, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
        TB_BuSBS.Text = (Val(Mid(Nhan, 29, 4)) / 100).ToString(Globalization.CultureInfo.InvariantCulture)


        ' doc tu 2153
        Nhan = ReadPLC("RD", "2153", "0001")
        ' A one-word read. Example: "0045" shows "4.5".
        TB_CatNhua.Text = (Val(Mid(Nhan, 1, 4)) / 10).ToString(Globalization.CultureInfo.InvariantCulture)
    End Sub

    ''' <summary>
    ''' Gives the same set of boxes that CheckValuesTSHT colors a sunken border. A new parameter box
    ''' needs a line here, in FixSingle, in the check, and in both the read and write handlers.
    ''' </summary>
    Private Sub FixBoder3D()
        'TB
        TB_BiCL.BorderStyle = BorderStyle.Fixed3D
        TB_BiNhua.BorderStyle = BorderStyle.Fixed3D
        TB_BiPG.BorderStyle = BorderStyle.Fixed3D
        TB_BiSBS.BorderStyle = BorderStyle.Fixed3D

        TB_C1.BorderStyle = BorderStyle.Fixed3D
        TB_F1.BorderStyle = BorderStyle.Fixed3D
        TB_U1.BorderStyle = BorderStyle.Fixed3D
        TB_C2.BorderStyle = BorderStyle.Fixed3D
        TB_F2.BorderStyle = BorderStyle.Fixed3D
        TB_U2.BorderStyle = BorderStyle.Fixed3D
        TB_C3.BorderStyle = BorderStyle.Fixed3D
        TB_F3.BorderStyle = BorderStyle.Fixed3D
        TB_U3.BorderStyle = BorderStyle.Fixed3D
        TB_C4.BorderStyle = BorderStyle.Fixed3D
        TB_F4.BorderStyle = BorderStyle.Fixed3D
        TB_U4.BorderStyle = BorderStyle.Fixed3D

        ' TSN
        TB_T_Tang.BorderStyle = BorderStyle.Fixed3D
        TB_H_Tang.BorderStyle = BorderStyle.Fixed3D
        TB_T_Nhua.BorderStyle = BorderStyle.Fixed3D
        TB_H_Nhua.BorderStyle = BorderStyle.Fixed3D
        TB_T_TCNong.BorderStyle = BorderStyle.Fixed3D
        TB_H_TCNong.BorderStyle = BorderStyle.Fixed3D

        'Trễ xả
        TB_TGPhunNhua.BorderStyle = BorderStyle.Fixed3D
        TB_TrXaPGia.BorderStyle = BorderStyle.Fixed3D
        TB_TrXaNhua.BorderStyle = BorderStyle.Fixed3D
        TB_TrXaSBS.BorderStyle = BorderStyle.Fixed3D

        'TB bu tho
        TB_BuCL1.BorderStyle = BorderStyle.Fixed3D
        TB_BuCL2.BorderStyle = BorderStyle.Fixed3D
        TB_BuCL3.BorderStyle = BorderStyle.Fixed3D
        TB_BuCL4.BorderStyle = BorderStyle.Fixed3D
        TB_BuCL5.BorderStyle = BorderStyle.Fixed3D
        TB_BuNhua.BorderStyle = BorderStyle.Fixed3D
        TB_BuPG.BorderStyle = BorderStyle.Fixed3D
        TB_BuSBS.BorderStyle = BorderStyle.Fixed3D

        'Trễ và mức cắt
        TB_TreDongXaNhua.BorderStyle = BorderStyle.Fixed3D
        TB_CatNhua.BorderStyle = BorderStyle.Fixed3D
        TB_TreChotNhua.BorderStyle = BorderStyle.Fixed3D
        TB_TreChotFG.BorderStyle = BorderStyle.Fixed3D
        TB_TreChotSBS.BorderStyle = BorderStyle.Fixed3D
        TB_TreKTXaDong.BorderStyle = BorderStyle.Fixed3D
        TB_TGKTDongMo.BorderStyle = BorderStyle.Fixed3D
        TB_TreDongXaFG.BorderStyle = BorderStyle.Fixed3D
        TB_TreDongXaSBS.BorderStyle = BorderStyle.Fixed3D
    End Sub
    ''' <summary>
    ''' Sets the same boxes as FixBoder3D to a single flat border, in the same order.
    ''' </summary>
    Private Sub FixSingle()
        'TB
        TB_BiCL.BorderStyle = BorderStyle.FixedSingle
        TB_BiNhua.BorderStyle = BorderStyle.FixedSingle
        TB_BiPG.BorderStyle = BorderStyle.FixedSingle
        TB_BiSBS.BorderStyle = BorderStyle.FixedSingle

        TB_C1.BorderStyle = BorderStyle.FixedSingle
        TB_F1.BorderStyle = BorderStyle.FixedSingle
        TB_U1.BorderStyle = BorderStyle.FixedSingle
        TB_C2.BorderStyle = BorderStyle.FixedSingle
        TB_F2.BorderStyle = BorderStyle.FixedSingle
        TB_U2.BorderStyle = BorderStyle.FixedSingle
        TB_C3.BorderStyle = BorderStyle.FixedSingle
        TB_F3.BorderStyle = BorderStyle.FixedSingle
        TB_U3.BorderStyle = BorderStyle.FixedSingle
        TB_C4.BorderStyle = BorderStyle.FixedSingle
        TB_F4.BorderStyle = BorderStyle.FixedSingle
        TB_U4.BorderStyle = BorderStyle.FixedSingle


        ' TSN
        TB_T_Tang.BorderStyle = BorderStyle.FixedSingle
        TB_H_Tang.BorderStyle = BorderStyle.FixedSingle
        TB_T_Nhua.BorderStyle = BorderStyle.FixedSingle
        TB_H_Nhua.BorderStyle = BorderStyle.FixedSingle
        TB_T_TCNong.BorderStyle = BorderStyle.FixedSingle
        TB_H_TCNong.BorderStyle = BorderStyle.FixedSingle


        'Trễ xả
        TB_TGPhunNhua.BorderStyle = BorderStyle.FixedSingle
        TB_TrXaPGia.BorderStyle = BorderStyle.FixedSingle
        TB_TrXaNhua.BorderStyle = BorderStyle.FixedSingle
        TB_TrXaSBS.BorderStyle = BorderStyle.FixedSingle


        'TB bu tho
        TB_BuCL1.BorderStyle = BorderStyle.FixedSingle
        TB_BuCL2.BorderStyle = BorderStyle.FixedSingle
        TB_BuCL3.BorderStyle = BorderStyle.FixedSingle
        TB_BuCL4.BorderStyle = BorderStyle.FixedSingle
        TB_BuCL5.BorderStyle = BorderStyle.FixedSingle
        TB_BuNhua.BorderStyle = BorderStyle.FixedSingle
        TB_BuPG.BorderStyle = BorderStyle.FixedSingle
        TB_BuSBS.BorderStyle = BorderStyle.FixedSingle

        'Trễ và mức cắt
        TB_TreDongXaNhua.BorderStyle = BorderStyle.FixedSingle
        TB_CatNhua.BorderStyle = BorderStyle.FixedSingle
        TB_TreChotNhua.BorderStyle = BorderStyle.FixedSingle
        TB_TreChotFG.BorderStyle = BorderStyle.FixedSingle
        TB_TreChotSBS.BorderStyle = BorderStyle.FixedSingle
        TB_TreKTXaDong.BorderStyle = BorderStyle.FixedSingle
        TB_TGKTDongMo.BorderStyle = BorderStyle.FixedSingle
        TB_TreDongXaFG.BorderStyle = BorderStyle.FixedSingle
        TB_TreDongXaSBS.BorderStyle = BorderStyle.FixedSingle
    End Sub


    ''' <summary>
    ''' Parses every box into its field, then writes all fields to TSHT in two UPDATE statements.
    ''' Because the fields change, the next tick turns the saved boxes white.
    ''' </summary>
    Private Sub BT_LuuCSDL_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BT_LuuCSDL.Click
        ' Val returns 0 for empty text and stops at the first character it cannot read. For
        ' example, "12a" saves 12.
        C1 = Val(TB_C1.Text)
        F1 = Val(TB_F1.Text)
        U1 = Val(TB_U1.Text)

        C2 = Val(TB_C2.Text)
        F2 = Val(TB_F2.Text)
        U2 = Val(TB_U2.Text)

        C3 = Val(TB_C3.Text)
        F3 = Val(TB_F3.Text)
        U3 = Val(TB_U3.Text)

        C4 = Val(TB_C4.Text)
        F4 = Val(TB_F4.Text)
        U4 = Val(TB_U4.Text)

        KLB1 = Val(TB_BiCL.Text)
        KLB2 = Val(TB_BiNhua.Text)
        KLB3 = Val(TB_BiPG.Text)
        KLB4 = Val(TB_BiSBS.Text)

        T1 = Val(TB_T_Tang.Text)
        H1 = Val(TB_H_Tang.Text)
        T2 = Val(TB_T_Nhua.Text)
        H2 = Val(TB_H_Nhua.Text)
        T3 = Val(TB_T_TCNong.Text)
        H3 = Val(TB_H_TCNong.Text)

        BuThoCL1 = Val(TB_BuCL1.Text)
        BuThoCL2 = Val(TB_BuCL2.Text)
        BuThoCL3 = Val(TB_BuCL3.Text)
        BuThoCL4 = Val(TB_BuCL4.Text)
        BuThoCL5 = Val(TB_BuCL5.Text)
        BuThoNhua = Val(TB_BuNhua.Text)
        BuThoFG = Val(TB_BuPG.Text)
        BuThoSBS = Val(TB_BuSBS.Text)

        TGTrePhunNhua = Val(TB_TGPhunNhua.Text)
        TGTreXaFG = Val(TB_TrXaPGia.Text)
        TGTreXaNhua = Val(TB_TrXaNhua.Text)
        TGTreXaSBS = Val(TB_TrXaSBS.Text)

        TGTreChotNhua = Val(TB_TreChotNhua.Text)
        TGTreChotFG = Val(TB_TreChotFG.Text)
        TGTreChotSBS = Val(TB_TreChotSBS.Text)

        TGTreKTXaDong = Val(TB_TreKTXaDong.Text)
        MucCatNhua = Val(TB_CatNhua.Text)
        TGTreDongXaNhua = Val(TB_TreDongXaNhua.Text)
        TGKTDongMo = Val(TB_TGKTDongMo.Text)
        TGTreDongXaFG = Val(TB_TreDongXaFG.Text)
        TGTreDongXaSBS = Val(TB_TreDongXaSBS.Text)
        'Bắt đầu lưu vào CSDL
        SQLStr = "Update TSHT Set C1='" & C1 & "',F1='" & F1 & "',U1='" & U1 & _
        "',C2='" & C2 & "',F2='" & F2 & "',U2='" & U2 & _
        "',C3='" & C3 & "',F3='" & F3 & "',U3='" & U3 & _
        "',C4='" & C4 & "',F4='" & F4 & "',U4='" & U4 & _
        "',KLB1='" & KLB1 & "',KLB2='" & KLB2 & "',KLB3='" & KLB3 & _
        "',KLB4='" & KLB4 & "',BuThoCL1='" & BuThoCL1 & _
        "',BuThoCL2='" & BuThoCL2 & "',BuThoCL3='" & BuThoCL3 & _
        "',BuThoCL4='" & BuThoCL4 & "',BuThoCL5='" & BuThoCL5 & "',BuThoNhua='" & BuThoNhua & _
        "',BuThoFG='" & BuThoFG & "',BuThoSBS='" & BuThoSBS & "'"
        ' This replaces the command created on load. Later reads set CommandText on this new
        ' object.
        cmd = New OleDbCommand(SQLStr, Cn)
        ' The statement has no WHERE clause, so it sets these columns in every row of TSHT, while
        ' DocTSHTfromCSDL reads back only the first row.
        cmd.ExecuteNonQuery()

        ' The second statement covers the T/H pairs, the delays and the cut level. If it raises an
        ' error, the first statement has already been applied and the success message is not
        ' shown.
        SQLStr = "Update TSHT Set T1='" & T1 & "',H1='" & H1 & "',T2='" & T2 & _
        "',H2='" & H2 & "',T3='" & T3 & "',H3='" & H3 & _
        "',TGTrePhunNhua='" & TGTrePhunNhua & _
        "',TGTreXaFG='" & TGTreXaFG & "',TGTreXaNhua='" & TGTreXaNhua & _
        "',TGTreXaSBS='" & TGTreXaSBS & "',TGTreChotNhua='" & TGTreChotNhua & _
        "',TGTreChotFG='" & TGTreChotFG & "',TGTreChotSBS='" & TGTreChotSBS & _
        "',TGTreKTXaDong='" & TGTreKTXaDong & "',TGKTDongMo='" & TGKTDongMo & _
        "',TGTreDongXaFG='" & TGTreDongXaFG & "',MucCatNhua='" & MucCatNhua & _
        "',TGTreDongXaNhua='" & TGTreDongXaNhua & _
        "',TGTreDongXaSBS='" & TGTreDongXaSBS & "'"
        cmd = New OleDbCommand(SQLStr, Cn)
        cmd.ExecuteNonQuery()
        'Ket luan:
        MsgBox("Đã lưu thành công tham số hệ thống vào CSDL!", MsgBoxStyle.Information, "Thông báo")
    End Sub
    ''' <summary>
    ''' Compares each box, parsed with Val, against its field by exact Double equality: yellow when
    ''' they differ, white when they match. Unparseable text counts as 0, so a box reading "abc" is
    ''' white when its field is 0.
    ''' </summary>
    Private Sub CheckValuesTSHT()
        'Kiem tra cac gia tri tren form so voi gia tri trong CSDL
        If Val(TB_C1.Text) <> C1 Then TB_C1.BackColor = Color.Yellow Else TB_C1.BackColor = Color.White
        ' Example: with F1 = 0.125, the text "0.125" is white, while "0.12" or "0,125" is yellow,
        ' because Val reads "0,125" as 0.
        If Val(TB_F1.Text) <> F1 Then TB_F1.BackColor = Color.Yellow Else TB_F1.BackColor = Color.White
        If Val(TB_U1.Text) <> U1 Then TB_U1.BackColor = Color.Yellow Else TB_U1.BackColor = Color.White
        If Val(TB_C2.Text) <> C2 Then TB_C2.BackColor = Color.Yellow Else TB_C2.BackColor = Color.White
        If Val(TB_F2.Text) <> F2 Then TB_F2.BackColor = Color.Yellow Else TB_F2.BackColor = Color.White
        If Val(TB_U2.Text) <> U2 Then TB_U2.BackColor = Color.Yellow Else TB_U2.BackColor = Color.White
        If Val(TB_C3.Text) <> C3 Then TB_C3.BackColor = Color.Yellow Else TB_C3.BackColor = Color.White
        If Val(TB_F3.Text) <> F3 Then TB_F3.BackColor = Color.Yellow Else TB_F3.BackColor = Color.White
        If Val(TB_U3.Text) <> U3 Then TB_U3.BackColor = Color.Yellow Else TB_U3.BackColor = Color.White
        If Val(TB_C4.Text) <> C4 Then TB_C4.BackColor = Color.Yellow Else TB_C4.BackColor = Color.White

        If Val(TB_F4.Text) <> F4 Then TB_F4.BackColor = Color.Yellow Else TB_F4.BackColor = Color.White
        If Val(TB_U4.Text) <> U4 Then TB_U4.BackColor = Color.Yellow Else TB_U4.BackColor = Color.White


        If Val(TB_BiCL.Text) <> KLB1 Then TB_BiCL.BackColor = Color.Yellow Else TB_BiCL.BackColor = Color.White
        If Val(TB_BiNhua.Text) <> KLB2 Then TB_BiNhua.BackColor = Color.Yellow Else TB_BiNhua.BackColor = Color.White
        If Val(TB_BiPG.Text) <> KLB3 Then TB_BiPG.BackColor = Color.Yellow Else TB_BiPG.BackColor = Color.White
        If Val(TB_BiSBS.Text) <> KLB4 Then TB_BiSBS.BackColor = Color.Yellow Else TB_BiSBS.BackColor = Color.White


        If Val(TB_BuCL1.Text) <> BuThoCL1 Then TB_BuCL1.BackColor = Color.Yellow Else TB_BuCL1.BackColor = Color.White
        If Val(TB_BuCL2.Text) <> BuThoCL2 Then TB_BuCL2.BackColor = Color.Yellow Else TB_BuCL2.BackColor = Color.White
        If Val(TB_BuCL3.Text) <> BuThoCL3 Then TB_BuCL3.BackColor = Color.Yellow Else TB_BuCL3.BackColor = Color.White
        If Val(TB_BuCL4.Text) <> BuThoCL4 Then TB_BuCL4.BackColor = Color.Yellow Else TB_BuCL4.BackColor = Color.White
        If Val(TB_BuCL5.Text) <> BuThoCL5 Then TB_BuCL5.BackColor = Color.Yellow Else TB_BuCL5.BackColor = Color.White
        If Val(TB_BuNhua.Text) <> BuThoNhua Then TB_BuNhua.BackColor = Color.Yellow Else TB_BuNhua.BackColor = Color.White
        If Val(TB_BuPG.Text) <> BuThoFG Then TB_BuPG.BackColor = Color.Yellow Else TB_BuPG.BackColor = Color.White
        If Val(TB_BuSBS.Text) <> BuThoSBS Then TB_BuSBS.BackColor = Color.Yellow Else TB_BuSBS.BackColor = Color.White

        If Val(TB_T_Tang.Text) <> T1 Then TB_T_Tang.BackColor = Color.Yellow Else TB_T_Tang.BackColor = Color.White
        If Val(TB_H_Tang.Text) <> H1 Then TB_H_Tang.BackColor = Color.Yellow Else TB_H_Tang.BackColor = Color.White

        If Val(TB_T_Nhua.Text) <> T2 Then TB_T_Nhua.BackColor = Color.Yellow Else TB_T_Nhua.BackColor = Color.White
        If Val(TB_H_Nhua.Text) <> H2 Then TB_H_Nhua.BackColor = Color.Yellow Else TB_H_Nhua.BackColor = Color.White
        If Val(TB_T_TCNong.Text) <> T3 Then TB_T_TCNong.BackColor = Color.Yellow Else TB_T_TCNong.BackColor = Color.White
        If Val(TB_H_TCNong.Text) <> H3 Then TB_H_TCNong.BackColor = Color.Yellow Else TB_H_TCNong.BackColor = Color.White

        If Val(TB_TGPhunNhua.Text) <> TGTrePhunNhua Then TB_TGPhunNhua.BackColor = Color.Yellow Else TB_TGPhunNhua.BackColor = Color.White
        If Val(TB_TrXaPGia.Text) <> TGTreXaFG Then TB_TrXaPGia.BackColor = Color.Yellow Else TB_TrXaPGia.BackColor = Color.White
        If Val(TB_TrXaNhua.Text) <> TGTreXaNhua Then TB_TrXaNhua.BackColor = Color.Yellow Else TB_TrXaNhua.BackColor = Color.White
        If Val(TB_TrXaSBS.Text) <> TGTreXaSBS Then TB_TrXaSBS.BackColor = Color.Yellow Else TB_TrXaSBS.BackColor = Color.White

        If Val(TB_TreChotNhua.Text) <> TGTreChotNhua Then TB_TreChotNhua.BackColor = Color.Yellow Else TB_TreChotNhua.BackColor = Color.White
        If Val(TB_TreChotFG.Text) <> TGTreChotFG Then TB_TreChotFG.BackColor = Color.Yellow Else TB_TreChotFG.BackColor = Color.White
        If Val(TB_TreChotSBS.Text) <> TGTreChotSBS Then TB_TreChotSBS.BackColor = Color.Yellow Else TB_TreChotSBS.BackColor = Color.White

        If Val(TB_TreKTXaDong.Text) <> TGTreKTXaDong Then TB_TreKTXaDong.BackColor = Color.Yellow Else TB_TreKTXaDong.BackColor = Color.White
        If Val(TB_TGKTDongMo.Text) <> TGKTDongMo Then TB_TGKTDongMo.BackColor = Color.Yellow Else TB_TGKTDongMo.BackColor = Color.White
        If Val(TB_TreDongXaFG.Text) <> TGTreDongXaFG Then TB_TreDongXaFG.BackColor = Color.Yellow Else TB_TreDongXaFG.BackColor = Color.White
        ' Only the cut level is compared here, not sent. Like the others, it turns white once its
        ' value has been saved.
        If Val(TB_CatNhua.Text) <> MucCatNhua Then TB_CatNhua.BackColor = Color.Yellow Else TB_CatNhua.BackColor = Color.White

        If Val(TB_TreDongXaNhua.Text) <> TGTreDongXaNhua Then TB_TreDongXaNhua.BackColor = Color.Yellow Else TB_TreDongXaNhua.BackColor = Color.White
        If Val(TB_TreDongXaSBS.Text) <> TGTreDongXaSBS Then TB_TreDongXaSBS.BackColor = Color.Yellow Else TB_TreDongXaSBS.BackColor = Color.White
    End Sub
End Class

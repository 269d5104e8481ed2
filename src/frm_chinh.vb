Imports System.Data.OleDb
Imports ToolOPC.Group
Imports Microsoft.Win32


Partial Public Class frm_chinh
    Inherits System.Windows.Forms.Form

#Region "Khai bao bien chung"
#Region "declare variable"
    ''' <summary>
    ''' DM and KLthuc share the type Mac, so a value held in one can be assigned to or compared with
    ''' the other without any conversion.
    ''' </summary>
    Private DM As Mac                   'Dinh muc
    ''' <summary>
    ''' KLthuc is separate from DM, so reading one never changes the other; any comparison between
    ''' the two happens outside these declarations.
    ''' </summary>
    Private KLthuc As Mac               'Khoi luong thuc tren thung can
    ''' <summary>
    ''' In VB.NET the As clause covers every name listed before it, so each flag in these lists is
    ''' Boolean and starts False when the form is created.
    ''' </summary>
    Private CheDoKiemTra, DangLamViec As Boolean
    ''' <summary>
    ''' Each name here is an independent flag, so setting KetThucXe does not touch KetThucMe,
    ''' LuuKetThuc or CheDoCan_CL, and each state must be set and cleared on its own.
    ''' </summary>
    Private KetThucXe, KetThucMe, LuuKetThuc, CheDoCan_CL As Boolean    'Luu trang thai can (dang can hay xa can)
    ''' <summary>
    ''' CheDoCan_Nh and CheDoCan_Fg are plain fields with no link to the bt_Can_Nh and bt_Can_FG
    ''' buttons or their Den_CAN labels; only code that assigns them keeps the two in step.
    ''' </summary>
    Private CheDoCan_Nh, CheDoCan_Fg As Boolean                         'Luu trang thai can (dang can hay xa can)
    ''' <summary>
    ''' CheDoCan_Sbs is the same kind of flag as the CheDoCan ones above, declared on its own line
    ''' but Boolean like them.
    ''' </summary>
    Private CheDoCan_Sbs As Boolean                                     'Luu trang thai can (dang can hay xa can)
    ''' <summary>
    ''' These flags are independent of the Den controls CT_chedoxacan and CT_chedoxatron; setting a
    ''' flag changes no indicator unless code copies the value across.
    ''' </summary>
    Private CheDoXaCan, CheDoXaTron As Boolean
    ''' <summary>
    ''' RunCommandCancel is one shared Boolean, so any part of the form that sets it is seen by
    ''' every other part that reads it.
    ''' </summary>
    Private RunCommandCancel As Boolean
    ''' <summary>
    ''' SQLStr starts as Nothing rather than a text value, so it holds a usable statement only after
    ''' it is assigned.
    ''' </summary>
    Private SQLStr As String
    ''' <summary>
    ''' As a single field, cmd holds only the most recently assigned command; assigning a new one
    ''' replaces the reference to the previous command.
    ''' </summary>
    Private cmd As OleDbCommand
    ''' <summary>
    ''' While this reader is open, its OleDb connection cannot run another command, so it must be
    ''' closed before cmd or any other command runs on that connection.
    ''' </summary>
    Private rdr As OleDbDataReader
    ''' <summary>
    ''' TGxa is a Boolean flag, unlike TGtron in the next declaration, which is an Integer count;
    ''' keep the two types apart when changing either.
    ''' </summary>
    Private TinhTGtron, TGxa As Boolean
    ''' <summary>
    ''' These counters start at 0 and hold whole numbers only, up to 2,147,483,647.
    ''' </summary>
    Private TGtron, ThoiGian, LuuThoiGian As Integer
    ''' <summary>
    ''' MaLV is a String that stays Nothing until something assigns it.
    ''' </summary>
    Private MaLV As String      'dung de luu dl vao csdl
    ''' <summary>
    ''' SoMeDaLam starts at 0; because VB checks integer overflow by default, adding past
    ''' 2,147,483,647 throws an OverflowException instead of wrapping around.
    ''' </summary>
    Private SoMeDaLam As Integer
    ''' <summary>
    ''' DangCan is declared apart from the flag lists but is also Boolean and starts False.
    ''' </summary>
    Private DangCan As Boolean
    ''' <summary>
    ''' Temperatures are kept as whole numbers. Converting a Double into one of these rounds halves
    ''' to even, so 160.5 becomes 160 and 161.5 becomes 162.
    ''' </summary>
    Private NhietDoXuat, NDnhua, NDTang, NDcotlieu, NDLocBui As Integer
#End Region
#End Region


    ''' <summary>
    ''' These WithEvents controls sit outside the designer region, so the designer does not manage
    ''' their declarations; keep these names if any Handles clause refers to them.
    ''' </summary>
    Friend WithEvents LB_loi13 As System.Windows.Forms.Label
    ''' <summary>
    ''' CT_chedoChuong is the same ToolOPC.Den type as CT_chedoxacan, CT_chedoxatron, CTHT_xamo and
    ''' CTHT_xadong, so all five expose the same members.
    ''' </summary>
    Friend WithEvents CT_chedoChuong As ToolOPC.Den
    ''' <summary>
    ''' Label29 is declared next to LB_loi13 and CT_chedoChuong, outside the designer region, like
    ''' them.
    ''' </summary>
    Friend WithEvents Label29 As System.Windows.Forms.Label

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Typed as the IContainer interface, so any container implementation can be assigned; it
    ''' starts Nothing.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control below is WithEvents, so handlers elsewhere in the partial class attach through
    ''' Handles clauses naming these fields. Renaming a field or dropping WithEvents stops those
    ''' handlers from compiling.
    ''' </summary>
    Friend WithEvents MI_DMData As System.Windows.Forms.MenuItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents MI_LamViec As System.Windows.Forms.MenuItem
    Friend WithEvents MI_ThamSoNext As System.Windows.Forms.MenuItem
    Friend WithEvents MI_Clear_XeNext As System.Windows.Forms.MenuItem
    Friend WithEvents MI_HSnhua As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A TextBox Text is always a String, so using TB_HSnhua as a number needs a conversion, which
    ''' throws on non-numeric text such as letters.
    ''' </summary>
    Friend WithEvents TB_HSnhua As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    ''' <summary>
    ''' From here on, each bt_ button has a Den_ label with the same suffix, for example bt_AM_FG
    ''' with Den_AM_FG; renaming one side breaks the name match that readers rely on.
    ''' </summary>
    Friend WithEvents Den_AM_FG As System.Windows.Forms.Label
    Friend WithEvents bt_AM_FG As System.Windows.Forms.Button
    Friend WithEvents bt_AM_Nhua As System.Windows.Forms.Button
    Friend WithEvents Den_AM_Nhua As System.Windows.Forms.Label
    Friend WithEvents bt_AM_CL As System.Windows.Forms.Button
    Friend WithEvents Den_AM_CL As System.Windows.Forms.Label
    Friend WithEvents bt_XA_CL As System.Windows.Forms.Button
    Friend WithEvents Den_XA_CL As System.Windows.Forms.Label
    Friend WithEvents bt_XA_NH As System.Windows.Forms.Button
    Friend WithEvents Den_XA_NH As System.Windows.Forms.Label
    Friend WithEvents bt_XA_FG As System.Windows.Forms.Button
    Friend WithEvents Den_XA_FG As System.Windows.Forms.Label
    Friend WithEvents bt_Can_FG As System.Windows.Forms.Button
    Friend WithEvents bt_Can_Nh As System.Windows.Forms.Button
    Friend WithEvents Den_CAN_FG As System.Windows.Forms.Label
    Friend WithEvents Den_CAN_NH As System.Windows.Forms.Label
    ''' <summary>
    ''' The CL weighing pairs run bt_Can_CL1 to bt_Can_CL4 here, with bt_Can_CL5 and Den_CAN_CL5
    ''' declared further down beside C_cl5.
    ''' </summary>
    Friend WithEvents bt_Can_CL1 As System.Windows.Forms.Button
    Friend WithEvents Den_CAN_CL1 As System.Windows.Forms.Label
    Friend WithEvents bt_Can_CL2 As System.Windows.Forms.Button
    Friend WithEvents Den_CAN_CL2 As System.Windows.Forms.Label
    Friend WithEvents bt_Can_CL3 As System.Windows.Forms.Button
    Friend WithEvents bt_Can_CL4 As System.Windows.Forms.Button
    Friend WithEvents Den_CAN_CL3 As System.Windows.Forms.Label
    Friend WithEvents Den_CAN_CL4 As System.Windows.Forms.Label
    Friend WithEvents MenuItem18 As System.Windows.Forms.MenuItem
    Friend WithEvents MI_Stop As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' CT_chedoxacan is a ToolOPC.Den, the same type as CT_chedoChuong declared above the designer
    ''' region.
    ''' </summary>
    Friend WithEvents CT_chedoxacan As ToolOPC.Den
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents MI_Emergency As System.Windows.Forms.MenuItem
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents LB_NhietDoLocBui As System.Windows.Forms.Label
    ''' <summary>
    ''' LB_loi11 and LB_loi12 are Labels like LB_loi1 to LB_loi10 and LB_loi13, even though they are
    ''' declared away from that run.
    ''' </summary>
    Friend WithEvents LB_loi11 As System.Windows.Forms.Label
    Friend WithEvents LB_loi12 As System.Windows.Forms.Label
    ''' <summary>
    ''' The order in which the SBP panel fields are declared here, 1, 4, 5, 2, has no effect on how
    ''' the panels are displayed.
    ''' </summary>
    Friend WithEvents STBar As System.Windows.Forms.StatusBar
    Friend WithEvents SBP1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents SBP4 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents SBP5 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents SBP2 As System.Windows.Forms.StatusBarPanel
    ''' <summary>
    ''' LB_loi4 is declared here, apart from LB_loi1 to LB_loi3 and LB_loi5 to LB_loi10 further
    ''' down.
    ''' </summary>
    Friend WithEvents LB_loi4 As System.Windows.Forms.Label
    ''' <summary>
    ''' C_cl5 is a ToolOPC.Can, the same type as C_SBS, C_nhua and C_fugia, so all four can be
    ''' handled through the same members.
    ''' </summary>
    Friend WithEvents C_cl5 As ToolOPC.Can
    Friend WithEvents van_can_cl5 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents bt_Can_CL5 As System.Windows.Forms.Button
    Friend WithEvents Den_CAN_CL5 As System.Windows.Forms.Label
    ''' <summary>
    ''' DC_cl5 shares the ToolOPC.CanhTron type with DC_cl1 to DC_cl4, which are declared further
    ''' down.
    ''' </summary>
    Friend WithEvents DC_cl5 As ToolOPC.CanhTron
    Friend WithEvents Anh9 As ToolOPC.Anh
    Friend WithEvents Anh11 As ToolOPC.Anh
    Friend WithEvents Anh12 As ToolOPC.Anh
    Friend WithEvents C_SBS As ToolOPC.Can
    Friend WithEvents Anh13 As ToolOPC.Anh
    Friend WithEvents Anh14 As ToolOPC.Anh
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents VanXaSBS As System.Windows.Forms.Label
    Friend WithEvents VanCanSBS As System.Windows.Forms.Label
    Friend WithEvents Anh15 As ToolOPC.Anh
    Friend WithEvents bt_AM_SBS As System.Windows.Forms.Button
    Friend WithEvents bt_Can_SBS As System.Windows.Forms.Button
    Friend WithEvents Den_AM_SBS As System.Windows.Forms.Label
    Friend WithEvents Anh7 As ToolOPC.Anh
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Anh8 As ToolOPC.Anh
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents LB_soxuat As System.Windows.Forms.Label
    Friend WithEvents LB_sodat As System.Windows.Forms.Label
    Friend WithEvents LB_phieu As System.Windows.Forms.Label
    Friend WithEvents LB_congtrinh As System.Windows.Forms.Label
    Friend WithEvents LB_khachhang As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents C_nhua As ToolOPC.Can
    Friend WithEvents C_fugia As ToolOPC.Can
    Friend WithEvents LB_cotlieu As System.Windows.Forms.Label
    Friend WithEvents VanCanNhua As System.Windows.Forms.Label
    Friend WithEvents VanXaNhua As System.Windows.Forms.Label
    Friend WithEvents VanCanFugia As System.Windows.Forms.Label
    Friend WithEvents VanXaFugia As System.Windows.Forms.Label
    Friend WithEvents VanXaCotLieu As System.Windows.Forms.Label
    ''' <summary>
    ''' Every DC_ field in this run is a ToolOPC.CanhTron, as are XaTron and khoi_quat, which lack
    ''' the DC_ prefix.
    ''' </summary>
    Friend WithEvents DC_DaudotTang As ToolOPC.CanhTron
    Friend WithEvents DC_DaudotNhua As ToolOPC.CanhTron
    Friend WithEvents DC_Quat As ToolOPC.CanhTron
    Friend WithEvents DC_tang As ToolOPC.CanhTron
    Friend WithEvents DC_BomNhua As ToolOPC.CanhTron
    Friend WithEvents DC_BangGauFG As ToolOPC.CanhTron
    Friend WithEvents DC_BanggauCL As ToolOPC.CanhTron
    Friend WithEvents DC_sangrung As ToolOPC.CanhTron
    Friend WithEvents DC_cl4 As ToolOPC.CanhTron
    Friend WithEvents DC_cl3 As ToolOPC.CanhTron
    Friend WithEvents DC_cl2 As ToolOPC.CanhTron
    Friend WithEvents DC_cl1 As ToolOPC.CanhTron
    Friend WithEvents DC_VitFugia As ToolOPC.CanhTron
    Friend WithEvents DC_PhunNhua As ToolOPC.CanhTron
    Friend WithEvents DC_tron1 As ToolOPC.CanhTron
    Friend WithEvents DC_tron2 As ToolOPC.CanhTron
    ''' <summary>
    ''' XaTron is a CanhTron control, not a Boolean, and is separate from the CheDoXaTron flag
    ''' despite the similar name.
    ''' </summary>
    Friend WithEvents XaTron As ToolOPC.CanhTron
    ''' <summary>
    ''' CTHT_xamo and CTHT_xadong are two separate Den controls, so their states are set
    ''' independently of each other.
    ''' </summary>
    Friend WithEvents CTHT_xamo As ToolOPC.Den
    Friend WithEvents CTHT_xadong As ToolOPC.Den
    Friend WithEvents LB_TGtron As System.Windows.Forms.Label
    Friend WithEvents LB_TGxa As System.Windows.Forms.Label
    Friend WithEvents LB_some As System.Windows.Forms.Label
    Friend WithEvents LB_somethuc As System.Windows.Forms.Label
    Friend WithEvents LB_soxe As System.Windows.Forms.Label
    Friend WithEvents LB_NhietDoTang As System.Windows.Forms.Label
    Friend WithEvents LB_NhietdoNhua As System.Windows.Forms.Label
    Friend WithEvents LB_NDcotlieu As System.Windows.Forms.Label
    Friend WithEvents CT_chedoxatron As ToolOPC.Den
    Friend WithEvents DC_BTxien As ToolOPC.CanhTron
    Friend WithEvents DC_BTngang As ToolOPC.CanhTron
    Friend WithEvents LB_KLme As System.Windows.Forms.Label
    Friend WithEvents VanHoiFugia As System.Windows.Forms.Label
    ''' <summary>
    ''' VB identifiers ignore case, so BaoDay_cl3 and Baoday_cl3 name the same field, and a Handles
    ''' clause written either way binds to it.
    ''' </summary>
    Friend WithEvents Baoday_cl1 As ToolOPC.Anh
    Friend WithEvents Baoday_cl2 As ToolOPC.Anh
    Friend WithEvents BaoDay_cl3 As ToolOPC.Anh
    Friend WithEvents Baoday_cl4 As ToolOPC.Anh
    Friend WithEvents khoi_quat As ToolOPC.CanhTron
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LB_KLmeThuc As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' Together with LB_loi4, LB_loi11, LB_loi12 and LB_loi13 declared elsewhere, these make
    ''' thirteen Labels numbered LB_loi1 to LB_loi13.
    ''' </summary>
    Friend WithEvents LB_loi1 As System.Windows.Forms.Label
    Friend WithEvents LB_loi2 As System.Windows.Forms.Label
    Friend WithEvents LB_loi3 As System.Windows.Forms.Label
    Friend WithEvents LB_loi5 As System.Windows.Forms.Label
    Friend WithEvents LB_loi6 As System.Windows.Forms.Label
    Friend WithEvents LB_loi7 As System.Windows.Forms.Label
    Friend WithEvents LB_loi8 As System.Windows.Forms.Label
    Friend WithEvents LB_loi9 As System.Windows.Forms.Label
    Friend WithEvents LB_loi10 As System.Windows.Forms.Label
    ''' <summary>
    ''' BaoDay_FG is a ToolOPC.Anh, the same type as the Baoday_cl controls above it.
    ''' </summary>
    Friend WithEvents BaoDay_FG As ToolOPC.Anh
    Friend WithEvents DC_VitCanFuGia As ToolOPC.CanhTron
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents Anh3 As ToolOPC.Anh
    Friend WithEvents Anh4 As ToolOPC.Anh
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents LB_Dung As System.Windows.Forms.Label
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents MI_intungme As System.Windows.Forms.MenuItem
    Friend WithEvents MI_incaxe As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' TB_tgtDat holds its value as text until converted, so an empty or non-numeric entry fails
    ''' when it is turned into a number.
    ''' </summary>
    Friend WithEvents TB_tgtDat As System.Windows.Forms.TextBox
    ''' <summary>
    ''' BT_OKtgt sits beside TB_tgtDat, and both are declared next to GroupBox1 and MI_vanhanh.
    ''' </summary>
    Friend WithEvents BT_OKtgt As System.Windows.Forms.Button
    Friend WithEvents MI_vanhanh As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' MenuItem16 is the last WithEvents field the designer region declares.
    ''' </summary>
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
#End Region

End Class

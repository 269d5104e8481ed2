' Sets up the main form: the constructor creates the designer controls and then runs StartUp,
' Dispose releases the components container, and the fields hold on/off colours and flags for the
' rest of the class.
Imports System.Drawing.Printing
Partial Public Class frm_chinh
    Inherits System.Windows.Forms.Form
    Private WithEvents frmfl As frm_flash
    Sub New()
        MyBase.New()

        InitializeComponent()
        ' Runs only after InitializeComponent has created the designer controls.
        StartUp()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' components stays Nothing when the designer created none.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub


    Private mau_ON As System.Drawing.Color = Color.Lime
    Private mau_ON1 As System.Drawing.Color = Color.Blue
    Private mau_ON2 As System.Drawing.Color = Color.Red
    Private mau_ON3 As System.Drawing.Color = Color.Yellow
    Private mau_OFF As System.Drawing.Color = Color.Silver
    Private mau_OFF1 As System.Drawing.Color = Color.Gray


    Private dangthaydoiTGT As Boolean = False
    Private RunXeNext As Boolean = False
    Private LuuKetNoi As Boolean = False
End Class

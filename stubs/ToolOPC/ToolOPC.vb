' Stand-in for ToolOPC, the outside library of the plant's picture controls, which cannot be had.
' Only the members that the program's designers set and its code calls are here.
Namespace ToolOPC

    ''' <summary>
    ''' What the four controls share: a see-through background, double-buffered painting and a tool
    ''' tip.
    ''' </summary>
    Public MustInherit Class ThanhPhan
        Inherits Control

        Private ReadOnly _goiY As New ToolTip()
        Private _toolTipText As String

        Protected Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.OptimizedDoubleBuffer Or _
                     ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property ToolTipText() As String
            Get
                Return _toolTipText
            End Get
            Set(ByVal value As String)
                _toolTipText = value
                _goiY.SetToolTip(Me, value)
            End Set
        End Property

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _goiY.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>
    ''' Lamp or push button. With DungChuot a click flips TrangThaiDen, then raises PB_Click.
    ''' </summary>
    Public Class Den
        Inherits ThanhPhan

        Private _trangThaiDen As Boolean
        Private _anhBat, _anhTat As Image

        Public Event PB_Click()

        Public Property DungChuot() As Boolean

        Public Property TrangThaiDen() As Boolean
            Get
                Return _trangThaiDen
            End Get
            Set(ByVal value As Boolean)
                _trangThaiDen = value
                Invalidate()
            End Set
        End Property

        Public Property AnhBat() As Image
            Get
                Return _anhBat
            End Get
            Set(ByVal value As Image)
                _anhBat = value
                Invalidate()
            End Set
        End Property

        Public Property AnhTat() As Image
            Get
                Return _anhTat
            End Get
            Set(ByVal value As Image)
                _anhTat = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            If DungChuot Then
                TrangThaiDen = Not TrangThaiDen
                RaiseEvent PB_Click()
            End If
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim anh As Image = If(_trangThaiDen, _anhBat, _anhTat)
            If anh IsNot Nothing Then
                e.Graphics.DrawImage(anh, ClientRectangle)
                Return
            End If
            Dim canh As Integer = Math.Max(1, Math.Min(Width, Height) - 2)
            Dim vong As New Rectangle((Width - canh) \ 2, (Height - canh) \ 2, canh, canh)
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using mau As New SolidBrush(If(_trangThaiDen, Color.Lime, Color.DimGray))
                e.Graphics.FillEllipse(mau, vong)
            End Using
            e.Graphics.DrawEllipse(Pens.Black, vong)
        End Sub
    End Class

    ''' <summary>
    ''' Weighing gauge: a bar of the actual weight GiaTriThuc against the largest value
    ''' GiaTriLonNhat, a mark at the setpoint GiaTriDinhMuc, and the figures.
    ''' </summary>
    Public Class Can
        Inherits ThanhPhan

        Private _tyle, _giaTriDinhMuc, _giaTriThuc As Double
        Private _giaTriLonNhat As Long

        Public Property Tyle() As Double
            Get
                Return _tyle
            End Get
            Set(ByVal value As Double)
                _tyle = value
                Invalidate()
            End Set
        End Property

        Public Property GiaTriLonNhat() As Long
            Get
                Return _giaTriLonNhat
            End Get
            Set(ByVal value As Long)
                _giaTriLonNhat = value
                Invalidate()
            End Set
        End Property

        Public Property GiaTriDinhMuc() As Double
            Get
                Return _giaTriDinhMuc
            End Get
            Set(ByVal value As Double)
                _giaTriDinhMuc = value
                Invalidate()
            End Set
        End Property

        Public Property GiaTriThuc() As Double
            Get
                Return _giaTriThuc
            End Get
            Set(ByVal value As Double)
                _giaTriThuc = value
                Invalidate()
            End Set
        End Property

        ''' <summary>Height in pixels of a weight inside the bar area, from its bottom.</summary>
        Private Function ChieuCao(ByVal giaTri As Double, ByVal vung As Rectangle) As Integer
            If _giaTriLonNhat <= 0 Then Return 0
            Return CInt(Math.Max(0, Math.Min(1, giaTri / _giaTriLonNhat)) * vung.Height)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim dong As Integer = Font.Height
            Dim vung As New Rectangle(4, dong + 2, Width - 8, Height - 2 * dong - 6)
            If vung.Width <= 0 OrElse vung.Height <= 0 Then Return
            e.Graphics.FillRectangle(Brushes.Black, vung)
            Dim cao As Integer = ChieuCao(_giaTriThuc, vung)
            e.Graphics.FillRectangle(Brushes.Lime, vung.Left, vung.Bottom - cao, vung.Width, cao)
            Dim muc As Integer = vung.Bottom - ChieuCao(_giaTriDinhMuc, vung)
            e.Graphics.DrawLine(Pens.Red, vung.Left, muc, vung.Right, muc)
            e.Graphics.DrawRectangle(Pens.White, vung)
            Using chu As New SolidBrush(ForeColor)
                e.Graphics.DrawString(_giaTriThuc.ToString(), Font, chu, 2, 0)
                e.Graphics.DrawString(_giaTriDinhMuc.ToString(), Font, Brushes.Red, 2, Height - dong - 2)
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' Picture.
    ''' </summary>
    Public Class Anh
        Inherits ThanhPhan

        Private _anh As Bitmap

        Public Property Anh() As Bitmap
            Get
                Return _anh
            End Get
            Set(ByVal value As Bitmap)
                _anh = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _anh IsNot Nothing Then e.Graphics.DrawImage(_anh, ClientRectangle)
        End Sub
    End Class

    ''' <summary>
    ''' Motor or mixer: Anh is a strip of Hang rows by Cot columns of frames; while Chay the frames
    ''' step forward, or backward when Chieu is set.
    ''' </summary>
    Public Class CanhTron
        Inherits ThanhPhan

        Private WithEvents _nhip As New Timer() With {.Interval = 150}
        Private _anh As Bitmap
        Private _hang As Integer = 1
        Private _cot As Integer = 1
        Private _khung As Integer

        Public Property Chieu() As Boolean

        Public Property Anh() As Bitmap
            Get
                Return _anh
            End Get
            Set(ByVal value As Bitmap)
                _anh = value
                Invalidate()
            End Set
        End Property

        Public Property Hang() As Integer
            Get
                Return _hang
            End Get
            Set(ByVal value As Integer)
                _hang = Math.Max(1, value)
                _khung = 0
                Invalidate()
            End Set
        End Property

        Public Property Cot() As Integer
            Get
                Return _cot
            End Get
            Set(ByVal value As Integer)
                _cot = Math.Max(1, value)
                _khung = 0
                Invalidate()
            End Set
        End Property

        Public Property Chay() As Boolean
            Get
                Return _nhip.Enabled
            End Get
            Set(ByVal value As Boolean)
                If _nhip.Enabled <> value Then
                    _nhip.Enabled = value
                    Invalidate()
                End If
            End Set
        End Property

        Private Sub _nhip_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles _nhip.Tick
            Dim soKhung As Integer = _hang * _cot
            _khung = (_khung + If(Chieu, soKhung - 1, 1)) Mod soKhung
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _anh IsNot Nothing Then
                Dim rong As Integer = _anh.Width \ _cot
                Dim cao As Integer = _anh.Height \ _hang
                Dim nguon As New Rectangle((_khung Mod _cot) * rong, (_khung \ _cot) * cao, rong, cao)
                e.Graphics.DrawImage(_anh, ClientRectangle, nguon, GraphicsUnit.Pixel)
                Return
            End If
            Dim canh As Integer = Math.Max(1, Math.Min(Width, Height) - 2)
            Dim vong As New Rectangle((Width - canh) \ 2, (Height - canh) \ 2, canh, canh)
            Using mau As New SolidBrush(If(Chay, Color.Lime, Color.Gray))
                e.Graphics.FillEllipse(mau, vong)
            End Using
            e.Graphics.DrawEllipse(Pens.Black, vong)
            e.Graphics.DrawString("M", Font, Brushes.Black, vong.Left + canh \ 2 - 5, vong.Top + canh \ 2 - 7)
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _nhip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace

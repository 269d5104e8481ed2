Imports ToolOPC.Group
Imports Microsoft.Win32
Partial Public Class frm_chinh
    Inherits System.Windows.Forms.Form

#Region "Khai bao bien chung"
#Region "declare variable"



#End Region
#End Region

End Class

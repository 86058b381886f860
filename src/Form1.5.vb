Imports Gold_RemindBoard.publicmodule
Imports System.Data.Sql
Partial Public Class Form1

    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

#Region "控件定义"
#End Region

End Class

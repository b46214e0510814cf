Imports System.Drawing.Drawing2D

Partial Public Class FrmRegex
    Inherits System.Windows.Forms.Form

#Region "Composants Windows Form"
#Region " Menus "

#End Region

#End Region

End Class

Imports System.Threading.Thread
Partial Public Class FrmSylaTroINI
    Inherits System.Windows.Forms.Form

#Region " Code Windows Form Designer "

#End Region

End Class

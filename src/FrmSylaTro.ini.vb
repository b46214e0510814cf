Partial Public Class FrmSylaTroINI
    Inherits System.Windows.Forms.Form
#Region "Componentes do formulario"

#End Region
End Class

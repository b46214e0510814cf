' Simple dialog form whose only action is closing itself via Btn_Close.
Option Strict Off
Option Explicit On 
Public Class FrmRegular

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Btn_Close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Close.Click
        Me.Close()
    End Sub

End Class

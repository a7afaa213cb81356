' Sets the status label to a fixed description whenever the pointer moves over the Fast control.
Option Strict On
Imports Microsoft.Win32
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Fast_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Fast.MouseMove
        status.Text = "删启动项，计划任务，后台服务，系统加速 817项"
    End Sub

End Class

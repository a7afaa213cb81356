' Shows a hint in the status label while the pointer moves over unins or onekey, and closes the
' form when ex is clicked.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents status As System.Windows.Forms.Label

    ''' <summary>
    ''' MouseMove fires repeatedly as the pointer moves, so the same text is reassigned each time.
    ''' </summary>
    Private Sub unins_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles unins.MouseMove
        status.Text = "检测并卸载推广安装的软件：540"

    End Sub

    Private Sub onekey_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles onekey.MouseMove
        status.Text = "一键屏蔽广告弹窗进程"
    End Sub

    Private Sub ex_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ex.Click
        Me.Close()
    End Sub
End Class

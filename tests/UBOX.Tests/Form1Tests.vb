Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' Form1 is created as the program creates it: New Form1, whose constructor runs InitializeComponent.
Public Class Form1Tests

    ''' <summary>
    ''' Find also searches nested containers, and Single throws unless exactly one control has the
    ''' name, so a missing or duplicated name fails the test.
    ''' </summary>
    Private Shared Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    <Fact>
    Public Sub StartLaysOutEveryControlWithIconAndBackground()
        Using form As New UBOX.Form1()
            ' Only non-public properties declared on Form1 itself whose type is a Control are
            ' counted, so 55 is the number of such properties.
            Dim controls = GetType(UBOX.Form1).GetProperties(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly).
                Where(Function(p) GetType(Control).IsAssignableFrom(p.PropertyType)).
                Select(Function(p) DirectCast(p.GetValue(form), Control)).ToList()
            Assert.Equal(55, controls.Count)
            Assert.All(controls, Sub(c) Assert.Same(form, c.FindForm()))
            Assert.Equal("UBox工具箱", form.Text)
            Assert.NotNull(form.BackgroundImage)
            Assert.Equal(New Drawing.Size(1, 1), form.Icon.Size) ' the placeholder in Form1.resx, not the default icon
        End Using
    End Sub

    <Fact>
    Public Sub HoverWritesEachButtonsHintIntoStatus()
        ' OnMouseMove is Protected on Control, so reflection raises MouseMove as a real pointer
        ' would.
        Dim onMouseMove = GetType(Control).GetMethod("OnMouseMove", BindingFlags.NonPublic Or BindingFlags.Instance)
        Using form As New UBOX.Form1()
            ' unins is hovered first and last, so its text must be written again after other
            ' buttons have changed status.
            For Each hint In {({"unins", "检测并卸载推广安装的软件：540"}), ({"onekey", "一键屏蔽广告弹窗进程"}),
                              ({"Fast", "删启动项，计划任务，后台服务，系统加速 817项"}), ({"unins", "检测并卸载推广安装的软件：540"})}
                onMouseMove.Invoke(Find(form, hint(0)), {New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0)})
                Assert.Equal(hint(1), Find(form, "status").Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ExitButtonClosesTheWindow()
        Using form As New UBOX.Form1()
            ' A form that was shown is disposed when it closes, so IsDisposed confirms the close.
            form.Show()
            DirectCast(Find(form, "ex"), Button).PerformClick()
            Assert.True(form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub EscGoesThroughTheCancelButton()
        Using form As New UBOX.Form1()
            form.Show()
            ' Escape here clicks the form's CancelButton.
            GetType(Form).GetMethod("ProcessDialogKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {Keys.Escape})
            Assert.True(form.IsDisposed)
        End Using
    End Sub
End Class

Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

' Form1 is created as the program creates it: New Form1, whose constructor runs InitializeComponent.
Public Class Form1Tests

    Private Shared Function Find(form As Form, name As String) As Control
        Return form.Controls.Find(name, True).Single()
    End Function

    <Fact>
    Public Sub StartLaysOutEveryControlWithIconAndBackground()
        Using form As New UBOX.Form1()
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
End Class

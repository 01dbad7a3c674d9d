Imports System.Reflection
Imports System.Windows.Forms
Imports html_img_tool
Imports Xunit

Public Class Form1Tests

    ' The main form as the program makes it: My.Application's OnCreateMainForm.
    Private Shared Function MainForm() As Form1
        ' The generated My.MyApplication type is found by name through reflection, and Activator
        ' is given True so that it can use a non-public constructor.
        Dim app As Type = GetType(Form1).Assembly.GetType("html_img_tool.My.MyApplication")
        Dim instance As Object = Activator.CreateInstance(app, True)
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' OnCreateMainForm must run before MainForm is read, because the property is only filled
        ' by this call.
        app.GetMethod("OnCreateMainForm", flags).Invoke(instance, Nothing)
        Return CType(app.GetProperty("MainForm", flags).GetValue(instance, Nothing), Form1)
    End Function

    Private Shared Sub Click(ByVal box As TextBox)
        ' OnClick is protected on Control, so it is called through reflection to raise Click
        ' without a real mouse.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub StartOpensMainWindowWithIcon()
        Using form As Form1 = MainForm()
            form.Show()
            Assert.True(form.Visible)
            Assert.Equal("HTML_IMG_Tool", form.Text)
            Using plain As New Form()
                ' If the form differs from a new plain Form's default icon, it has its own icon.
                Assert.NotSame(plain.Icon, form.Icon)
            End Using
            ' Only top-level controls are counted, not any inside containers.
            Assert.Equal(5, form.Controls.Count)
        End Using
    End Sub

    <Fact>
    Public Sub UrlGivesImgTag()
        Using form As Form1 = MainForm()
            Dim url As TextBox = form.Controls("txtUrl"), html As TextBox = form.Controls("txtHtml")
            url.Text = "pics/dog one.jpg"
            ' Setting txtUrl updates txtHtml at once, and the spaces in the path are kept as
            ' typed.
            Assert.Equal("<img src=""pics/dog one.jpg"">", html.Text)
            url.Text = ""
            Assert.Equal("<img src="""">", html.Text)
        End Using
    End Sub

    <Theory>
    <InlineData("txtUrl")>
    <InlineData("txtHtml")>
    Public Sub ClickSelectsAllText(ByVal name As String)
        Using form As Form1 = MainForm()
            form.Show()
            Dim box As TextBox = form.Controls(name)
            box.Text = "a.png"
            ' With the selection cleared first, the assert passes only if the click handler
            ' selects all five characters.
            box.Select(0, 0)
            Click(box)
            Assert.Equal(box.Text, box.SelectedText)
        End Using
    End Sub

End Class

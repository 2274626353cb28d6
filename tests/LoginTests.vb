''' <summary>
''' Checks the login dialog through its default instance. A valid account sets the main window's
''' title and enables the first boxes of a fixed list. A mistake is reported in a message box while
''' the dialog stays open. Cancel hides the dialog, and the menu shows it again. The constructor
''' copies the super password from this assembly's configuration into the program's settings before
''' each test, so a test that overwrites it does not affect the others.
''' </summary>
Public Class LoginTests
    Inherits FormTest

    ''' <summary>
    ''' Mono's settings provider reads the entry assembly's config, and the test host has none, so the
    ''' super password the program ships in src/App.config, this assembly's config, is handed in here.
    ''' </summary>
    Public Sub New()
        Dim shipped = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/薪资计算器.My.MySettings"), Configuration.ClientSettingsSection)
        薪资计算器.My.Settings("超级用户密码") = shipped.Settings.Get("超级用户密码").Value.ValueXml.InnerText
    End Sub

    ''' <summary>The first <paramref name="unlocked"/> inputs are the ones the account enables.</summary>
    <Theory>
    <InlineData("普通用户", "123", "薪资计算器-普通用户", 11)>
    <InlineData("超级用户", "admin", "薪资计算器-超级用户", 22)>
    Public Sub EachAccountUnlocksItsFields(user As String, password As String, title As String, unlocked As Integer)
        ' The order matters: an account's unlocked boxes come first, 11 for 普通用户 and all 22 for
        ' 超级用户.
        Dim inputs = {Main.G11, Main.G22, Main.G33, Main.sjt, Main.bjt, Main.zts, Main.kgt, Main.j1, Main.b1, Main.gjj, Main.sb,
                      Main.工作天数, Main.工作时数, Main.dx, Main.jx, Main.j2, Main.j3, Main.b2, Main.b3, Main.yxt, Main.hs, Main.zs}
        薪资计算器.My.Forms.Login.yhm.Text = user
        薪资计算器.My.Forms.Login.mm.Text = password
        薪资计算器.My.Forms.Login.OK.PerformClick()

        Assert.Equal(title, Main.Text)
        For i = 0 To inputs.Length - 1
            ' The box's name is the failure message, so a failing check shows which box was wrong.
            Assert.True(inputs(i).Enabled = (i < unlocked), inputs(i).Name)
        Next
        Assert.False(薪资计算器.My.Forms.Login.Visible)
    End Sub

    <Theory>
    <InlineData("", "123", "请输入用户名")>
    <InlineData("普通用户", "", "请输入密码")>
    <InlineData("普通用户", "admin", "用户名或密码错误!")>
    Public Sub LoginMistakesAreToldAndTheDialogStays(user As String, password As String, message As String)
        薪资计算器.My.Forms.Login.yhm.Text = user
        薪资计算器.My.Forms.Login.mm.Text = password

        ' The message box is modal, so PerformClick does not return until the timer in
        ' MessageShownBy closes the box.
        Assert.Equal(message, MessageShownBy(AddressOf 薪资计算器.My.Forms.Login.OK.PerformClick))
        Assert.True(薪资计算器.My.Forms.Login.Visible)
        ' A failed login leaves the title unchanged and the inputs disabled.
        Assert.Equal("薪资计算器-未登录", Main.Text)
        Assert.False(Main.G11.Enabled)
    End Sub

    <Fact>
    Public Sub TheSuperPasswordIsTheOneSetInTheConfiguration()
        薪资计算器.My.Settings("超级用户密码") = "另设的密码"
        薪资计算器.My.Forms.Login.yhm.Text = "超级用户"
        薪资计算器.My.Forms.Login.mm.Text = "admin"
        ' Once the setting is changed, the usual password is refused, so the password is read from
        ' settings at click time.
        Assert.Equal("用户名或密码错误!", MessageShownBy(AddressOf 薪资计算器.My.Forms.Login.OK.PerformClick))

        薪资计算器.My.Forms.Login.mm.Text = "另设的密码"
        薪资计算器.My.Forms.Login.OK.PerformClick()
        Assert.Equal("薪资计算器-超级用户", Main.Text)
    End Sub

    <Fact>
    Public Sub CancelClosesTheDialogAndTheMenuOpensItAgain()
        薪资计算器.My.Forms.Login.Cancel.PerformClick()
        Assert.False(薪资计算器.My.Forms.Login.Visible)
        Assert.Equal("薪资计算器-未登录", Main.Text)

        ' The dialog is hidden rather than disposed, so the menu can show it again.
        Main.登录ToolStripMenuItem.PerformClick()
        Assert.True(薪资计算器.My.Forms.Login.Visible)
    End Sub
End Class

''' <summary>
''' Each test starts with the main window already shown by the base class, sets input box text or
''' clicks a menu item, and then compares the texts the form shows. The boxes that show results are
''' expected to update as soon as their inputs change. Menu items are clicked directly through
''' PerformClick. Only the calculate menu item produces gross, tax and net.
''' </summary>
Public Class Form1Tests
    Inherits FormTest

    <Fact>
    Public Sub StartShowsTheLockedMainWindowWithTheLoginOnTop()
        Dispose() ' closes what the fixture showed, so only the start shows windows
        Dim shown As 薪资计算器.Form1 = Nothing, isDefault = False, loginOnTop = False
        ' Run blocks until the main window closes, so the checks run from a timer tick inside its
        ' message loop, and closing the window ends Run.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    ' Stopping first makes the tick run once, even if the checks below take longer
                    ' than the interval.
                    timer.Stop()
                    shown = Application.OpenForms.OfType(Of 薪资计算器.Form1)().Single()
                    ' The login dialog writes to the default instance, so the window that starts
                    ' must be that same instance.
                    isDefault = shown Is 薪资计算器.My.Forms.Form1
                    loginOnTop = 薪资计算器.My.Forms.Login.Visible AndAlso 薪资计算器.My.Forms.Login.TopMost
                    shown.Close()
                End Sub
            timer.Start()
            薪资计算器.My.Application.Run({})
        End Using

        Assert.True(isDefault)
        Assert.True(loginOnTop)
        ' This is the title before anyone logs in.
        Assert.Equal("薪资计算器-未登录", shown.Text)
        Assert.All({shown.G1, shown.G2, shown.G3, shown.sj, shown.bj, shown.zt, shown.kg, shown.gs, shown.应发工资, shown.实发工资, shown.说明},
                   Sub(box) Assert.True(box.ReadOnly))
        ' The explanation box starts out showing help text.
        Assert.StartsWith("帮助：", shown.说明.Text)
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutWindowAndOkClosesIt()
        Main.关于ToolStripMenuItem.PerformClick()
        Dim about = 薪资计算器.My.Forms.AboutBox1
        Assert.True(about.Visible)
        Assert.Equal("关于 薪资计算器", about.Text)

        about.OKButton.PerformClick()
        Assert.True(about.IsDisposed)
    End Sub

    <Fact>
    Public Sub BothExitItemsCloseTheProgram()
        Main.退出ToolStripMenuItem1.PerformClick()
        Assert.True(Main.IsDisposed)

        ' The old default instance is disposed, so asking for it again gives a new window.
        Dim again = 薪资计算器.My.Forms.Form1
        again.Show()
        again.退出ToolStripMenuItem.PerformClick()
        Assert.True(again.IsDisposed)
    End Sub

    <Fact>
    Public Sub OvertimeHoursGiveTheirPay()
        Main.G11.Text = "1"
        Main.G22.Text = "1"
        Main.G33.Text = "1"
        ' With one hour in each box, the expected figures are in the ratio 1 : 4/3 : 2.
        Assert.Equal({"17.24", "22.99", "34.48"}, {Main.G1.Text, Main.G2.Text, Main.G3.Text})
    End Sub

    <Fact>
    Public Sub LeaveGivesItsDeductions()
        Main.sjt.Text = "1"
        Main.bjt.Text = "10"
        Main.zts.Text = "30"
        Main.kgt.Text = "2"
        Assert.Equal({"11.49", "34.48", "5.75", "22.99"}, {Main.sj.Text, Main.bj.Text, Main.zt.Text, Main.kg.Text})
    End Sub

    <Fact>
    Public Sub NightSnackIsEightADay()
        Main.yxt.Text = "3"
        Assert.Equal("24", Main.yx.Text)
    End Sub

    <Fact>
    Public Sub CalculateGivesGrossTaxAndNet()
        Main.b1.Text = "4000"
        Main.计算工资ToolStripMenuItem.PerformClick()
        ' 4000 gives gross 6000. Taxable income is 6000 − 3780 = 2220, so tax is 1500 × 3% + 720 ×
        ' 10% = 117, and net is 6000 − 117 − 180 − 100 = 5603.
        Assert.Equal({"6000.00", "117.00", "5603.00"}, {Main.应发工资.Text, Main.gs.Text, Main.实发工资.Text})
    End Sub

    ''' <summary>
    ''' Gross is 2000 + 补助1 and taxable income is gross − 180 − 100 − 3500, so 补助1 sets it
    ''' directly. Each band's upper limit is its own; the top band has none.
    ''' </summary>
    <Theory>
    <InlineData(-100, "0.00")>
    <InlineData(1500, "45.00")>
    <InlineData(4500, "345.00")>
    <InlineData(9000, "1245.00")>
    <InlineData(35000, "7745.00")>
    <InlineData(55000, "13745.00")>
    <InlineData(80000, "22495.00")>
    <InlineData(100000, "31495.00")>
    Public Sub TaxFollowsTheBands(taxable As Integer, tax As String)
        ' Adding 1780 makes gross taxable + 3780, so the taxable amount ends up exactly as given.
        ' For example, 1500 gives 3% = 45, and −100 gives no tax.
        Main.b1.Text = CStr(taxable + 1780)
        Main.计算工资ToolStripMenuItem.PerformClick()
        Assert.Equal(tax, Main.gs.Text)
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheInputsAndResults()
        Main.G11.Text = "1"
        Main.yxt.Text = "3"
        Main.b1.Text = "4000"
        Main.计算工资ToolStripMenuItem.PerformClick()

        Main.清零ToolStripMenuItem.PerformClick()
        Assert.Equal({"", "", "", "", "", ""}, {Main.G11.Text, Main.yxt.Text, Main.b1.Text, Main.应发工资.Text, Main.gs.Text, Main.实发工资.Text})
        ' Cleared result boxes that recompute from inputs show zero in their own format, not an
        ' empty string.
        Assert.Equal({"0.00", "0"}, {Main.G1.Text, Main.yx.Text})
    End Sub
End Class

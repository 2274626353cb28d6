''' <summary>
''' Single-form wage calculator: TextChanged handlers turn the hour and day counts typed into input
''' boxes into overtime pay and leave deductions. They use an hourly rate built from dx, jx, working
''' days and hours per day. A menu command then sums these into gross pay, applies a bracketed
''' income-tax table and derives net pay. The handlers read the base-pay and day/hour boxes at the
''' moment they fire, so those should be filled before the hour counts. Clearing the inputs re-fires
''' the handlers, which rewrite their outputs from zero counts.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The process name is the executable's file name with its directory and extension removed,
        ' e.g. C:\app\Pay.exe gives Pay.
        Dim va As String = Application.ExecutablePath
        va = va.Substring(va.LastIndexOf("\") + 1)
        va = va.Substring(0, va.LastIndexOf("."))
        Dim list As Process() = System.Diagnostics.Process.GetProcessesByName(va)
        ' The list includes this process, so more than one entry means another copy is already
        ' running; the form then closes and the rest of setup is skipped.
        If list.Length > 1 Then
            MessageBox.Show("程序已运行，请不要重复打开!", "提示", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Me.Close()
            Exit Sub
        End If
        ' These boxes only show computed amounts, so they are locked against typing.
        G1.ReadOnly = True
        G2.ReadOnly = True
        G3.ReadOnly = True
        sj.ReadOnly = True
        bj.ReadOnly = True
        zt.ReadOnly = True
        kg.ReadOnly = True
        gs.ReadOnly = True
        应发工资.ReadOnly = True
        实发工资.ReadOnly = True
        ' Show is not modal, so the login form opens alongside this one.
        Login.Show()
        说明.ReadOnly = True
        说明.Text = "帮助：" & vbCrLf & "1.右键单击计算和清零数据。" & vbCrLf & "2.普通用户密码为123.超级用户密码在配置文件中设置" & vbCrLf & _
        "3.病假扣除为30%，夜宵补助为8元/天，个人所得税为2013最新税率表计算，起征点为3500（注：三险一金为免税金额）" & vbCrLf & _
        "4.因个人所得税和公积金的计算方式作者不清楚所以为添加公式（默认值为2000底薪的参考值） 用户可以根据实际情况自行填写" & vbCrLf & _
        "4.更多软件下载请关注作者的部落阁 http://author-blog.example 或 非凡软件站 http://http://www.crsky.com/" & vbCrLf & _
        "特别声明：" & vbCrLf & "1.本软件功能上针对富士康员工设计,其他公司员工可参考使用" & vbCrLf & _
        "2.本软件为交流学习而编写，如有侵权请联系邮箱someone@mail.example或QQ：100000001，作者将于48小时内删除"
    End Sub

    Private Sub 关于ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 关于ToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    Private Sub 登录ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 登录ToolStripMenuItem.Click
        Login.Show()
    End Sub

    Private Sub G11_TextChanged(sender As Object, e As EventArgs) Handles G11.TextChanged
        ' The hourly rate is (dx + jx) / working days / hours per day, paid here at 1.5 times for
        ' each hour in G11. Example: 2000 + 400 over 20 days of 8 hours gives 15, so 10 hours
        ' gives 225.00. Val turns empty or non-numeric text into 0.
        G1.Text = Format((Val(dx.Text) + Val(jx.Text)) / Val(工作天数.Text) / Val(工作时数.Text) * 1.5 * Val(G11.Text), "0.00")
    End Sub
    Private Sub G22_TextChanged(sender As Object, e As EventArgs) Handles G22.TextChanged
        ' Same hourly rate at double time for the hours in G22.
        G2.Text = Format((Val(dx.Text) + Val(jx.Text)) / Val(工作天数.Text) / Val(工作时数.Text) * 2 * Val(G22.Text), "0.00")
    End Sub
    Private Sub G33_TextChanged(sender As Object, e As EventArgs) Handles G33.TextChanged
        ' Same hourly rate at triple time for the hours in G33.
        G3.Text = Format((Val(dx.Text) + Val(jx.Text)) / Val(工作天数.Text) / Val(工作时数.Text) * 3 * Val(G33.Text), "0.00")
    End Sub

    Private Sub 退出ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles 退出ToolStripMenuItem1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Gross pay adds dx, jx, the three overtime amounts and yx. It subtracts sj, bj, zt, kg and
    ''' j1–j3, and adds b1–b3. It relies on the values already written by the TextChanged handlers.
    ''' </summary>
    Private Sub 计算工资ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 计算工资ToolStripMenuItem.Click
        应发工资.Text = Format(Val(dx.Text) + Val(jx.Text) + Val(G1.Text) + Val(G2.Text) + Val(G3.Text) + Val(yx.Text) - (Val(sj.Text) + Val(bj.Text) + Val(zt.Text) + Val(kg.Text)) - (Val(j1.Text) + Val(j2.Text) + Val(j3.Text)) + (Val(b1.Text) + Val(b2.Text) + Val(b3.Text)), "0.00")
        '个人所得税最新表
        '全月应纳税所得额	税率-级数	速算扣除数
        '0	0.03	0
        '1500	0.1	105
        '4500	0.2	555
        '9000	0.25	1005
        '35000	0.3	2755
        '55000	0.35	5505
        '80000	0.45	13505
        '工资-社保-公积金-个税起征点=（A)
        '实发=工资-三险一金-个税-误餐-住宿
        If Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500 <= 1500 And Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500 > 0 Then
            ' The taxable amount is gross minus gjj, sb and the 3500 threshold, and each branch
            ' applies its bracket's rate minus the quick deduction. Example: 6000 - 300 - 200 -
            ' 3500 = 2000 falls in the 1500–4500 bracket, giving 2000 * 0.1 - 105 = 95.00.
            gs.Text = Format((Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500) * 0.03 - 0, "0.00")
        ElseIf Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500 > 1500 And Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500 <= 4500 Then
            gs.Text = Format((Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500) * 0.1 - 105, "0.00")
        ElseIf Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500 > 4500 And Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500 <= 9000 Then
            gs.Text = Format((Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500) * 0.2 - 555, "0.00")
        ElseIf Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500 > 9000 And Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500 <= 35000 Then
            gs.Text = Format((Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500) * 0.25 - 1005, "0.00")
        ElseIf Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500 > 35000 And Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500 <= 55000 Then
            gs.Text = Format((Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500) * 0.3 - 2755, "0.00")
        ElseIf Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500 > 55000 And Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500 <= 80000 Then
            gs.Text = Format((Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500) * 0.35 - 5505, "0.00")
        ElseIf Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500 > 80000 Then
            gs.Text = Format((Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - 3500) * 0.45 - 13505, "0.00")
        Else
            ' A taxable amount of zero or less owes no tax; net pay then subtracts gjj, sb, this
            ' tax, zs and hs from gross.
            gs.Text = "0.00"
        End If

        实发工资.Text = Format(Val(应发工资.Text) - Val(gjj.Text) - Val(sb.Text) - Val(gs.Text) - Val(zs.Text) - Val(hs.Text), "0.00")
    End Sub

    Private Sub 清零ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 清零ToolStripMenuItem.Click
        ' Clearing an input box fires its TextChanged handler, which recomputes the matching
        ' output from a count of 0. That is why G1–G3, sj, bj, zt, kg and yx are not cleared here.
        G11.Text = ""
        G22.Text = ""
        G33.Text = ""
        sjt.Text = ""
        bjt.Text = ""
        zts.Text = ""
        kgt.Text = ""
        gs.Text = ""
        应发工资.Text = ""
        实发工资.Text = ""
        j1.Text = ""
        j2.Text = ""
        j3.Text = ""
        b1.Text = ""
        b2.Text = ""
        b3.Text = ""
        yxt.Text = ""
    End Sub

    Private Sub yxt_TextChanged(sender As Object, e As EventArgs) Handles yxt.TextChanged
        ' Each unit in yxt adds 8 to yx; the product is assigned without the 0.00 format.
        yx.Text = Val(yxt.Text) * 8
    End Sub

    Private Sub 退出ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 退出ToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub bjt_TextChanged(sender As Object, e As EventArgs) Handles bjt.TextChanged
        ' Deducts 30% of the hourly rate for each hour in bjt.
        bj.Text = Format((Val(dx.Text) + Val(jx.Text)) / Val(工作天数.Text) / Val(工作时数.Text) * Val(bjt.Text) * 0.3, "0.00")
    End Sub

    Private Sub sjt_TextChanged(sender As Object, e As EventArgs) Handles sjt.TextChanged
        ' Deducts the full hourly rate for each hour in sjt.
        sj.Text = Format((Val(dx.Text) + Val(jx.Text)) / Val(工作天数.Text) / Val(工作时数.Text) * Val(sjt.Text), "0.00")
    End Sub

    Private Sub zts_TextChanged(sender As Object, e As EventArgs) Handles zts.TextChanged
        ' The hourly rate divided by 60 is charged per unit, so zts counts minutes; 30 at a rate
        ' of 15 gives 7.50.
        zt.Text = Format((Val(dx.Text) + Val(jx.Text)) / Val(工作天数.Text) / Val(工作时数.Text) / 60 * Val(zts.Text), "0.00")
    End Sub


    Private Sub kgt_TextChanged(sender As Object, e As EventArgs) Handles kgt.TextChanged
        ' Deducts the full hourly rate for each hour in kgt, as sj does.
        kg.Text = Format((Val(dx.Text) + Val(jx.Text)) / Val(工作天数.Text) / Val(工作时数.Text) * Val(kgt.Text), "0.00")
    End Sub
End Class

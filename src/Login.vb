''' <summary>
''' Login dialog that checks the typed user name and password and, on a match, turns on a set of
''' controls in the default Form1 instance, retitles it and closes itself. The ordinary user is
''' checked against a fixed password. The super user is checked against a value in My.Settings and
''' unlocks a wider set of controls. Cancel closes the dialog without touching Form1.
''' </summary>
Public Class Login

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click

        ' The empty-field checks run first, so a blank field gets its own prompt instead of the
        ' generic error.
        If yhm.Text = "" Then
            MsgBox("请输入用户名")

        ElseIf mm.Text = "" Then
            MsgBox("请输入密码")


        ElseIf yhm.Text = "普通用户" And mm.Text = "123" Then
            ' The ordinary user gets the group, allowance, deduction and insurance fields, while
            ' 工作天数, 工作时数, dx, jx, hs and zs stay as they were.
            Form1.G11.Enabled = True
            Form1.G22.Enabled = True
            Form1.G33.Enabled = True


            Form1.sjt.Enabled = True
            Form1.bjt.Enabled = True
            Form1.zts.Enabled = True
            Form1.kgt.Enabled = True

            Form1.j1.Enabled = True
            Form1.b1.Enabled = True
            Form1.gjj.Enabled = True
            Form1.sb.Enabled = True

            Form1.Text = "薪资计算器-普通用户"
            Me.Close()

        ElseIf yhm.Text = "超级用户" And mm.Text = My.Settings.超级用户密码 Then

            Form1.工作天数.Enabled = True
            Form1.工作时数.Enabled = True
            Form1.gjj.Enabled = True
            Form1.sb.Enabled = True
            Form1.dx.Enabled = True
            Form1.jx.Enabled = True
            Form1.G11.Enabled = True

            Form1.G22.Enabled = True

            Form1.G33.Enabled = True

            Form1.sjt.Enabled = True

            Form1.bjt.Enabled = True
            Form1.zts.Enabled = True
            Form1.kgt.Enabled = True

            Form1.hs.Enabled = True
            Form1.zs.Enabled = True

            Form1.j1.Enabled = True
            Form1.j2.Enabled = True
            Form1.j3.Enabled = True

            Form1.b1.Enabled = True
            Form1.b2.Enabled = True
            Form1.b3.Enabled = True

            Form1.yxt.Enabled = True

            Form1.Text = "薪资计算器-超级用户"
            Me.Close()

        Else
            ' Any other pairing leaves Form1 unchanged and keeps this dialog open for another try.
            MessageBox.Show("用户名或密码错误!")

        End If

    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub
End Class

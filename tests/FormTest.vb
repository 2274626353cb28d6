<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows the main window as the program starts it, through the default instance that Login writes
''' to, and closes every window after the test. Default instances are per thread, so all form tests
''' run one after another on the runner's thread.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected ReadOnly Main As 薪资计算器.Form1 = 薪资计算器.My.Forms.Form1

    Protected Sub New()
        Main.Show()
    End Sub

    ''' <summary>Runs click and returns the text of the modal message box it opens, closing that box.</summary>
    Protected Shared Function MessageShownBy(click As Action) As String
        Dim shown As String = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal)
                    If box Is Nothing Then Return
                    timer.Stop()
                    ' Mono's message box keeps its text in this field.
                    shown = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                    box.Close()
                End Sub
            timer.Start()
            click()
        End Using
        Return shown
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each open In Application.OpenForms.Cast(Of Form)().ToList()
            open.Close()
        Next
    End Sub
End Class

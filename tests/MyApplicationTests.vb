''' <summary>
''' プログラムの開始: 出力画面 (Form2) と 説明書 (Form3) が開く。
''' </summary>
Public Class MyApplicationTests

    <Fact>
    Public Sub 開始すると出力画面と説明書が開き出力画面を閉じると終わる()
        Dim titles As New List(Of String)
        ' The timer only ticks once Run's message loop is going, so the handler sees the forms
        ' that startup opened.
        Using timer As New Timer()
            AddHandler timer.Tick,
                Sub()
                    ' Stopping first keeps the handler to a single run.
                    timer.Stop()
                    For Each form As Form In Application.OpenForms
                        titles.Add(form.Text)
                    Next
                    ' Closing the output form is what lets Run return.
                    Application.OpenForms.Cast(Of Form)().First(Function(form) form.Text = "出力画面").Close()
                End Sub
            timer.Start()
            ' Run blocks until the application ends.
            Call New WindowsApplication1.My.MyApplication().Run(New String() {})
        End Using
        Assert.Contains("出力画面", titles)
        Assert.Contains("説明書", titles)
    End Sub
End Class

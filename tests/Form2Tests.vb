<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' 出力画面 (Form2) のファイル メニュー: 上書き保存 と 開く。
''' </summary>
Public Class Form2Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test deletes this file before and after it runs, so every test starts without it, and
    ''' File.Delete does nothing when the file is already gone.
    ''' </summary>
    Private ReadOnly txt1File As String = Path.Combine(Application.StartupPath, "txt1file.txt")

    ''' <summary>
    ''' xUnit creates a new instance for every test, so this constructor clears any leftover file
    ''' before each test.
    ''' </summary>
    Public Sub New()
        File.Delete(txt1File)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(txt1File)
    End Sub

    <Fact>
    Public Sub 上書き保存してから開くと保存した文字列がそのまま戻る()
        Dim saved = "一行目の日本語" & vbCrLf & "second line"
        Using form As New Form2()
            ' The second cycle saves over the file the first cycle wrote, so overwriting must
            ' round-trip the text too.
            For cycle = 1 To 2
                form.TextBox1.Text = saved
                form.上書きToolStripMenuItem.PerformClick()
                ' Clearing the box first proves the text comes back from opening the file, not
                ' from the old contents.
                form.TextBox1.Text = ""
                form.開くToolStripMenuItem.PerformClick()
                Assert.Equal(saved, form.TextBox1.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub 保存前に開いても文字列はそのまま残る()
        Using form As New Form2()
            form.TextBox1.Text = "入力中の文字"
            ' The constructor deleted the file, so opening here must leave the typed text
            ' untouched.
            form.開くToolStripMenuItem.PerformClick()
            Assert.Equal("入力中の文字", form.TextBox1.Text)
        End Using
    End Sub
End Class

Imports System.IO
Public Class Form2

    Const TXT1_FILE = "txt1file.txt"

    Private Sub 上書きToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 上書きToolStripMenuItem.Click

        ' Creates the file beside the executable, or replaces its whole contents, so each save
        ' overwrites rather than appends.
        Dim sw As New StreamWriter(Application.StartupPath & "\" & TXT1_FILE)
        sw.Write(TextBox1.Text)
        sw.Close()

    End Sub

    Private Sub 開くToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 開くToolStripMenuItem.Click

        ' With no saved file yet, returns early and leaves the TextBox text unchanged.
        If Not File.Exists(Application.StartupPath & "\" & TXT1_FILE) Then Return
        Dim sr As New StreamReader(Application.StartupPath & "\" & TXT1_FILE)
        ' Reads the whole file and replaces the TextBox's current text.
        TextBox1.Text = sr.ReadToEnd()
        sr.Close()
    End Sub
End Class

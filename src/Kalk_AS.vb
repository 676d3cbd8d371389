' Form that works as a navigation hub: each click handler either opens another window modally with
' ShowDialog, which blocks this form until that window closes, or switches TabControl1 to a fixed
' page. The picture boxes are bound to their handlers through Handles clauses.
Partial Public Class Kalk_AS
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ABAS_prj.ShowDialog()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        ' SelectedIndex is zero-based, so 1 shows the second tab page and 2 shows the third.
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub PictureBox3_Click(sender As Object, e As EventArgs) Handles PictureBox3.Click
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub Arbeitsschritte_Click(sender As Object, e As EventArgs)
        Arbeitsschritte.ShowDialog()
    End Sub

    Private Sub button2_Click(sender As Object, e As EventArgs)
        SafG.ShowDialog()
    End Sub

    Private Sub button3_Click(sender As Object, e As EventArgs)
        Wkz.ShowDialog()
    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs) Handles PictureBox5.Click
        Kalulation_finalmask.ShowDialog()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs)
        ' The call runs on the UI thread, so the form does not respond until createworkdump
        ' returns.
        Create_Workdump.createworkdump()
    End Sub
End Class

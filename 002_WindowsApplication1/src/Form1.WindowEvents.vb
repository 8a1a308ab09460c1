' Double-clicking moves the form to the top-left corner; closing it calls 削除 then 終了, and End then
' stops the whole program.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DoubleClick
        Me.Top = 0
        Me.Left = 0
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        削除()
        終了()
        End
    End Sub

End Class

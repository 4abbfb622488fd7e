''' <summary>
''' Makes RichTextAns visible once the user clicks picKey, and never hides it again.
''' </summary>
Public Class frmGiveUp
    Private Sub picKey_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picKey.Click
        RichTextAns.Visible = True
    End Sub
End Class

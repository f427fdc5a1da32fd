''' <summary>
''' Edits the shared EditGen.GenComment text. Loading copies it into txtComment and focuses the box,
''' and every close, by cmdOK or otherwise, writes the box's text back, so edits are kept.
''' </summary>
Public Class CommentGen

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub

    Private Sub CommentGen_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        EditGen.GenComment = txtComment.Text
    End Sub

    Private Sub CommentGen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        txtComment.Text = EditGen.GenComment
        txtComment.Focus()
    End Sub
End Class

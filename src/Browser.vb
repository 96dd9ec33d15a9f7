''' <summary>
''' Shows the Navigate dialog owned by this window and, only when it returns OK, loads its typed
''' address into WebBrowser1.
''' </summary>
Public Class Browser

    Private Sub NavigateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigateToolStripMenuItem.Click
        If Navigate.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            WebBrowser1.Navigate(Navigate.txtUrl.Text)
        End If
    End Sub
End Class

''' <summary>
''' Dialog whose OK and Cancel buttons set the matching DialogResult and close the form, so the code
''' that opened it can tell which button was pressed.
''' </summary>
Public Class Navigate

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        ' Cancel is set explicitly, so closing through this button reports Cancel rather than OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub lblInfoUrl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblInfoUrl.Click

    End Sub
End Class

' Windows Forms wants one form at a time on the test display.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test creates its form in a Using block, so the form is disposed even when an assertion
''' fails.
''' </summary>
Public Class FormsTests

    <Fact>
    Public Sub SplashShowsTheAssemblysTitleVersionAndCopyright()
        Using form As New splash
            ' Show raises the form's Load event, so any text set there is in the labels before
            ' they are read.
            form.Show()
            Assert.Equal("MyOwnBrowser", form.ApplicationTitle.Text)
            Assert.Equal("Version 1.00", form.Version.Text)
            Assert.Equal("Copyright © 2026", form.Copyright.Text)
        End Using
    End Sub

    ' Answers the dialog from its Shown event the way a user would, and returns what ShowDialog gives.
    Private Shared Function Answer(dialog As Navigate, address As String, button As Button) As DialogResult
        ' Shown fires once the modal loop has displayed the dialog, so the click here ends
        ' ShowDialog instead of leaving the test blocked.
        AddHandler dialog.Shown, Sub()
                                     dialog.txtUrl.Text = address
                                     button.PerformClick()
                                 End Sub
        Return dialog.ShowDialog()
    End Function

    <Fact>
    Public Sub NavigateOkReturnsOkWithTheTypedAddress()
        Using dialog As New Navigate
            Assert.Equal(DialogResult.OK, Answer(dialog, "http://example.com/", dialog.OK_Button))
            ' The text can still be read after ShowDialog returns, because closing a modal dialog
            ' hides it rather than disposing it.
            Assert.Equal("http://example.com/", dialog.txtUrl.Text)
        End Using
    End Sub

    <Fact>
    Public Sub NavigateCancelReturnsCancel()
        Using dialog As New Navigate
            Assert.Equal(DialogResult.Cancel, Answer(dialog, "http://example.com/", dialog.Cancel_Button))
        End Using
    End Sub

    <Fact>
    Public Sub NavigateCommandOpensTheDialogOwnedByTheWindow()
        Using window As New Browser
            window.Show()
            Dim owner As Form = Nothing
            ' Application.Idle fires while the dialog's modal loop waits for input, which gives a
            ' point to answer a dialog opened inside the menu click.
            Dim answer As EventHandler = Sub()
                                             For Each open As Form In Application.OpenForms
                                                 ' The Visible check skips Navigate forms that are
                                                 ' open but not shown, and Exit For stops after one
                                                 ' is answered.
                                                 If TypeOf open Is Navigate AndAlso open.Visible Then
                                                     owner = open.Owner
                                                     CType(open, Navigate).txtUrl.Text = "http://example.com/"
                                                     CType(open, Navigate).OK_Button.PerformClick()
                                                     Exit For
                                                 End If
                                             Next
                                         End Sub
            AddHandler Application.Idle, answer
            Try
                window.NavigateToolStripMenuItem.PerformClick()
            Finally
                ' Removing the handler in Finally keeps the shared Idle event from reaching later
                ' tests, even if the click throws.
                RemoveHandler Application.Idle, answer
            End Try
            ' If no visible dialog was found, owner stays Nothing and this fails.
            Assert.Same(window, owner)
        End Using
    End Sub
End Class

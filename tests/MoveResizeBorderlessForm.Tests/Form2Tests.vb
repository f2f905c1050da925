''' <summary>
''' Tests that starting the application shows a visible Form2 as its main form, that Form2's three
''' picture boxes keep their designed sizes and its button has an image, and that clicking that
''' button disposes the form. The first test closes the first open form from an Idle handler so that
''' Run returns.
''' </summary>
Public Class Form2Tests

    <Fact>
    Public Sub StartShowsForm2AsTheMainForm()
        Dim app As New Global.MoveResizeBorderlessForm.My.MyApplication()
        Dim shown As Form = Nothing
        Dim wasVisible As Boolean
        ' Idle fires once the message loop is running; the Nothing check captures only the first
        ' form, and closing the main form ends Run.
        Dim onIdle As EventHandler = Sub(sender, e)
                                         If shown Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                                             shown = Application.OpenForms(0)
                                             wasVisible = shown.Visible
                                             shown.Close()
                                         End If
                                     End Sub
        AddHandler Application.Idle, onIdle
        Try
            app.Run(New String() {})
        Finally
            ' Application.Idle is shared, so the handler is removed even if Run throws, keeping
            ' later tests unaffected.
            RemoveHandler Application.Idle, onIdle
        End Try
        Assert.IsType(Of Form2)(shown)
        Assert.True(wasVisible)
    End Sub

    <Fact>
    Public Sub Form2ShowsItsPicturesAtTheirDesignedSizes()
        Using form As New Form2()
            form.Show()
            Assert.Equal(New Size(268, 85), form.PictureBox1.Size)
            Assert.Equal(New Size(70, 20), form.PictureBox2.Size)
            Assert.Equal(New Size(18, 18), form.PictureBox3.Size)
            Assert.NotNull(form.Button1.Image)
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheForm()
        Dim form As New Form2()
        form.Show()
        form.Button1.PerformClick()
        ' Closing a form shown with Show disposes it, so IsDisposed confirms the click closed it.
        Assert.True(form.IsDisposed)
    End Sub
End Class

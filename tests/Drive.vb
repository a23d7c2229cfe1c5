' Drives a form's controls the way their own wiring does: through the protected On… methods
' that a timer, the mouse, the keyboard or a paint would call.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Drive

    Function Raise(ByVal target As Object, ByVal name As String, ByVal e As Object) As Object
        Dim method As MethodInfo = target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic, Nothing, New Type() {e.GetType()}, Nothing)
        Return method.Invoke(target, New Object() {e})
    End Function

    ' Shows the form and checks its title and that all its labels and buttons are there and visible.
    Sub Opens(ByVal form As Form, ByVal title As String, ByVal labels As Integer, ByVal buttons As Integer)
        form.Show()
        Assert.EndsWith(title, form.Text)
        Assert.Equal(labels, form.Controls.OfType(Of Label)().Count())
        Dim all = form.Controls.OfType(Of AxSonicClickSuperButton.AxSonicClickSuper)()
        Assert.Equal(buttons, all.Count())
        Assert.All(all, Sub(button) Assert.True(button.Visible))
    End Sub

    Sub Tick(ByVal timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    Sub Press(ByVal button As Control, ByVal x As Integer, ByVal y As Integer)
        Raise(button, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    Sub Click(ByVal button As Control)
        Press(button, button.Width \ 2, button.Height \ 2)
        Raise(button, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, button.Width \ 2, button.Height \ 2, 0))
    End Sub

    ' Paints the control as the screen would and returns the picture.
    Function Draw(ByVal button As Control) As Bitmap
        Dim picture As New Bitmap(button.Width, button.Height)
        Using g As Graphics = Graphics.FromImage(picture)
            Raise(button, "OnPaint", New PaintEventArgs(g, button.ClientRectangle))
        End Using
        Return picture
    End Function

    Function Pixels(ByVal picture As Bitmap) As String
        Dim all As New Text.StringBuilder()
        For y As Integer = 0 To picture.Height - 1
            For x As Integer = 0 To picture.Width - 1
                all.Append(picture.GetPixel(x, y).ToArgb()).Append(","c)
            Next
        Next
        Return all.ToString()
    End Function

End Module

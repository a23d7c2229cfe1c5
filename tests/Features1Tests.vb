''' <summary>
''' Checks the first sample form, building a fresh form in a Using block for each test and driving
''' it through the Drive helpers. Those helpers call the protected On… methods by reflection rather
''' than waiting for real timers, mouse or paint. Results are read from button properties, from
''' painted pixels and from where the menu panel sits and whether it shows.
''' </summary>
Public Class Features1Tests

    <Fact>
    Sub StartOpensTheWindowWithItsLabelsAndButtons()
        Using form As New Features_1.Form1()
            ' Opens counts only controls placed directly on the form, so whatever sits inside
            ' gpMenu is counted here instead.
            Opens(form, "Sample : Features 1", 10, 18)
            Assert.Equal(4, form.gpMenu.Controls.Count)
        End Using
    End Sub

    <Fact>
    Sub ThemeTimerGivesARandomThemeAndItsNameAsCaption()
        Using form As New Features_1.Form1()
            Assert.True(form.tmrTheme.Enabled)
            Assert.Equal(250, form.tmrTheme.Interval)
            Dim seen As New HashSet(Of Integer)
            For i As Integer = 1 To 200
                ' Tick calls OnTick at once, so the interval is checked but never waited for.
                Tick(form.tmrTheme)
                Dim theme As Integer = form.scButton.ButtonTheme
                Assert.InRange(theme, 0, 46)
                Assert.Equal("Button" & (theme + 1), form.scButton.Caption)
                seen.Add(theme)
            Next
            Assert.True(seen.Count > 10)
        End Using
    End Sub

    <Fact>
    Sub CustomPositionTimerMovesCaptionAndIconAndChangesAlpha()
        Using form As New Features_1.Form1()
            Dim caption = form.AxSonicClickSuper15, icon = form.AxSonicClickSuper10, tint = form.AxSonicClickSuper12
            Assert.True(form.tmrCustomPos.Enabled)
            Assert.Equal(1000, form.tmrCustomPos.Interval)
            ' Pixels lists every ARGB value of a picture painted through OnPaint, so moving the
            ' caption or icon or changing the alpha alters the string.
            Dim before() As String = {Pixels(Draw(caption)), Pixels(Draw(icon)), Pixels(Draw(tint))}
            Tick(form.tmrCustomPos)
            Assert.NotEqual(before(0), Pixels(Draw(caption)))
            Assert.NotEqual(before(1), Pixels(Draw(icon)))
            Assert.NotEqual(before(2), Pixels(Draw(tint)))
            For i As Integer = 1 To 200
                Tick(form.tmrCustomPos)
                Assert.InRange(caption.z_CaptionPosLeft, 0, 200)
                Assert.InRange(caption.CaptionPosTop, 0, 70)
                Assert.InRange(icon.z_IconSize, 20, 60)
                Assert.InRange(icon.z_IconPosX, 0, icon.Width \ 2)
                Assert.InRange(icon.IconPosY, 0, icon.Height \ 2)
                ' Alpha must stay in 0 to 255 because OnPaint passes it to Color.FromArgb, which
                ' throws outside that range.
                Assert.InRange(tint.AlphaValue, 0, 255)
            Next
        End Using
    End Sub

    <Fact>
    Sub UnicodeCaptionIsAlsoTheToolTip()
        Using form As New Features_1.Form1()
            form.Show()
            Dim text As String = "Thai ภาษาไทย" & vbCrLf & "Hebrew עברית" & vbCrLf & "Russian Русский" & vbCrLf & "Greek Ελληνικά"
            Assert.Equal(text, form.AxSonicClickSuper14.Caption)
            Assert.Equal(text, form.AxSonicClickSuper14.ToolTip)
        End Using
    End Sub

    <Fact>
    Sub AccessKeyAndClickShowTheMessage()
        Using form As New Features_1.Form1(), closer As New Timer() With {.Interval = 50}
            form.Show()
            Dim shown As New List(Of String)
            ' The message box is modal: read its text and close it from a timer.
            AddHandler closer.Tick, Sub()
                                        ' With no box open this finds Nothing and the tick does
                                        ' nothing, so the timer may run all through the test.
                                        Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) open IsNot form)
                                        If box Is Nothing Then Return
                                        shown.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                                        box.Close()
                                    End Sub
            closer.Start()
            ' The form hands "a" to its controls' ProcessMnemonic, and True means one of them took
            ' it. Each call here returns only once the timer has closed the modal box it opened.
            Assert.True(CBool(Raise(form, "ProcessDialogChar", "a"c)))
            Click(form.scAccessKey)
            Assert.Equal(New String() {"Access Key Pressed !", "Access Key Pressed !"}, shown)
        End Using
    End Sub

    <Fact>
    Sub SplitArrowOpensTheMenuBelowAndItsItemsSetTheCaption()
        Using form As New Features_1.Form1()
            form.Show()
            Dim split = form.scSplitButton
            Dim items() = {form.mnuItem1, form.mnuItem2, form.mnuItem3, form.mnuItem4}
            For n As Integer = 1 To 4
                ' Only a mouse down is sent, 5 pixels from the right edge. That point lies in the
                ' arrow part, the rightmost 3 × z_ArrowSize pixels, whenever z_ArrowSize is 2 or
                ' more.
                Press(split, split.Width - 5, split.Height \ 2)
                Assert.True(form.gpMenu.Visible)
                Assert.Equal(split.Right, form.gpMenu.Right)
                Assert.Equal(split.Bottom, form.gpMenu.Top)
                Click(items(n - 1))
                Assert.False(form.gpMenu.Visible)
                Assert.Equal("Menu Item " & n, split.Caption)
            Next
            Press(split, split.Width - 5, split.Height \ 2)
            ' A mouse down on the form itself, not on an item, must also hide the open menu.
            Raise(form, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 490, 0))
            Assert.False(form.gpMenu.Visible)
        End Using
    End Sub

End Class

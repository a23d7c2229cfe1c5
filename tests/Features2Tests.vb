''' <summary>
''' Checks the second sample form, with each test building its own form in a Using block and driving
''' its buttons through the Drive helpers. Some values are set by the form's handlers for the draw
''' events, which OnPaint raises. Tests therefore call Draw before reading those values rather than
''' relying on a paint after a state change. Only the first test shows the form.
''' </summary>
Public Class Features2Tests

    <Fact>
    Sub StartOpensTheWindowWithItsLabelsAndButtons()
        Using form As New Features_2.Form1()
            Opens(form, "Sample : Features 2", 6, 26)
        End Using
    End Sub

    <Fact>
    Sub SymbolTimerGivesEachButtonAModeInItsRange()
        Using form As New Features_2.Form1()
            Assert.True(form.tmrSymbol.Enabled)
            Assert.Equal(100, form.tmrSymbol.Interval)
            For i As Integer = 1 To 200
                Tick(form.tmrSymbol)
                Assert.InRange(form.AxSonicClickSuper17.ModeValue, 1, 30)
                Assert.InRange(form.AxSonicClickSuper18.ModeValue, 31, 80)
            Next
        End Using
    End Sub

    <Fact>
    Sub UpAndDownCountAndGoBelowZero()
        Using form As New Features_2.Form1()
            Assert.Equal("0", form.scNo.Caption)
            Click(form.scUp)
            Click(form.scUp)
            ' Two ups from "0" give "2" and three downs then give "-1", so nothing holds the count
            ' at zero.
            Assert.Equal("2", form.scNo.Caption)
            For i As Integer = 1 To 3
                Click(form.scDown)
            Next
            Assert.Equal("-1", form.scNo.Caption)
        End Using
    End Sub

    <Fact>
    Sub WheelStepsTheThemeAndWrapsAtBothEnds()
        Using form As New Features_2.Form1()
            Dim button = form.AxSonicClickSuper19
            Assert.Equal(0, CInt(button.z_ButtonTheme))
            ' The wheel event passes on only the sign of Delta. So -120 from theme 0 wraps to 46,
            ' +120 from 46 wraps to 0, and the next +120 gives 1.
            For Each [step] In {New With {.Delta = -120, .Theme = 46}, New With {.Delta = 120, .Theme = 0}, New With {.Delta = 120, .Theme = 1}}
                Raise(button, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 10, 10, [step].Delta))
                Assert.Equal([step].Theme, CInt(button.z_ButtonTheme))
                ' The theme is checked right after the wheel event, but the caption only after a
                ' paint has raised the draw events.
                Draw(button)
                Assert.Equal("Button" & ([step].Theme + 1), button.Caption)
            Next
        End Using
    End Sub

    <Fact>
    Sub DrawStateSetsCaptionAndBorderColours()
        Using form As New Features_2.Form1()
            Dim button = form.AxSonicClickSuper21
            Dim expect = Sub(caption As Color, border As Color)
                             ' BeforeDraw is raised before OnPaint creates its pens and brushes,
                             ' so colours a handler sets show in that same picture. The pixel at
                             ' (0, 0) always lies on the border line.
                             Dim picture As Bitmap = Draw(button)
                             Assert.Equal(caption, button.z_CaptionColor)
                             Assert.Equal(border.ToArgb(), picture.GetPixel(0, 0).ToArgb())
                         End Sub
            ' A state outside 0 to 2 keeps the last colours.
            Dim keeps = Sub()
                            Dim caption As Color = button.z_CaptionColor, border As Color = button.z_BorderColor1
                            ' The handler is called directly because the stub only ever has states
                            ' 0, 1 and 2.
                            form.GetType().GetMethod("AxSonicClickSuper21_BeforeDraw1", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form, New Object() {button, New AxSonicClickSuperButton.__SonicClickSuper_BeforeDrawEvent(3)})
                            Assert.Equal(caption, button.z_CaptionColor)
                            Assert.Equal(border, button.z_BorderColor1)
                        End Sub
            expect(Color.Red, Color.Black)
            keeps()
            Assert.Equal(7, button.z_ArrowSize)
            ' The press at (10, 10) sets state 2 (pressed). The mouse up, being inside, then sets
            ' state 1 (mouse over) rather than 0.
            Press(button, 10, 10)
            expect(Color.Green, Color.Red)
            Raise(button, "OnMouseUp", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
            expect(Color.Blue, Color.Yellow)
            keeps()
        End Using
    End Sub

    <Fact>
    Sub IconGrowsAfterADrawUnderTheMouse()
        Using form As New Features_2.Form1()
            Dim button = form.AxSonicClickSuper22
            ' The first draw, before the mouse comes, already shows the icon.
            Assert.Equal(Color.White.ToArgb(), Draw(button).GetPixel(20, 20).ToArgb())
            Raise(button, "OnMouseEnter", EventArgs.Empty)
            Draw(button)
            Assert.Equal(90, button.z_IconSize)
            Assert.Equal(Color.White.ToArgb(), Draw(button).GetPixel(60, 60).ToArgb())
            Press(button, 10, 10)
            ' Each size is read after a Draw, and the picture is sampled from a further Draw at
            ' that size.
            Draw(button)
            Assert.Equal(30, button.z_IconSize)
            Assert.NotEqual(Color.White.ToArgb(), Draw(button).GetPixel(60, 60).ToArgb())
        End Using
    End Sub

End Class

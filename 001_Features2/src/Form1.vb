' A demo form wiring event handlers to SonicClickSuper buttons. A timer gives two buttons random
' mode values, and two buttons raise or lower a shared counter that a third button displays. The
' mouse wheel cycles one button through its themes, and draw events restyle buttons by their
' state.
Option Explicit On 

Public Class Form1

    Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    'Sample :       Features 2

    Private Sub tmrSymbol_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSymbol.Tick
        'pick next values
        Randomize(Rnd())
        ' Int(Rnd() * 30) yields 0 to 29, so this button gets 1 to 30, while the next line's
        ' button gets 31 to 80.
        AxSonicClickSuper17.ModeValue = 1 + Int(Rnd() * 30)
        AxSonicClickSuper18.ModeValue = 31 + Int(Rnd() * 50)
    End Sub

    ''' <summary>
    ''' Counter shared by the up and down handlers, starting at 0 with no bounds, so it can go
    ''' negative.
    ''' </summary>
    Dim No As Long

    Private Sub scUp_ClickEvent_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scUp.ClickEvent
        ' Each click steps the counter by one and shows it as the caption.
        No = No + 1
        scNo.Caption = No
    End Sub
    Private Sub scDown_ClickEvent_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles scDown.ClickEvent
        No = No - 1
        scNo.Caption = No
    End Sub

    Private Sub AxSonicClickSuper19_MouseWheelEvent1(ByVal sender As Object, ByVal e As AxSonicClickSuperButton.__SonicClickSuper_MouseWheelEvent) Handles AxSonicClickSuper19.MouseWheelEvent
        If e.wheelUp = True Then
            ' Wheel up adds one to the current theme and wheel down subtracts one.
            AxSonicClickSuper19.ButtonTheme = AxSonicClickSuper19.z_ButtonTheme + 1
        Else
            AxSonicClickSuper19.ButtonTheme = AxSonicClickSuper19.z_ButtonTheme - 1
        End If

        'check range, if outside wrap around
        If AxSonicClickSuper19.z_ButtonTheme < SonicClickSuperButton.ButtonThemesSC.Button1 Then AxSonicClickSuper19.ButtonTheme = SonicClickSuperButton.ButtonThemesSC.Button47
        If AxSonicClickSuper19.z_ButtonTheme > SonicClickSuperButton.ButtonThemesSC.Button47 Then AxSonicClickSuper19.ButtonTheme = SonicClickSuperButton.ButtonThemesSC.Button1

    End Sub

    Private Sub AxSonicClickSuper21_BeforeDraw1(ByVal sender As Object, ByVal e As AxSonicClickSuperButton.__SonicClickSuper_BeforeDrawEvent) Handles AxSonicClickSuper21.BeforeDraw
        'change by button state
        If e.buttonState = 0 Then
            ' States 0, 1 and 2 each get their own caption and border colors, while any other
            ' state keeps the previous colors.
            AxSonicClickSuper21.z_CaptionColor = Color.Red
            AxSonicClickSuper21.z_BorderColor1 = Color.Black
        End If
        If e.buttonState = 1 Then
            AxSonicClickSuper21.z_CaptionColor = Color.Blue
            AxSonicClickSuper21.z_BorderColor1 = Color.Yellow
        End If
        If e.buttonState = 2 Then
            AxSonicClickSuper21.z_CaptionColor = Color.Green
            AxSonicClickSuper21.z_BorderColor1 = Color.Red
        End If

        ' Applied on every BeforeDraw, whatever the state.
        AxSonicClickSuper21.z_ArrowSize = 7
    End Sub

    Private Sub AxSonicClickSuper22_DrawAfterFinalRender(ByVal sender As Object, ByVal e As AxSonicClickSuperButton.__SonicClickSuper_DrawAfterFinalRenderEvent) Handles AxSonicClickSuper22.DrawAfterFinalRender
        'change by button state
        If e.buttonState = 1 Then
            ' State 1 enlarges the icon to 90, and every other state uses 30.
            AxSonicClickSuper22.z_IconSize = 90
        Else
            AxSonicClickSuper22.z_IconSize = 30
        End If
    End Sub

    Private Sub AxSonicClickSuper19_BeforeDraw1(ByVal sender As Object, ByVal e As AxSonicClickSuperButton.__SonicClickSuper_BeforeDrawEvent) Handles AxSonicClickSuper19.BeforeDraw
        ' Shows the theme name as the caption on each draw, so wheel changes are labelled.
        AxSonicClickSuper19.z_Caption = AxSonicClickSuper19.ThemeName()
    End Sub
End Class

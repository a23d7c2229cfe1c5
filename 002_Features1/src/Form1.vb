' Demonstrates a set of SonicClickSuper button controls. Two timers randomly restyle buttons: one
' changes a theme, the other moves captions and icons and changes alpha. Load fills one button
' with a multilingual caption and a matching tooltip. A split button's arrow opens the gpMenu
' panel beneath it; choosing an item, or pressing the mouse on the form, hides the panel again.
Partial Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub tmrTheme_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTheme.Tick
        Dim x As Integer
        Randomize()
        ' Rnd returns a value in [0, 1), so x ranges from 0 to 46. For example, 0.5 gives 23,
        ' which picks both the caption text and the theme.
        x = Int(Rnd() * 47)

        scButton.z_Caption = scButton.ThemeName(x)
        scButton.ButtonTheme = x

    End Sub

    Private Sub tmrCustomPos_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrCustomPos.Tick
        Dim x As Single

        ' Reseeds from the current sequence, and each property below takes its own fresh draw. For
        ' example, x = 0.25 puts the caption's left position at 50.
        Randomize(Rnd())
        x = Rnd()
        Me.AxSonicClickSuper15.z_CaptionPosLeft = 200 * x

        x = Rnd()
        Me.AxSonicClickSuper15.CaptionPosTop = 70 * x


        x = Rnd()
        Me.AxSonicClickSuper10.z_IconSize = 20 + (40 * x)

        x = Rnd()
        ' Keeps the icon's X position within the left half of the control.
        Me.AxSonicClickSuper10.z_IconPosX = (Me.AxSonicClickSuper10.Width / 2) * x

        x = Rnd()
        Me.AxSonicClickSuper10.IconPosY = (Me.AxSonicClickSuper10.Height / 2) * x

        x = Rnd()
        ' Gives an alpha from 0 up to just under 255.
        Me.AxSonicClickSuper12.AlphaValue = 255 * x

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        AxSonicClickSuper14.Caption = "Thai ภาษาไทย" + vbCrLf + _
                                      "Hebrew עברית" + vbCrLf + _
                                      "Russian Русский" + vbCrLf + _
                                      "Greek Ελληνικά"

        ' The tooltip repeats the full four-line caption.
        AxSonicClickSuper14.ToolTip = AxSonicClickSuper14.z_Caption


    End Sub

    ''' <summary>
    ''' A press anywhere on the form itself closes an open menu.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        gpMenu.Visible = False
    End Sub

    Private Sub scAccessKey_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles scAccessKey.ClickEvent
        MsgBox("Access Key Pressed !")
    End Sub

    Private Sub mnuItem1_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuItem1.ClickEvent
        ' Each menu item closes the panel and shows its own label on the split button.
        gpMenu.Visible = False
        scSplitButton.Caption = "Menu Item 1"
    End Sub


    Private Sub scSplitButton_ArrowMouseDown(ByVal sender As Object, ByVal e As AxSonicClickSuperButton.__SonicClickSuper_ArrowMouseDownEvent) Handles scSplitButton.ArrowMouseDown
        ' Right-aligns the menu with the split button and places it just below. For example, Left
        ' 100, Width 120 and a menu Width of 80 give 140.
        gpMenu.Left = scSplitButton.Left + scSplitButton.Width - gpMenu.Width
        gpMenu.Top = scSplitButton.Top + scSplitButton.Height
        gpMenu.Visible = True
    End Sub

    Private Sub mnuItem2_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuItem2.ClickEvent
        gpMenu.Visible = False
        scSplitButton.Caption = "Menu Item 2"
    End Sub

    Private Sub mnuItem3_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuItem3.ClickEvent
        gpMenu.Visible = False
        scSplitButton.Caption = "Menu Item 3"
    End Sub

    Private Sub mnuItem4_ClickEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuItem4.ClickEvent
        gpMenu.Visible = False
        scSplitButton.Caption = "Menu Item 4"
    End Sub
End Class

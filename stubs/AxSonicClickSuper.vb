' Stand-in for the outside ActiveX button control (there is no COM here): a plain WinForms control
' with the members the two sample forms call. It draws a themed button and raises their events.
Namespace AxSonicClickSuperButton

    Public Class __SonicClickSuper_ArrowMouseDownEvent
    End Class

    Public Class __SonicClickSuper_MouseWheelEvent
        Public wheelUp As Boolean

        Public Sub New(ByVal wheelUp As Boolean)
            Me.wheelUp = wheelUp
        End Sub
    End Class

    Public Class __SonicClickSuper_BeforeDrawEvent
        Public buttonState As Integer

        Public Sub New(ByVal buttonState As Integer)
            Me.buttonState = buttonState
        End Sub
    End Class

    Public Class __SonicClickSuper_DrawAfterFinalRenderEvent
        Public buttonState As Integer

        Public Sub New(ByVal buttonState As Integer)
            Me.buttonState = buttonState
        End Sub
    End Class

    ' The z_ properties set a value without a redraw; the plain ones redraw the button.
    Public Class AxSonicClickSuper
        Inherits Control
        Implements ISupportInitialize

        Public Event ClickEvent(ByVal sender As Object, ByVal e As EventArgs)
        Public Event ArrowMouseDown(ByVal sender As Object, ByVal e As __SonicClickSuper_ArrowMouseDownEvent)
        Public Event MouseWheelEvent(ByVal sender As Object, ByVal e As __SonicClickSuper_MouseWheelEvent)
        Public Event BeforeDraw(ByVal sender As Object, ByVal e As __SonicClickSuper_BeforeDrawEvent)
        Public Event DrawAfterFinalRender(ByVal sender As Object, ByVal e As __SonicClickSuper_DrawAfterFinalRenderEvent)

        Private ReadOnly tip As New System.Windows.Forms.ToolTip() With {.ShowAlways = True}
        Private ocx As AxHost.State
        ' 0 normal, 1 mouse over, 2 pressed
        Private buttonState As Integer
        Private arrowPressed As Boolean
        Private captionLeft, captionTop As Integer
        Private captionPlaced As Boolean
        Private iconY As Integer
        Private alpha As Integer = 255
        Private mode As Integer

        Public Property ContainingControl As ContainerControl
        Public Property z_Caption As String = ""
        Public Property z_ButtonTheme As SonicClickSuperButton.ButtonThemesSC
        Public Property z_IconSize As Integer
        Public Property z_IconPosX As Integer
        Public Property z_CaptionColor As Color = Color.Black
        Public Property z_BorderColor1 As Color = Color.DimGray
        Public Property z_ArrowSize As Integer

        Public Sub New()
            SetStyle(ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
        End Sub

        Public Property OcxState As AxHost.State
            Get
                Return ocx
            End Get
            Set(ByVal value As AxHost.State)
                ocx = value
                ' Only an OcxSettings value is applied here, at once and through the button's own
                ' properties, and any other State is only stored; an AxHost wrapper instead loads
                ' a State's saved data into the ActiveX control it hosts.
                If TypeOf value Is OcxSettings Then DirectCast(value, OcxSettings).ApplyTo(Me)
            End Set
        End Property

        Public Property Caption As String
            Get
                Return z_Caption
            End Get
            Set(ByVal value As String)
                z_Caption = value
                Invalidate()
            End Set
        End Property

        Public Property ButtonTheme As SonicClickSuperButton.ButtonThemesSC
            Get
                Return z_ButtonTheme
            End Get
            Set(ByVal value As SonicClickSuperButton.ButtonThemesSC)
                z_ButtonTheme = value
                Invalidate()
            End Set
        End Property

        Public Property ToolTip As String
            Get
                Return tip.GetToolTip(Me)
            End Get
            Set(ByVal value As String)
                tip.SetToolTip(Me, value)
            End Set
        End Property

        Public Property z_CaptionPosLeft As Integer
            Get
                Return captionLeft
            End Get
            Set(ByVal value As Integer)
                captionLeft = value
                captionPlaced = True
            End Set
        End Property

        Public Property CaptionPosTop As Integer
            Get
                Return captionTop
            End Get
            Set(ByVal value As Integer)
                captionTop = value
                captionPlaced = True
                Invalidate()
            End Set
        End Property

        Public Property IconPosY As Integer
            Get
                Return iconY
            End Get
            Set(ByVal value As Integer)
                iconY = value
                Invalidate()
            End Set
        End Property

        Public Property AlphaValue As Integer
            Get
                Return alpha
            End Get
            Set(ByVal value As Integer)
                alpha = value
                Invalidate()
            End Set
        End Property

        Public Property ModeValue As Integer
            Get
                Return mode
            End Get
            Set(ByVal value As Integer)
                mode = value
                Invalidate()
            End Set
        End Property

        Public Function ThemeName() As String
            Return ThemeName(z_ButtonTheme)
        End Function

        Public Function ThemeName(ByVal theme As Integer) As String
            Return "Button" & (theme + 1)
        End Function

        ' Each theme its own face colour; a theme outside 0 to 46 takes the colour of the one it wraps to.
        Private Shared Function ThemeColor(ByVal theme As Integer) As Color
            Dim t As Integer = ((theme Mod 47) + 47) Mod 47
            Return Color.FromArgb(255 - 3 * t, 140 + (t * 53) Mod 116, 140 + (t * 97) Mod 116)
        End Function

        Private Function ArrowPart() As Rectangle
            Return New Rectangle(Width - 3 * z_ArrowSize, 0, 3 * z_ArrowSize, Height)
        End Function

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim drawState As Integer = buttonState
            RaiseEvent BeforeDraw(Me, New __SonicClickSuper_BeforeDrawEvent(drawState))
            Dim g As Graphics = e.Graphics
            Dim bounds As New Rectangle(0, 0, Width - 1, Height - 1)
            g.Clear(BackColor)
            Using face As New SolidBrush(Color.FromArgb(alpha, ThemeColor(z_ButtonTheme))), border As New Pen(z_BorderColor1, 1 + drawState), text As New SolidBrush(z_CaptionColor), format As New StringFormat()
                g.FillRectangle(face, bounds)
                g.DrawRectangle(border, bounds)
                format.HotkeyPrefix = Drawing.Text.HotkeyPrefix.Show
                If captionPlaced Then
                    g.DrawString(z_Caption, Font, text, captionLeft, captionTop, format)
                Else
                    format.Alignment = StringAlignment.Center
                    format.LineAlignment = StringAlignment.Center
                    g.DrawString(z_Caption, Font, text, bounds, format)
                End If
                If mode > 0 Then g.DrawString(CStr(mode), Font, text, 3, 3)
                If z_IconSize > 0 Then
                    g.FillRectangle(Brushes.White, z_IconPosX, iconY, z_IconSize, z_IconSize)
                    g.DrawRectangle(border, z_IconPosX, iconY, z_IconSize, z_IconSize)
                End If
                If z_ArrowSize > 0 Then
                    Dim arrow As Rectangle = ArrowPart()
                    Dim x As Integer = arrow.Left + arrow.Width \ 2
                    Dim y As Integer = Height \ 2
                    g.DrawLine(border, arrow.Left, 0, arrow.Left, Height)
                    g.FillPolygon(text, New Point() {New Point(x - z_ArrowSize, y - z_ArrowSize \ 2), New Point(x + z_ArrowSize, y - z_ArrowSize \ 2), New Point(x, y + z_ArrowSize \ 2)})
                End If
            End Using
            RaiseEvent DrawAfterFinalRender(Me, New __SonicClickSuper_DrawAfterFinalRenderEvent(drawState))
        End Sub

        ' A change of state draws twice, as a fading button does, so that what the draw events
        ' change shows at once.
        Private Sub SetState(ByVal value As Integer)
            If buttonState = value Then Return
            buttonState = value
            Refresh()
            Invalidate()
        End Sub

        ' The focus follows the mouse, because the wheel goes to the focused control.
        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            MyBase.OnMouseEnter(e)
            Focus()
            SetState(1)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            MyBase.OnMouseLeave(e)
            SetState(0)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            SetState(2)
            arrowPressed = z_ArrowSize > 0 AndAlso ArrowPart().Contains(e.Location)
            If arrowPressed Then RaiseEvent ArrowMouseDown(Me, New __SonicClickSuper_ArrowMouseDownEvent())
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            Dim inside As Boolean = ClientRectangle.Contains(e.Location)
            SetState(If(inside, 1, 0))
            If inside AndAlso Not arrowPressed Then RaiseEvent ClickEvent(Me, EventArgs.Empty)
        End Sub

        Protected Overrides Sub OnMouseWheel(ByVal e As MouseEventArgs)
            MyBase.OnMouseWheel(e)
            RaiseEvent MouseWheelEvent(Me, New __SonicClickSuper_MouseWheelEvent(e.Delta > 0))
        End Sub

        ' The access key of the caption (Alt and the letter after "&") clicks the button.
        Protected Overrides Function ProcessMnemonic(ByVal charCode As Char) As Boolean
            If Not (Enabled AndAlso Visible AndAlso IsMnemonic(charCode, z_Caption)) Then Return False
            RaiseEvent ClickEvent(Me, EventArgs.Empty)
            Return True
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ' The design-time state that a form's resources give a button: "Name=value;Name=value",
    ' applied to the button's properties of those names.
    <TypeConverter(GetType(OcxSettingsConverter))>
    Public Class OcxSettings
        Inherits AxHost.State

        Private ReadOnly settings As String

        Public Sub New(ByVal settings As String)
            MyBase.New(Nothing, 1, False, Nothing)
            Me.settings = settings
        End Sub

        Friend Sub ApplyTo(ByVal button As AxSonicClickSuper)
            For Each setting As String In settings.Split(";"c)
                Dim pair() As String = setting.Split(New Char() {"="c}, 2)
                CallByName(button, pair(0), CallType.Let, pair(1))
            Next
        End Sub
    End Class

    Public Class OcxSettingsConverter
        Inherits TypeConverter

        Public Overrides Function CanConvertFrom(ByVal context As ITypeDescriptorContext, ByVal sourceType As Type) As Boolean
            Return sourceType Is GetType(String)
        End Function

        Public Overrides Function ConvertFrom(ByVal context As ITypeDescriptorContext, ByVal culture As Globalization.CultureInfo, ByVal value As Object) As Object
            Return New OcxSettings(CStr(value))
        End Function
    End Class

End Namespace

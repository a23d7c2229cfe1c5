Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tmrSymbol As System.Windows.Forms.Timer
    Friend WithEvents AxSonicClickSuper1 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper2 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper3 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper4 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper5 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper6 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper7 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper8 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper9 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper10 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper11 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper12 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper13 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper17 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper18 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper19 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper20 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper21 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper22 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper23 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper24 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper25 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper26 As AxSonicClickSuperButton.AxSonicClickSuper

    Friend WithEvents scNo As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents scUp As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents scDown As AxSonicClickSuperButton.AxSonicClickSuper
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
Me.Label1 = New System.Windows.Forms.Label
Me.Label2 = New System.Windows.Forms.Label
Me.Label3 = New System.Windows.Forms.Label
Me.Label4 = New System.Windows.Forms.Label
Me.Label9 = New System.Windows.Forms.Label
Me.Label10 = New System.Windows.Forms.Label
Me.tmrSymbol = New System.Windows.Forms.Timer(Me.components)
Me.AxSonicClickSuper1 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper2 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper3 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper4 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper5 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper6 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper7 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper8 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper9 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper10 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper11 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper12 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper13 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.scNo = New AxSonicClickSuperButton.AxSonicClickSuper
Me.scUp = New AxSonicClickSuperButton.AxSonicClickSuper
Me.scDown = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper17 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper18 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper19 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper20 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper21 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper22 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper23 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper24 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper25 = New AxSonicClickSuperButton.AxSonicClickSuper
Me.AxSonicClickSuper26 = New AxSonicClickSuperButton.AxSonicClickSuper
CType(Me.AxSonicClickSuper1, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper2, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper3, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper4, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper5, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper6, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper7, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper8, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper9, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper10, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper11, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper12, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper13, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.scNo, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.scUp, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.scDown, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper17, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper18, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper19, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper20, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper21, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper22, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper23, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper24, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper25, System.ComponentModel.ISupportInitialize).BeginInit()
CType(Me.AxSonicClickSuper26, System.ComponentModel.ISupportInitialize).BeginInit()
Me.SuspendLayout()
'
'Label1
'
Me.Label1.BackColor = System.Drawing.Color.Transparent
Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label1.Location = New System.Drawing.Point(8, 8)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(128, 24)
Me.Label1.TabIndex = 2
Me.Label1.Text = "Button Modes"
'
'Label2
'
Me.Label2.BackColor = System.Drawing.Color.Transparent
Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label2.Location = New System.Drawing.Point(8, 112)
Me.Label2.Name = "Label2"
Me.Label2.Size = New System.Drawing.Size(384, 24)
Me.Label2.TabIndex = 24
Me.Label2.Text = "Please select 10 of your Favorite Food Items in descending order?"
'
'Label3
'
Me.Label3.BackColor = System.Drawing.Color.Transparent
Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label3.Location = New System.Drawing.Point(8, 280)
Me.Label3.Name = "Label3"
Me.Label3.Size = New System.Drawing.Size(128, 24)
Me.Label3.TabIndex = 37
Me.Label3.Text = "Repeat Mode"
'
'Label4
'
Me.Label4.BackColor = System.Drawing.Color.Transparent
Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label4.Location = New System.Drawing.Point(8, 360)
Me.Label4.Name = "Label4"
Me.Label4.Size = New System.Drawing.Size(128, 24)
Me.Label4.TabIndex = 41
Me.Label4.Text = "Mode Symbols"
'
'Label9
'
Me.Label9.BackColor = System.Drawing.Color.Transparent
Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label9.Location = New System.Drawing.Point(448, 8)
Me.Label9.Name = "Label9"
Me.Label9.Size = New System.Drawing.Size(160, 24)
Me.Label9.TabIndex = 50
Me.Label9.Text = "Mouse Wheel Events"
'
'Label10
'
Me.Label10.BackColor = System.Drawing.Color.Transparent
Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label10.Location = New System.Drawing.Point(448, 128)
Me.Label10.Name = "Label10"
Me.Label10.Size = New System.Drawing.Size(272, 24)
Me.Label10.TabIndex = 52
Me.Label10.Text = "Button Draw Events And Z-Properties"
'
'tmrSymbol
'
Me.tmrSymbol.Enabled = True
'
'AxSonicClickSuper1
'
Me.AxSonicClickSuper1.Enabled = True
Me.AxSonicClickSuper1.Location = New System.Drawing.Point(8, 32)
Me.AxSonicClickSuper1.Name = "AxSonicClickSuper1"
Me.AxSonicClickSuper1.OcxState = CType(resources.GetObject("AxSonicClickSuper1.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper1.Size = New System.Drawing.Size(104, 48)
Me.AxSonicClickSuper1.TabIndex = 55
'
'AxSonicClickSuper2
'
Me.AxSonicClickSuper2.Enabled = True
Me.AxSonicClickSuper2.Location = New System.Drawing.Point(8, 136)
Me.AxSonicClickSuper2.Name = "AxSonicClickSuper2"
Me.AxSonicClickSuper2.OcxState = CType(resources.GetObject("AxSonicClickSuper2.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper2.Size = New System.Drawing.Size(101, 29)
Me.AxSonicClickSuper2.TabIndex = 56
'
'AxSonicClickSuper3
'
Me.AxSonicClickSuper3.Enabled = True
Me.AxSonicClickSuper3.Location = New System.Drawing.Point(8, 168)
Me.AxSonicClickSuper3.Name = "AxSonicClickSuper3"
Me.AxSonicClickSuper3.OcxState = CType(resources.GetObject("AxSonicClickSuper3.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper3.Size = New System.Drawing.Size(101, 29)
Me.AxSonicClickSuper3.TabIndex = 57
'
'AxSonicClickSuper4
'
Me.AxSonicClickSuper4.Enabled = True
Me.AxSonicClickSuper4.Location = New System.Drawing.Point(8, 200)
Me.AxSonicClickSuper4.Name = "AxSonicClickSuper4"
Me.AxSonicClickSuper4.OcxState = CType(resources.GetObject("AxSonicClickSuper4.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper4.Size = New System.Drawing.Size(101, 29)
Me.AxSonicClickSuper4.TabIndex = 58
'
'AxSonicClickSuper5
'
Me.AxSonicClickSuper5.Enabled = True
Me.AxSonicClickSuper5.Location = New System.Drawing.Point(8, 232)
Me.AxSonicClickSuper5.Name = "AxSonicClickSuper5"
Me.AxSonicClickSuper5.OcxState = CType(resources.GetObject("AxSonicClickSuper5.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper5.Size = New System.Drawing.Size(101, 29)
Me.AxSonicClickSuper5.TabIndex = 59
'
'AxSonicClickSuper6
'
Me.AxSonicClickSuper6.Enabled = True
Me.AxSonicClickSuper6.Location = New System.Drawing.Point(128, 232)
Me.AxSonicClickSuper6.Name = "AxSonicClickSuper6"
Me.AxSonicClickSuper6.OcxState = CType(resources.GetObject("AxSonicClickSuper6.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper6.Size = New System.Drawing.Size(101, 29)
Me.AxSonicClickSuper6.TabIndex = 63
'
'AxSonicClickSuper7
'
Me.AxSonicClickSuper7.Enabled = True
Me.AxSonicClickSuper7.Location = New System.Drawing.Point(128, 200)
Me.AxSonicClickSuper7.Name = "AxSonicClickSuper7"
Me.AxSonicClickSuper7.OcxState = CType(resources.GetObject("AxSonicClickSuper7.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper7.Size = New System.Drawing.Size(101, 29)
Me.AxSonicClickSuper7.TabIndex = 62
'
'AxSonicClickSuper8
'
Me.AxSonicClickSuper8.Enabled = True
Me.AxSonicClickSuper8.Location = New System.Drawing.Point(128, 168)
Me.AxSonicClickSuper8.Name = "AxSonicClickSuper8"
Me.AxSonicClickSuper8.OcxState = CType(resources.GetObject("AxSonicClickSuper8.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper8.Size = New System.Drawing.Size(101, 29)
Me.AxSonicClickSuper8.TabIndex = 61
'
'AxSonicClickSuper9
'
Me.AxSonicClickSuper9.Enabled = True
Me.AxSonicClickSuper9.Location = New System.Drawing.Point(128, 136)
Me.AxSonicClickSuper9.Name = "AxSonicClickSuper9"
Me.AxSonicClickSuper9.OcxState = CType(resources.GetObject("AxSonicClickSuper9.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper9.Size = New System.Drawing.Size(101, 29)
Me.AxSonicClickSuper9.TabIndex = 60
'
'AxSonicClickSuper10
'
Me.AxSonicClickSuper10.Enabled = True
Me.AxSonicClickSuper10.Location = New System.Drawing.Point(248, 232)
Me.AxSonicClickSuper10.Name = "AxSonicClickSuper10"
Me.AxSonicClickSuper10.OcxState = CType(resources.GetObject("AxSonicClickSuper10.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper10.Size = New System.Drawing.Size(101, 29)
Me.AxSonicClickSuper10.TabIndex = 67
'
'AxSonicClickSuper11
'
Me.AxSonicClickSuper11.Enabled = True
Me.AxSonicClickSuper11.Location = New System.Drawing.Point(248, 200)
Me.AxSonicClickSuper11.Name = "AxSonicClickSuper11"
Me.AxSonicClickSuper11.OcxState = CType(resources.GetObject("AxSonicClickSuper11.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper11.Size = New System.Drawing.Size(101, 29)
Me.AxSonicClickSuper11.TabIndex = 66
'
'AxSonicClickSuper12
'
Me.AxSonicClickSuper12.Enabled = True
Me.AxSonicClickSuper12.Location = New System.Drawing.Point(248, 168)
Me.AxSonicClickSuper12.Name = "AxSonicClickSuper12"
Me.AxSonicClickSuper12.OcxState = CType(resources.GetObject("AxSonicClickSuper12.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper12.Size = New System.Drawing.Size(101, 29)
Me.AxSonicClickSuper12.TabIndex = 65
'
'AxSonicClickSuper13
'
Me.AxSonicClickSuper13.Enabled = True
Me.AxSonicClickSuper13.Location = New System.Drawing.Point(248, 136)
Me.AxSonicClickSuper13.Name = "AxSonicClickSuper13"
Me.AxSonicClickSuper13.OcxState = CType(resources.GetObject("AxSonicClickSuper13.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper13.Size = New System.Drawing.Size(101, 29)
Me.AxSonicClickSuper13.TabIndex = 64
'
'scNo
'
Me.scNo.Enabled = True
Me.scNo.Location = New System.Drawing.Point(8, 304)
Me.scNo.Name = "scNo"
Me.scNo.OcxState = CType(resources.GetObject("scNo.OcxState"), System.Windows.Forms.AxHost.State)
Me.scNo.Size = New System.Drawing.Size(40, 32)
Me.scNo.TabIndex = 68
'
'scUp
'
Me.scUp.Enabled = True
Me.scUp.Location = New System.Drawing.Point(48, 304)
Me.scUp.Name = "scUp"
Me.scUp.OcxState = CType(resources.GetObject("scUp.OcxState"), System.Windows.Forms.AxHost.State)
Me.scUp.Size = New System.Drawing.Size(24, 16)
Me.scUp.TabIndex = 69
'
'scDown
'
Me.scDown.Enabled = True
Me.scDown.Location = New System.Drawing.Point(48, 320)
Me.scDown.Name = "scDown"
Me.scDown.OcxState = CType(resources.GetObject("scDown.OcxState"), System.Windows.Forms.AxHost.State)
Me.scDown.Size = New System.Drawing.Size(24, 16)
Me.scDown.TabIndex = 70
'
'AxSonicClickSuper17
'
Me.AxSonicClickSuper17.Enabled = True
Me.AxSonicClickSuper17.Location = New System.Drawing.Point(8, 392)
Me.AxSonicClickSuper17.Name = "AxSonicClickSuper17"
Me.AxSonicClickSuper17.OcxState = CType(resources.GetObject("AxSonicClickSuper17.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper17.Size = New System.Drawing.Size(120, 64)
Me.AxSonicClickSuper17.TabIndex = 71
'
'AxSonicClickSuper18
'
Me.AxSonicClickSuper18.Enabled = True
Me.AxSonicClickSuper18.Location = New System.Drawing.Point(136, 392)
Me.AxSonicClickSuper18.Name = "AxSonicClickSuper18"
Me.AxSonicClickSuper18.OcxState = CType(resources.GetObject("AxSonicClickSuper18.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper18.Size = New System.Drawing.Size(120, 64)
Me.AxSonicClickSuper18.TabIndex = 72
'
'AxSonicClickSuper19
'
Me.AxSonicClickSuper19.Enabled = True
Me.AxSonicClickSuper19.Location = New System.Drawing.Point(448, 32)
Me.AxSonicClickSuper19.Name = "AxSonicClickSuper19"
Me.AxSonicClickSuper19.OcxState = CType(resources.GetObject("AxSonicClickSuper19.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper19.Size = New System.Drawing.Size(200, 80)
Me.AxSonicClickSuper19.TabIndex = 73
'
'AxSonicClickSuper20
'
Me.AxSonicClickSuper20.Enabled = True
Me.AxSonicClickSuper20.Location = New System.Drawing.Point(448, 152)
Me.AxSonicClickSuper20.Name = "AxSonicClickSuper20"
Me.AxSonicClickSuper20.OcxState = CType(resources.GetObject("AxSonicClickSuper20.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper20.Size = New System.Drawing.Size(176, 104)
Me.AxSonicClickSuper20.TabIndex = 74
'
'AxSonicClickSuper21
'
Me.AxSonicClickSuper21.Enabled = True
Me.AxSonicClickSuper21.Location = New System.Drawing.Point(448, 264)
Me.AxSonicClickSuper21.Name = "AxSonicClickSuper21"
Me.AxSonicClickSuper21.OcxState = CType(resources.GetObject("AxSonicClickSuper21.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper21.Size = New System.Drawing.Size(176, 104)
Me.AxSonicClickSuper21.TabIndex = 75
'
'AxSonicClickSuper22
'
Me.AxSonicClickSuper22.Enabled = True
Me.AxSonicClickSuper22.Location = New System.Drawing.Point(448, 376)
Me.AxSonicClickSuper22.Name = "AxSonicClickSuper22"
Me.AxSonicClickSuper22.OcxState = CType(resources.GetObject("AxSonicClickSuper22.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper22.Size = New System.Drawing.Size(176, 104)
Me.AxSonicClickSuper22.TabIndex = 76
'
'AxSonicClickSuper23
'
Me.AxSonicClickSuper23.Enabled = True
Me.AxSonicClickSuper23.Location = New System.Drawing.Point(144, 40)
Me.AxSonicClickSuper23.Name = "AxSonicClickSuper23"
Me.AxSonicClickSuper23.OcxState = CType(resources.GetObject("AxSonicClickSuper23.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper23.Size = New System.Drawing.Size(32, 32)
Me.AxSonicClickSuper23.TabIndex = 77
'
'AxSonicClickSuper24
'
Me.AxSonicClickSuper24.Enabled = True
Me.AxSonicClickSuper24.Location = New System.Drawing.Point(184, 40)
Me.AxSonicClickSuper24.Name = "AxSonicClickSuper24"
Me.AxSonicClickSuper24.OcxState = CType(resources.GetObject("AxSonicClickSuper24.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper24.Size = New System.Drawing.Size(32, 32)
Me.AxSonicClickSuper24.TabIndex = 78
'
'AxSonicClickSuper25
'
Me.AxSonicClickSuper25.Enabled = True
Me.AxSonicClickSuper25.Location = New System.Drawing.Point(224, 40)
Me.AxSonicClickSuper25.Name = "AxSonicClickSuper25"
Me.AxSonicClickSuper25.OcxState = CType(resources.GetObject("AxSonicClickSuper25.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper25.Size = New System.Drawing.Size(32, 32)
Me.AxSonicClickSuper25.TabIndex = 79
'
'AxSonicClickSuper26
'
Me.AxSonicClickSuper26.Enabled = True
Me.AxSonicClickSuper26.Location = New System.Drawing.Point(264, 40)
Me.AxSonicClickSuper26.Name = "AxSonicClickSuper26"
Me.AxSonicClickSuper26.OcxState = CType(resources.GetObject("AxSonicClickSuper26.OcxState"), System.Windows.Forms.AxHost.State)
Me.AxSonicClickSuper26.Size = New System.Drawing.Size(32, 32)
Me.AxSonicClickSuper26.TabIndex = 80
'
'Form1
'
Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
Me.BackColor = System.Drawing.Color.White
Me.ClientSize = New System.Drawing.Size(765, 500)
Me.Controls.Add(Me.AxSonicClickSuper26)
Me.Controls.Add(Me.AxSonicClickSuper25)
Me.Controls.Add(Me.AxSonicClickSuper24)
Me.Controls.Add(Me.AxSonicClickSuper23)
Me.Controls.Add(Me.AxSonicClickSuper22)
Me.Controls.Add(Me.AxSonicClickSuper21)
Me.Controls.Add(Me.AxSonicClickSuper20)
Me.Controls.Add(Me.AxSonicClickSuper19)
Me.Controls.Add(Me.AxSonicClickSuper18)
Me.Controls.Add(Me.AxSonicClickSuper17)
Me.Controls.Add(Me.scDown)
Me.Controls.Add(Me.scUp)
Me.Controls.Add(Me.scNo)
Me.Controls.Add(Me.AxSonicClickSuper10)
Me.Controls.Add(Me.AxSonicClickSuper11)
Me.Controls.Add(Me.AxSonicClickSuper12)
Me.Controls.Add(Me.AxSonicClickSuper13)
Me.Controls.Add(Me.AxSonicClickSuper6)
Me.Controls.Add(Me.AxSonicClickSuper7)
Me.Controls.Add(Me.AxSonicClickSuper8)
Me.Controls.Add(Me.AxSonicClickSuper9)
Me.Controls.Add(Me.AxSonicClickSuper5)
Me.Controls.Add(Me.AxSonicClickSuper4)
Me.Controls.Add(Me.AxSonicClickSuper3)
Me.Controls.Add(Me.AxSonicClickSuper2)
Me.Controls.Add(Me.AxSonicClickSuper1)
Me.Controls.Add(Me.Label10)
Me.Controls.Add(Me.Label9)
Me.Controls.Add(Me.Label4)
Me.Controls.Add(Me.Label3)
Me.Controls.Add(Me.Label2)
Me.Controls.Add(Me.Label1)
Me.Name = "Form1"
Me.Text = "Sonic Click Super - Sample : Features 2"
CType(Me.AxSonicClickSuper1, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper2, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper3, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper4, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper5, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper6, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper7, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper8, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper9, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper10, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper11, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper12, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper13, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.scNo, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.scUp, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.scDown, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper17, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper18, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper19, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper20, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper21, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper22, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper23, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper24, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper25, System.ComponentModel.ISupportInitialize).EndInit()
CType(Me.AxSonicClickSuper26, System.ComponentModel.ISupportInitialize).EndInit()
Me.ResumeLayout(False)

End Sub

End Class

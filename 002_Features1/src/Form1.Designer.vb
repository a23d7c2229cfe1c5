Partial Class Form1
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
    Friend WithEvents tmrTheme As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents gpMenu As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents tmrCustomPos As System.Windows.Forms.Timer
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
    Friend WithEvents scAccessKey As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper14 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper15 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents scSplitButton As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper17 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents AxSonicClickSuper18 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents mnuItem4 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents mnuItem3 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents mnuItem2 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents mnuItem1 As AxSonicClickSuperButton.AxSonicClickSuper
    Friend WithEvents scButton As AxSonicClickSuperButton.AxSonicClickSuper

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tmrTheme = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.gpMenu = New System.Windows.Forms.GroupBox()
        Me.mnuItem4 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.mnuItem3 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.mnuItem2 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.mnuItem1 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tmrCustomPos = New System.Windows.Forms.Timer(Me.components)
        Me.scButton = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.AxSonicClickSuper2 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.AxSonicClickSuper3 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.AxSonicClickSuper4 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.AxSonicClickSuper5 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.AxSonicClickSuper6 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.AxSonicClickSuper7 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.AxSonicClickSuper8 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.AxSonicClickSuper9 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.AxSonicClickSuper10 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.AxSonicClickSuper11 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.AxSonicClickSuper12 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.scAccessKey = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.AxSonicClickSuper14 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.AxSonicClickSuper15 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.scSplitButton = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.AxSonicClickSuper17 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.AxSonicClickSuper18 = New AxSonicClickSuperButton.AxSonicClickSuper()
        Me.gpMenu.SuspendLayout()
        CType(Me.mnuItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mnuItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mnuItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mnuItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scButton, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.scAccessKey, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickSuper14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickSuper15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scSplitButton, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickSuper17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickSuper18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Button Themes"
        '
        'tmrTheme
        '
        Me.tmrTheme.Enabled = True
        Me.tmrTheme.Interval = 250
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(160, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(128, 24)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Custom Theme"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 104)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(128, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Button Shapes"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 240)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(128, 24)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Button Tint Features"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 344)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(128, 24)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Button Icon"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(568, 8)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(176, 24)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Unicode Caption && ToolTip"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(424, 8)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(128, 24)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Access Key"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(424, 240)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(248, 24)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Split Button And Arrow"
        '
        'gpMenu
        '
        Me.gpMenu.Controls.Add(Me.mnuItem4)
        Me.gpMenu.Controls.Add(Me.mnuItem3)
        Me.gpMenu.Controls.Add(Me.mnuItem2)
        Me.gpMenu.Controls.Add(Me.mnuItem1)
        Me.gpMenu.Location = New System.Drawing.Point(632, 216)
        Me.gpMenu.Name = "gpMenu"
        Me.gpMenu.Size = New System.Drawing.Size(120, 128)
        Me.gpMenu.TabIndex = 34
        Me.gpMenu.TabStop = False
        Me.gpMenu.Text = "GroupBox1"
        Me.gpMenu.Visible = False
        '
        'mnuItem4
        '
        Me.mnuItem4.ContainingControl = Me
        Me.mnuItem4.Enabled = True
        Me.mnuItem4.Location = New System.Drawing.Point(0, 96)
        Me.mnuItem4.Name = "mnuItem4"
        Me.mnuItem4.OcxState = CType(resources.GetObject("mnuItem4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.mnuItem4.Size = New System.Drawing.Size(120, 32)
        Me.mnuItem4.TabIndex = 61
        '
        'mnuItem3
        '
        Me.mnuItem3.ContainingControl = Me
        Me.mnuItem3.Enabled = True
        Me.mnuItem3.Location = New System.Drawing.Point(0, 64)
        Me.mnuItem3.Name = "mnuItem3"
        Me.mnuItem3.OcxState = CType(resources.GetObject("mnuItem3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.mnuItem3.Size = New System.Drawing.Size(120, 32)
        Me.mnuItem3.TabIndex = 60
        '
        'mnuItem2
        '
        Me.mnuItem2.ContainingControl = Me
        Me.mnuItem2.Enabled = True
        Me.mnuItem2.Location = New System.Drawing.Point(0, 32)
        Me.mnuItem2.Name = "mnuItem2"
        Me.mnuItem2.OcxState = CType(resources.GetObject("mnuItem2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.mnuItem2.Size = New System.Drawing.Size(120, 32)
        Me.mnuItem2.TabIndex = 59
        '
        'mnuItem1
        '
        Me.mnuItem1.ContainingControl = Me
        Me.mnuItem1.Enabled = True
        Me.mnuItem1.Location = New System.Drawing.Point(0, 0)
        Me.mnuItem1.Name = "mnuItem1"
        Me.mnuItem1.OcxState = CType(resources.GetObject("mnuItem1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.mnuItem1.Size = New System.Drawing.Size(120, 32)
        Me.mnuItem1.TabIndex = 58
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(424, 344)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(128, 24)
        Me.Label11.TabIndex = 36
        Me.Label11.Text = "Button Focus"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(560, 344)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(128, 24)
        Me.Label12.TabIndex = 38
        Me.Label12.Text = "Sound Effects"
        '
        'tmrCustomPos
        '
        Me.tmrCustomPos.Enabled = True
        Me.tmrCustomPos.Interval = 1000
        '
        'scButton
        '
        Me.scButton.Enabled = True
        Me.scButton.Location = New System.Drawing.Point(16, 32)
        Me.scButton.Name = "scButton"
        Me.scButton.OcxState = CType(resources.GetObject("scButton.OcxState"), System.Windows.Forms.AxHost.State)
        Me.scButton.Size = New System.Drawing.Size(112, 48)
        Me.scButton.TabIndex = 39
        '
        'AxSonicClickSuper2
        '
        Me.AxSonicClickSuper2.Enabled = True
        Me.AxSonicClickSuper2.Location = New System.Drawing.Point(160, 32)
        Me.AxSonicClickSuper2.Name = "AxSonicClickSuper2"
        Me.AxSonicClickSuper2.OcxState = CType(resources.GetObject("AxSonicClickSuper2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickSuper2.Size = New System.Drawing.Size(112, 48)
        Me.AxSonicClickSuper2.TabIndex = 40
        '
        'AxSonicClickSuper3
        '
        Me.AxSonicClickSuper3.Enabled = True
        Me.AxSonicClickSuper3.Location = New System.Drawing.Point(16, 136)
        Me.AxSonicClickSuper3.Name = "AxSonicClickSuper3"
        Me.AxSonicClickSuper3.OcxState = CType(resources.GetObject("AxSonicClickSuper3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickSuper3.Size = New System.Drawing.Size(112, 72)
        Me.AxSonicClickSuper3.TabIndex = 41
        '
        'AxSonicClickSuper4
        '
        Me.AxSonicClickSuper4.Enabled = True
        Me.AxSonicClickSuper4.Location = New System.Drawing.Point(136, 136)
        Me.AxSonicClickSuper4.Name = "AxSonicClickSuper4"
        Me.AxSonicClickSuper4.OcxState = CType(resources.GetObject("AxSonicClickSuper4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickSuper4.Size = New System.Drawing.Size(112, 72)
        Me.AxSonicClickSuper4.TabIndex = 42
        '
        'AxSonicClickSuper5
        '
        Me.AxSonicClickSuper5.Enabled = True
        Me.AxSonicClickSuper5.Location = New System.Drawing.Point(256, 136)
        Me.AxSonicClickSuper5.Name = "AxSonicClickSuper5"
        Me.AxSonicClickSuper5.OcxState = CType(resources.GetObject("AxSonicClickSuper5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickSuper5.Size = New System.Drawing.Size(112, 72)
        Me.AxSonicClickSuper5.TabIndex = 43
        '
        'AxSonicClickSuper6
        '
        Me.AxSonicClickSuper6.Enabled = True
        Me.AxSonicClickSuper6.Location = New System.Drawing.Point(16, 272)
        Me.AxSonicClickSuper6.Name = "AxSonicClickSuper6"
        Me.AxSonicClickSuper6.OcxState = CType(resources.GetObject("AxSonicClickSuper6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickSuper6.Size = New System.Drawing.Size(72, 32)
        Me.AxSonicClickSuper6.TabIndex = 44
        '
        'AxSonicClickSuper7
        '
        Me.AxSonicClickSuper7.Enabled = True
        Me.AxSonicClickSuper7.Location = New System.Drawing.Point(96, 272)
        Me.AxSonicClickSuper7.Name = "AxSonicClickSuper7"
        Me.AxSonicClickSuper7.OcxState = CType(resources.GetObject("AxSonicClickSuper7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickSuper7.Size = New System.Drawing.Size(72, 32)
        Me.AxSonicClickSuper7.TabIndex = 45
        '
        'AxSonicClickSuper8
        '
        Me.AxSonicClickSuper8.Enabled = True
        Me.AxSonicClickSuper8.Location = New System.Drawing.Point(176, 272)
        Me.AxSonicClickSuper8.Name = "AxSonicClickSuper8"
        Me.AxSonicClickSuper8.OcxState = CType(resources.GetObject("AxSonicClickSuper8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickSuper8.Size = New System.Drawing.Size(72, 32)
        Me.AxSonicClickSuper8.TabIndex = 46
        '
        'AxSonicClickSuper9
        '
        Me.AxSonicClickSuper9.Enabled = True
        Me.AxSonicClickSuper9.Location = New System.Drawing.Point(256, 272)
        Me.AxSonicClickSuper9.Name = "AxSonicClickSuper9"
        Me.AxSonicClickSuper9.OcxState = CType(resources.GetObject("AxSonicClickSuper9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickSuper9.Size = New System.Drawing.Size(72, 32)
        Me.AxSonicClickSuper9.TabIndex = 47
        '
        'AxSonicClickSuper10
        '
        Me.AxSonicClickSuper10.Enabled = True
        Me.AxSonicClickSuper10.Location = New System.Drawing.Point(16, 376)
        Me.AxSonicClickSuper10.Name = "AxSonicClickSuper10"
        Me.AxSonicClickSuper10.OcxState = CType(resources.GetObject("AxSonicClickSuper10.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickSuper10.Size = New System.Drawing.Size(112, 72)
        Me.AxSonicClickSuper10.TabIndex = 48
        '
        'AxSonicClickSuper11
        '
        Me.AxSonicClickSuper11.Enabled = True
        Me.AxSonicClickSuper11.Location = New System.Drawing.Point(136, 376)
        Me.AxSonicClickSuper11.Name = "AxSonicClickSuper11"
        Me.AxSonicClickSuper11.OcxState = CType(resources.GetObject("AxSonicClickSuper11.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickSuper11.Size = New System.Drawing.Size(48, 72)
        Me.AxSonicClickSuper11.TabIndex = 49
        '
        'AxSonicClickSuper12
        '
        Me.AxSonicClickSuper12.Enabled = True
        Me.AxSonicClickSuper12.Location = New System.Drawing.Point(192, 376)
        Me.AxSonicClickSuper12.Name = "AxSonicClickSuper12"
        Me.AxSonicClickSuper12.OcxState = CType(resources.GetObject("AxSonicClickSuper12.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickSuper12.Size = New System.Drawing.Size(128, 72)
        Me.AxSonicClickSuper12.TabIndex = 50
        '
        'scAccessKey
        '
        Me.scAccessKey.Enabled = True
        Me.scAccessKey.Location = New System.Drawing.Point(424, 40)
        Me.scAccessKey.Name = "scAccessKey"
        Me.scAccessKey.OcxState = CType(resources.GetObject("scAccessKey.OcxState"), System.Windows.Forms.AxHost.State)
        Me.scAccessKey.Size = New System.Drawing.Size(112, 48)
        Me.scAccessKey.TabIndex = 51
        '
        'AxSonicClickSuper14
        '
        Me.AxSonicClickSuper14.Enabled = True
        Me.AxSonicClickSuper14.Location = New System.Drawing.Point(568, 32)
        Me.AxSonicClickSuper14.Name = "AxSonicClickSuper14"
        Me.AxSonicClickSuper14.OcxState = CType(resources.GetObject("AxSonicClickSuper14.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickSuper14.Size = New System.Drawing.Size(160, 80)
        Me.AxSonicClickSuper14.TabIndex = 52
        '
        'AxSonicClickSuper15
        '
        Me.AxSonicClickSuper15.Enabled = True
        Me.AxSonicClickSuper15.Location = New System.Drawing.Point(424, 120)
        Me.AxSonicClickSuper15.Name = "AxSonicClickSuper15"
        Me.AxSonicClickSuper15.OcxState = CType(resources.GetObject("AxSonicClickSuper15.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickSuper15.Size = New System.Drawing.Size(248, 88)
        Me.AxSonicClickSuper15.TabIndex = 53
        '
        'scSplitButton
        '
        Me.scSplitButton.Enabled = True
        Me.scSplitButton.Location = New System.Drawing.Point(424, 264)
        Me.scSplitButton.Name = "scSplitButton"
        Me.scSplitButton.OcxState = CType(resources.GetObject("scSplitButton.OcxState"), System.Windows.Forms.AxHost.State)
        Me.scSplitButton.Size = New System.Drawing.Size(120, 40)
        Me.scSplitButton.TabIndex = 54
        '
        'AxSonicClickSuper17
        '
        Me.AxSonicClickSuper17.Enabled = True
        Me.AxSonicClickSuper17.Location = New System.Drawing.Point(424, 376)
        Me.AxSonicClickSuper17.Name = "AxSonicClickSuper17"
        Me.AxSonicClickSuper17.OcxState = CType(resources.GetObject("AxSonicClickSuper17.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickSuper17.Size = New System.Drawing.Size(112, 72)
        Me.AxSonicClickSuper17.TabIndex = 55
        '
        'AxSonicClickSuper18
        '
        Me.AxSonicClickSuper18.Enabled = True
        Me.AxSonicClickSuper18.Location = New System.Drawing.Point(560, 376)
        Me.AxSonicClickSuper18.Name = "AxSonicClickSuper18"
        Me.AxSonicClickSuper18.OcxState = CType(resources.GetObject("AxSonicClickSuper18.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickSuper18.Size = New System.Drawing.Size(120, 72)
        Me.AxSonicClickSuper18.TabIndex = 56
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(765, 500)
        Me.Controls.Add(Me.gpMenu)
        Me.Controls.Add(Me.AxSonicClickSuper18)
        Me.Controls.Add(Me.AxSonicClickSuper17)
        Me.Controls.Add(Me.scSplitButton)
        Me.Controls.Add(Me.AxSonicClickSuper15)
        Me.Controls.Add(Me.AxSonicClickSuper14)
        Me.Controls.Add(Me.scAccessKey)
        Me.Controls.Add(Me.AxSonicClickSuper12)
        Me.Controls.Add(Me.AxSonicClickSuper11)
        Me.Controls.Add(Me.AxSonicClickSuper10)
        Me.Controls.Add(Me.AxSonicClickSuper9)
        Me.Controls.Add(Me.AxSonicClickSuper8)
        Me.Controls.Add(Me.AxSonicClickSuper7)
        Me.Controls.Add(Me.AxSonicClickSuper6)
        Me.Controls.Add(Me.AxSonicClickSuper5)
        Me.Controls.Add(Me.AxSonicClickSuper4)
        Me.Controls.Add(Me.AxSonicClickSuper3)
        Me.Controls.Add(Me.AxSonicClickSuper2)
        Me.Controls.Add(Me.scButton)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "Sonic Click Super - Sample : Features 1"
        Me.gpMenu.ResumeLayout(False)
        CType(Me.mnuItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mnuItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scButton, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.scAccessKey, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickSuper14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickSuper15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scSplitButton, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickSuper17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickSuper18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

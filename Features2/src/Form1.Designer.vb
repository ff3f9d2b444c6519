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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents tmrSymbol As System.Windows.Forms.Timer
    Friend WithEvents AxSonicClickPro1 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro6 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro7 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro8 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro9 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro10 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro11 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents scNo As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents scUp As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents scDown As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro12 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro13 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro14 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro15 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro16 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro17 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro2 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro3 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro4 As AxSonicClickProButton.AxSonicClickPro
    Friend WithEvents AxSonicClickPro5 As AxSonicClickProButton.AxSonicClickPro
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
        Me.AxSonicClickPro1 = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro6 = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro7 = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro8 = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro9 = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro10 = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro11 = New AxSonicClickProButton.AxSonicClickPro
        Me.scNo = New AxSonicClickProButton.AxSonicClickPro
        Me.scUp = New AxSonicClickProButton.AxSonicClickPro
        Me.scDown = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro12 = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro13 = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro14 = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro15 = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro16 = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro17 = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro2 = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro3 = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro4 = New AxSonicClickProButton.AxSonicClickPro
        Me.AxSonicClickPro5 = New AxSonicClickProButton.AxSonicClickPro
        CType(Me.AxSonicClickPro1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scDown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxSonicClickPro5, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Label2.Size = New System.Drawing.Size(408, 24)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Please select your favorite Cricket Teams in descending order?"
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
        Me.Label10.Location = New System.Drawing.Point(448, 144)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(272, 24)
        Me.Label10.TabIndex = 52
        Me.Label10.Text = "Button Draw Events And Z-Properties"
        '
        'tmrSymbol
        '
        Me.tmrSymbol.Enabled = True
        '
        'AxSonicClickPro1
        '
        Me.AxSonicClickPro1.Enabled = True
        Me.AxSonicClickPro1.Location = New System.Drawing.Point(8, 40)
        Me.AxSonicClickPro1.Name = "AxSonicClickPro1"
        Me.AxSonicClickPro1.OcxState = CType(resources.GetObject("AxSonicClickPro1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro1.Size = New System.Drawing.Size(104, 48)
        Me.AxSonicClickPro1.TabIndex = 53
        '
        'AxSonicClickPro6
        '
        Me.AxSonicClickPro6.Enabled = True
        Me.AxSonicClickPro6.Location = New System.Drawing.Point(8, 144)
        Me.AxSonicClickPro6.Name = "AxSonicClickPro6"
        Me.AxSonicClickPro6.OcxState = CType(resources.GetObject("AxSonicClickPro6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro6.Size = New System.Drawing.Size(104, 32)
        Me.AxSonicClickPro6.TabIndex = 58
        '
        'AxSonicClickPro7
        '
        Me.AxSonicClickPro7.Enabled = True
        Me.AxSonicClickPro7.Location = New System.Drawing.Point(8, 184)
        Me.AxSonicClickPro7.Name = "AxSonicClickPro7"
        Me.AxSonicClickPro7.OcxState = CType(resources.GetObject("AxSonicClickPro7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro7.Size = New System.Drawing.Size(104, 32)
        Me.AxSonicClickPro7.TabIndex = 59
        '
        'AxSonicClickPro8
        '
        Me.AxSonicClickPro8.Enabled = True
        Me.AxSonicClickPro8.Location = New System.Drawing.Point(8, 224)
        Me.AxSonicClickPro8.Name = "AxSonicClickPro8"
        Me.AxSonicClickPro8.OcxState = CType(resources.GetObject("AxSonicClickPro8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro8.Size = New System.Drawing.Size(104, 32)
        Me.AxSonicClickPro8.TabIndex = 60
        '
        'AxSonicClickPro9
        '
        Me.AxSonicClickPro9.Enabled = True
        Me.AxSonicClickPro9.Location = New System.Drawing.Point(128, 224)
        Me.AxSonicClickPro9.Name = "AxSonicClickPro9"
        Me.AxSonicClickPro9.OcxState = CType(resources.GetObject("AxSonicClickPro9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro9.Size = New System.Drawing.Size(104, 32)
        Me.AxSonicClickPro9.TabIndex = 63
        '
        'AxSonicClickPro10
        '
        Me.AxSonicClickPro10.Enabled = True
        Me.AxSonicClickPro10.Location = New System.Drawing.Point(128, 184)
        Me.AxSonicClickPro10.Name = "AxSonicClickPro10"
        Me.AxSonicClickPro10.OcxState = CType(resources.GetObject("AxSonicClickPro10.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro10.Size = New System.Drawing.Size(104, 32)
        Me.AxSonicClickPro10.TabIndex = 62
        '
        'AxSonicClickPro11
        '
        Me.AxSonicClickPro11.Enabled = True
        Me.AxSonicClickPro11.Location = New System.Drawing.Point(128, 144)
        Me.AxSonicClickPro11.Name = "AxSonicClickPro11"
        Me.AxSonicClickPro11.OcxState = CType(resources.GetObject("AxSonicClickPro11.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro11.Size = New System.Drawing.Size(104, 32)
        Me.AxSonicClickPro11.TabIndex = 61
        '
        'scNo
        '
        Me.scNo.Enabled = True
        Me.scNo.Location = New System.Drawing.Point(8, 304)
        Me.scNo.Name = "scNo"
        Me.scNo.OcxState = CType(resources.GetObject("scNo.OcxState"), System.Windows.Forms.AxHost.State)
        Me.scNo.Size = New System.Drawing.Size(56, 32)
        Me.scNo.TabIndex = 64
        '
        'scUp
        '
        Me.scUp.Enabled = True
        Me.scUp.Location = New System.Drawing.Point(64, 304)
        Me.scUp.Name = "scUp"
        Me.scUp.OcxState = CType(resources.GetObject("scUp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.scUp.Size = New System.Drawing.Size(32, 16)
        Me.scUp.TabIndex = 65
        '
        'scDown
        '
        Me.scDown.Enabled = True
        Me.scDown.Location = New System.Drawing.Point(64, 320)
        Me.scDown.Name = "scDown"
        Me.scDown.OcxState = CType(resources.GetObject("scDown.OcxState"), System.Windows.Forms.AxHost.State)
        Me.scDown.Size = New System.Drawing.Size(32, 16)
        Me.scDown.TabIndex = 66
        '
        'AxSonicClickPro12
        '
        Me.AxSonicClickPro12.Enabled = True
        Me.AxSonicClickPro12.Location = New System.Drawing.Point(8, 392)
        Me.AxSonicClickPro12.Name = "AxSonicClickPro12"
        Me.AxSonicClickPro12.OcxState = CType(resources.GetObject("AxSonicClickPro12.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro12.Size = New System.Drawing.Size(120, 64)
        Me.AxSonicClickPro12.TabIndex = 67
        '
        'AxSonicClickPro13
        '
        Me.AxSonicClickPro13.Enabled = True
        Me.AxSonicClickPro13.Location = New System.Drawing.Point(136, 392)
        Me.AxSonicClickPro13.Name = "AxSonicClickPro13"
        Me.AxSonicClickPro13.OcxState = CType(resources.GetObject("AxSonicClickPro13.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro13.Size = New System.Drawing.Size(120, 64)
        Me.AxSonicClickPro13.TabIndex = 68
        '
        'AxSonicClickPro14
        '
        Me.AxSonicClickPro14.Enabled = True
        Me.AxSonicClickPro14.Location = New System.Drawing.Point(448, 40)
        Me.AxSonicClickPro14.Name = "AxSonicClickPro14"
        Me.AxSonicClickPro14.OcxState = CType(resources.GetObject("AxSonicClickPro14.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro14.Size = New System.Drawing.Size(208, 88)
        Me.AxSonicClickPro14.TabIndex = 69
        '
        'AxSonicClickPro15
        '
        Me.AxSonicClickPro15.Enabled = True
        Me.AxSonicClickPro15.Location = New System.Drawing.Point(448, 168)
        Me.AxSonicClickPro15.Name = "AxSonicClickPro15"
        Me.AxSonicClickPro15.OcxState = CType(resources.GetObject("AxSonicClickPro15.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro15.Size = New System.Drawing.Size(168, 96)
        Me.AxSonicClickPro15.TabIndex = 70
        '
        'AxSonicClickPro16
        '
        Me.AxSonicClickPro16.Enabled = True
        Me.AxSonicClickPro16.Location = New System.Drawing.Point(448, 280)
        Me.AxSonicClickPro16.Name = "AxSonicClickPro16"
        Me.AxSonicClickPro16.OcxState = CType(resources.GetObject("AxSonicClickPro16.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro16.Size = New System.Drawing.Size(168, 96)
        Me.AxSonicClickPro16.TabIndex = 71
        '
        'AxSonicClickPro17
        '
        Me.AxSonicClickPro17.Enabled = True
        Me.AxSonicClickPro17.Location = New System.Drawing.Point(448, 392)
        Me.AxSonicClickPro17.Name = "AxSonicClickPro17"
        Me.AxSonicClickPro17.OcxState = CType(resources.GetObject("AxSonicClickPro17.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro17.Size = New System.Drawing.Size(168, 96)
        Me.AxSonicClickPro17.TabIndex = 72
        '
        'AxSonicClickPro2
        '
        Me.AxSonicClickPro2.Enabled = True
        Me.AxSonicClickPro2.Location = New System.Drawing.Point(144, 40)
        Me.AxSonicClickPro2.Name = "AxSonicClickPro2"
        Me.AxSonicClickPro2.OcxState = CType(resources.GetObject("AxSonicClickPro2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro2.Size = New System.Drawing.Size(32, 33)
        Me.AxSonicClickPro2.TabIndex = 73
        '
        'AxSonicClickPro3
        '
        Me.AxSonicClickPro3.Enabled = True
        Me.AxSonicClickPro3.Location = New System.Drawing.Point(184, 40)
        Me.AxSonicClickPro3.Name = "AxSonicClickPro3"
        Me.AxSonicClickPro3.OcxState = CType(resources.GetObject("AxSonicClickPro3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro3.Size = New System.Drawing.Size(32, 33)
        Me.AxSonicClickPro3.TabIndex = 74
        '
        'AxSonicClickPro4
        '
        Me.AxSonicClickPro4.Enabled = True
        Me.AxSonicClickPro4.Location = New System.Drawing.Point(224, 40)
        Me.AxSonicClickPro4.Name = "AxSonicClickPro4"
        Me.AxSonicClickPro4.OcxState = CType(resources.GetObject("AxSonicClickPro4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro4.Size = New System.Drawing.Size(32, 33)
        Me.AxSonicClickPro4.TabIndex = 75
        '
        'AxSonicClickPro5
        '
        Me.AxSonicClickPro5.Enabled = True
        Me.AxSonicClickPro5.Location = New System.Drawing.Point(264, 40)
        Me.AxSonicClickPro5.Name = "AxSonicClickPro5"
        Me.AxSonicClickPro5.OcxState = CType(resources.GetObject("AxSonicClickPro5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxSonicClickPro5.Size = New System.Drawing.Size(32, 33)
        Me.AxSonicClickPro5.TabIndex = 76
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(765, 500)
        Me.Controls.Add(Me.AxSonicClickPro5)
        Me.Controls.Add(Me.AxSonicClickPro4)
        Me.Controls.Add(Me.AxSonicClickPro3)
        Me.Controls.Add(Me.AxSonicClickPro2)
        Me.Controls.Add(Me.AxSonicClickPro17)
        Me.Controls.Add(Me.AxSonicClickPro16)
        Me.Controls.Add(Me.AxSonicClickPro15)
        Me.Controls.Add(Me.AxSonicClickPro14)
        Me.Controls.Add(Me.AxSonicClickPro13)
        Me.Controls.Add(Me.AxSonicClickPro12)
        Me.Controls.Add(Me.scDown)
        Me.Controls.Add(Me.scUp)
        Me.Controls.Add(Me.scNo)
        Me.Controls.Add(Me.AxSonicClickPro9)
        Me.Controls.Add(Me.AxSonicClickPro10)
        Me.Controls.Add(Me.AxSonicClickPro11)
        Me.Controls.Add(Me.AxSonicClickPro8)
        Me.Controls.Add(Me.AxSonicClickPro7)
        Me.Controls.Add(Me.AxSonicClickPro6)
        Me.Controls.Add(Me.AxSonicClickPro1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.Text = "Sonic Click Pro - Sample : Features 2"
        CType(Me.AxSonicClickPro1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scDown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxSonicClickPro5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class

Partial Class Form1
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Box1 As System.Windows.Forms.TextBox
    Friend WithEvents Box2 As System.Windows.Forms.TextBox
    Friend WithEvents Box3 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Box6 As System.Windows.Forms.TextBox
    Friend WithEvents Box5 As System.Windows.Forms.TextBox
    Friend WithEvents Box4 As System.Windows.Forms.TextBox
    Friend WithEvents Box9 As System.Windows.Forms.TextBox
    Friend WithEvents Box8 As System.Windows.Forms.TextBox
    Friend WithEvents Box7 As System.Windows.Forms.TextBox
    Friend WithEvents Box18 As System.Windows.Forms.TextBox
    Friend WithEvents Box17 As System.Windows.Forms.TextBox
    Friend WithEvents Box16 As System.Windows.Forms.TextBox
    Friend WithEvents Box15 As System.Windows.Forms.TextBox
    Friend WithEvents Box14 As System.Windows.Forms.TextBox
    Friend WithEvents Box13 As System.Windows.Forms.TextBox
    Friend WithEvents Box12 As System.Windows.Forms.TextBox
    Friend WithEvents Box11 As System.Windows.Forms.TextBox
    Friend WithEvents Box10 As System.Windows.Forms.TextBox
    Friend WithEvents Box27 As System.Windows.Forms.TextBox
    Friend WithEvents Box26 As System.Windows.Forms.TextBox
    Friend WithEvents Box25 As System.Windows.Forms.TextBox
    Friend WithEvents Box24 As System.Windows.Forms.TextBox
    Friend WithEvents Box23 As System.Windows.Forms.TextBox
    Friend WithEvents Box22 As System.Windows.Forms.TextBox
    Friend WithEvents Box21 As System.Windows.Forms.TextBox
    Friend WithEvents Box20 As System.Windows.Forms.TextBox
    Friend WithEvents Box19 As System.Windows.Forms.TextBox
    Friend WithEvents Box36 As System.Windows.Forms.TextBox
    Friend WithEvents Box35 As System.Windows.Forms.TextBox
    Friend WithEvents Box34 As System.Windows.Forms.TextBox
    Friend WithEvents Box33 As System.Windows.Forms.TextBox
    Friend WithEvents Box32 As System.Windows.Forms.TextBox
    Friend WithEvents Box31 As System.Windows.Forms.TextBox
    Friend WithEvents Box30 As System.Windows.Forms.TextBox
    Friend WithEvents Box29 As System.Windows.Forms.TextBox
    Friend WithEvents Box28 As System.Windows.Forms.TextBox
    Friend WithEvents Box37 As System.Windows.Forms.TextBox
    Friend WithEvents Box38 As System.Windows.Forms.TextBox
    Friend WithEvents Display As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Display2 As System.Windows.Forms.TextBox
    Friend WithEvents YesBox As System.Windows.Forms.TextBox
    Friend WithEvents NoBox As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents tripdisplay As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Public WithEvents Heart As System.Windows.Forms.PictureBox
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Box1 = New System.Windows.Forms.TextBox
        Me.Box2 = New System.Windows.Forms.TextBox
        Me.Box3 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Display = New System.Windows.Forms.TextBox
        Me.Box6 = New System.Windows.Forms.TextBox
        Me.Box5 = New System.Windows.Forms.TextBox
        Me.Box4 = New System.Windows.Forms.TextBox
        Me.Box9 = New System.Windows.Forms.TextBox
        Me.Box8 = New System.Windows.Forms.TextBox
        Me.Box7 = New System.Windows.Forms.TextBox
        Me.Box18 = New System.Windows.Forms.TextBox
        Me.Box17 = New System.Windows.Forms.TextBox
        Me.Box16 = New System.Windows.Forms.TextBox
        Me.Box15 = New System.Windows.Forms.TextBox
        Me.Box14 = New System.Windows.Forms.TextBox
        Me.Box13 = New System.Windows.Forms.TextBox
        Me.Box12 = New System.Windows.Forms.TextBox
        Me.Box11 = New System.Windows.Forms.TextBox
        Me.Box10 = New System.Windows.Forms.TextBox
        Me.Box27 = New System.Windows.Forms.TextBox
        Me.Box26 = New System.Windows.Forms.TextBox
        Me.Box25 = New System.Windows.Forms.TextBox
        Me.Box24 = New System.Windows.Forms.TextBox
        Me.Box23 = New System.Windows.Forms.TextBox
        Me.Box22 = New System.Windows.Forms.TextBox
        Me.Box21 = New System.Windows.Forms.TextBox
        Me.Box20 = New System.Windows.Forms.TextBox
        Me.Box19 = New System.Windows.Forms.TextBox
        Me.Box36 = New System.Windows.Forms.TextBox
        Me.Box35 = New System.Windows.Forms.TextBox
        Me.Box34 = New System.Windows.Forms.TextBox
        Me.Box33 = New System.Windows.Forms.TextBox
        Me.Box32 = New System.Windows.Forms.TextBox
        Me.Box31 = New System.Windows.Forms.TextBox
        Me.Box30 = New System.Windows.Forms.TextBox
        Me.Box29 = New System.Windows.Forms.TextBox
        Me.Box28 = New System.Windows.Forms.TextBox
        Me.YesBox = New System.Windows.Forms.TextBox
        Me.NoBox = New System.Windows.Forms.TextBox
        Me.Box37 = New System.Windows.Forms.TextBox
        Me.Box38 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Display2 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button4 = New System.Windows.Forms.Button
        Me.tripdisplay = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.Heart = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'Box1
        '
        Me.Box1.BackColor = System.Drawing.Color.White
        Me.Box1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box1.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box1.Location = New System.Drawing.Point(24, 16)
        Me.Box1.Multiline = True
        Me.Box1.Name = "Box1"
        Me.Box1.ReadOnly = True
        Me.Box1.Size = New System.Drawing.Size(35, 40)
        Me.Box1.TabIndex = 100
        Me.Box1.Text = ""
        Me.Box1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box2
        '
        Me.Box2.BackColor = System.Drawing.Color.White
        Me.Box2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box2.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box2.Location = New System.Drawing.Point(88, 16)
        Me.Box2.Multiline = True
        Me.Box2.Name = "Box2"
        Me.Box2.ReadOnly = True
        Me.Box2.Size = New System.Drawing.Size(35, 40)
        Me.Box2.TabIndex = 1
        Me.Box2.Text = ""
        Me.Box2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box3
        '
        Me.Box3.BackColor = System.Drawing.Color.White
        Me.Box3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box3.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box3.Location = New System.Drawing.Point(152, 16)
        Me.Box3.Multiline = True
        Me.Box3.Name = "Box3"
        Me.Box3.ReadOnly = True
        Me.Box3.Size = New System.Drawing.Size(35, 40)
        Me.Box3.TabIndex = 2
        Me.Box3.Text = ""
        Me.Box3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(80, 208)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Set Letters"
        '
        'Display
        '
        Me.Display.BackColor = System.Drawing.Color.Gainsboro
        Me.Display.Location = New System.Drawing.Point(232, 168)
        Me.Display.Multiline = True
        Me.Display.Name = "Display"
        Me.Display.Size = New System.Drawing.Size(336, 20)
        Me.Display.TabIndex = 1
        Me.Display.Text = ""
        '
        'Box6
        '
        Me.Box6.BackColor = System.Drawing.Color.White
        Me.Box6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box6.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box6.Location = New System.Drawing.Point(344, 16)
        Me.Box6.Multiline = True
        Me.Box6.Name = "Box6"
        Me.Box6.ReadOnly = True
        Me.Box6.Size = New System.Drawing.Size(35, 40)
        Me.Box6.TabIndex = 7
        Me.Box6.Text = ""
        Me.Box6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box5
        '
        Me.Box5.BackColor = System.Drawing.Color.White
        Me.Box5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box5.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box5.Location = New System.Drawing.Point(280, 16)
        Me.Box5.Multiline = True
        Me.Box5.Name = "Box5"
        Me.Box5.ReadOnly = True
        Me.Box5.Size = New System.Drawing.Size(35, 40)
        Me.Box5.TabIndex = 6
        Me.Box5.Text = ""
        Me.Box5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box4
        '
        Me.Box4.BackColor = System.Drawing.Color.White
        Me.Box4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box4.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box4.Location = New System.Drawing.Point(216, 16)
        Me.Box4.Multiline = True
        Me.Box4.Name = "Box4"
        Me.Box4.ReadOnly = True
        Me.Box4.Size = New System.Drawing.Size(35, 40)
        Me.Box4.TabIndex = 5
        Me.Box4.Text = ""
        Me.Box4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box9
        '
        Me.Box9.BackColor = System.Drawing.Color.White
        Me.Box9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box9.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box9.Location = New System.Drawing.Point(536, 16)
        Me.Box9.Multiline = True
        Me.Box9.Name = "Box9"
        Me.Box9.ReadOnly = True
        Me.Box9.Size = New System.Drawing.Size(35, 40)
        Me.Box9.TabIndex = 10
        Me.Box9.Text = ""
        Me.Box9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box8
        '
        Me.Box8.BackColor = System.Drawing.Color.White
        Me.Box8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box8.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box8.Location = New System.Drawing.Point(472, 16)
        Me.Box8.Multiline = True
        Me.Box8.Name = "Box8"
        Me.Box8.ReadOnly = True
        Me.Box8.Size = New System.Drawing.Size(35, 40)
        Me.Box8.TabIndex = 9
        Me.Box8.Text = ""
        Me.Box8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box7
        '
        Me.Box7.BackColor = System.Drawing.Color.White
        Me.Box7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box7.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box7.Location = New System.Drawing.Point(408, 16)
        Me.Box7.Multiline = True
        Me.Box7.Name = "Box7"
        Me.Box7.ReadOnly = True
        Me.Box7.Size = New System.Drawing.Size(35, 40)
        Me.Box7.TabIndex = 8
        Me.Box7.Text = ""
        Me.Box7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box18
        '
        Me.Box18.BackColor = System.Drawing.Color.White
        Me.Box18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box18.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box18.Location = New System.Drawing.Point(536, 72)
        Me.Box18.Multiline = True
        Me.Box18.Name = "Box18"
        Me.Box18.ReadOnly = True
        Me.Box18.Size = New System.Drawing.Size(35, 40)
        Me.Box18.TabIndex = 19
        Me.Box18.Text = ""
        Me.Box18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box17
        '
        Me.Box17.BackColor = System.Drawing.Color.White
        Me.Box17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box17.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box17.Location = New System.Drawing.Point(472, 72)
        Me.Box17.Multiline = True
        Me.Box17.Name = "Box17"
        Me.Box17.ReadOnly = True
        Me.Box17.Size = New System.Drawing.Size(35, 40)
        Me.Box17.TabIndex = 18
        Me.Box17.Text = ""
        Me.Box17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box16
        '
        Me.Box16.BackColor = System.Drawing.Color.White
        Me.Box16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box16.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box16.Location = New System.Drawing.Point(408, 72)
        Me.Box16.Multiline = True
        Me.Box16.Name = "Box16"
        Me.Box16.ReadOnly = True
        Me.Box16.Size = New System.Drawing.Size(35, 40)
        Me.Box16.TabIndex = 17
        Me.Box16.Text = ""
        Me.Box16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box15
        '
        Me.Box15.BackColor = System.Drawing.Color.White
        Me.Box15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box15.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box15.Location = New System.Drawing.Point(344, 72)
        Me.Box15.Multiline = True
        Me.Box15.Name = "Box15"
        Me.Box15.ReadOnly = True
        Me.Box15.Size = New System.Drawing.Size(35, 40)
        Me.Box15.TabIndex = 16
        Me.Box15.Text = ""
        Me.Box15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box14
        '
        Me.Box14.BackColor = System.Drawing.Color.White
        Me.Box14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box14.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box14.Location = New System.Drawing.Point(280, 72)
        Me.Box14.Multiline = True
        Me.Box14.Name = "Box14"
        Me.Box14.ReadOnly = True
        Me.Box14.Size = New System.Drawing.Size(35, 40)
        Me.Box14.TabIndex = 15
        Me.Box14.Text = ""
        Me.Box14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box13
        '
        Me.Box13.BackColor = System.Drawing.Color.White
        Me.Box13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box13.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box13.Location = New System.Drawing.Point(216, 72)
        Me.Box13.Multiline = True
        Me.Box13.Name = "Box13"
        Me.Box13.ReadOnly = True
        Me.Box13.Size = New System.Drawing.Size(35, 40)
        Me.Box13.TabIndex = 14
        Me.Box13.Text = ""
        Me.Box13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box12
        '
        Me.Box12.BackColor = System.Drawing.Color.White
        Me.Box12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box12.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box12.Location = New System.Drawing.Point(152, 72)
        Me.Box12.Multiline = True
        Me.Box12.Name = "Box12"
        Me.Box12.ReadOnly = True
        Me.Box12.Size = New System.Drawing.Size(35, 40)
        Me.Box12.TabIndex = 13
        Me.Box12.Text = ""
        Me.Box12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box11
        '
        Me.Box11.BackColor = System.Drawing.Color.White
        Me.Box11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box11.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box11.Location = New System.Drawing.Point(88, 72)
        Me.Box11.Multiline = True
        Me.Box11.Name = "Box11"
        Me.Box11.ReadOnly = True
        Me.Box11.Size = New System.Drawing.Size(35, 40)
        Me.Box11.TabIndex = 12
        Me.Box11.Text = ""
        Me.Box11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box10
        '
        Me.Box10.BackColor = System.Drawing.Color.White
        Me.Box10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box10.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box10.Location = New System.Drawing.Point(24, 72)
        Me.Box10.Multiline = True
        Me.Box10.Name = "Box10"
        Me.Box10.ReadOnly = True
        Me.Box10.Size = New System.Drawing.Size(35, 40)
        Me.Box10.TabIndex = 11
        Me.Box10.Text = ""
        Me.Box10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box27
        '
        Me.Box27.BackColor = System.Drawing.Color.White
        Me.Box27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box27.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box27.Location = New System.Drawing.Point(536, 256)
        Me.Box27.Multiline = True
        Me.Box27.Name = "Box27"
        Me.Box27.ReadOnly = True
        Me.Box27.Size = New System.Drawing.Size(35, 40)
        Me.Box27.TabIndex = 28
        Me.Box27.Text = ""
        Me.Box27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box26
        '
        Me.Box26.BackColor = System.Drawing.Color.White
        Me.Box26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box26.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box26.Location = New System.Drawing.Point(472, 256)
        Me.Box26.Multiline = True
        Me.Box26.Name = "Box26"
        Me.Box26.ReadOnly = True
        Me.Box26.Size = New System.Drawing.Size(35, 40)
        Me.Box26.TabIndex = 27
        Me.Box26.Text = ""
        Me.Box26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box25
        '
        Me.Box25.BackColor = System.Drawing.Color.White
        Me.Box25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box25.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box25.Location = New System.Drawing.Point(408, 256)
        Me.Box25.Multiline = True
        Me.Box25.Name = "Box25"
        Me.Box25.ReadOnly = True
        Me.Box25.Size = New System.Drawing.Size(35, 40)
        Me.Box25.TabIndex = 26
        Me.Box25.Text = ""
        Me.Box25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box24
        '
        Me.Box24.BackColor = System.Drawing.Color.White
        Me.Box24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box24.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box24.Location = New System.Drawing.Point(344, 256)
        Me.Box24.Multiline = True
        Me.Box24.Name = "Box24"
        Me.Box24.ReadOnly = True
        Me.Box24.Size = New System.Drawing.Size(35, 40)
        Me.Box24.TabIndex = 25
        Me.Box24.Text = ""
        Me.Box24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box23
        '
        Me.Box23.BackColor = System.Drawing.Color.White
        Me.Box23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box23.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box23.Location = New System.Drawing.Point(280, 256)
        Me.Box23.Multiline = True
        Me.Box23.Name = "Box23"
        Me.Box23.ReadOnly = True
        Me.Box23.Size = New System.Drawing.Size(35, 40)
        Me.Box23.TabIndex = 24
        Me.Box23.Text = ""
        Me.Box23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box22
        '
        Me.Box22.BackColor = System.Drawing.Color.White
        Me.Box22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box22.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box22.Location = New System.Drawing.Point(216, 256)
        Me.Box22.Multiline = True
        Me.Box22.Name = "Box22"
        Me.Box22.ReadOnly = True
        Me.Box22.Size = New System.Drawing.Size(35, 40)
        Me.Box22.TabIndex = 23
        Me.Box22.Text = ""
        Me.Box22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box21
        '
        Me.Box21.BackColor = System.Drawing.Color.White
        Me.Box21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box21.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box21.Location = New System.Drawing.Point(152, 256)
        Me.Box21.Multiline = True
        Me.Box21.Name = "Box21"
        Me.Box21.ReadOnly = True
        Me.Box21.Size = New System.Drawing.Size(35, 40)
        Me.Box21.TabIndex = 22
        Me.Box21.Text = ""
        Me.Box21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box20
        '
        Me.Box20.BackColor = System.Drawing.Color.White
        Me.Box20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box20.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box20.Location = New System.Drawing.Point(88, 256)
        Me.Box20.Multiline = True
        Me.Box20.Name = "Box20"
        Me.Box20.ReadOnly = True
        Me.Box20.Size = New System.Drawing.Size(35, 40)
        Me.Box20.TabIndex = 21
        Me.Box20.Text = ""
        Me.Box20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box19
        '
        Me.Box19.BackColor = System.Drawing.Color.White
        Me.Box19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box19.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box19.Location = New System.Drawing.Point(24, 256)
        Me.Box19.Multiline = True
        Me.Box19.Name = "Box19"
        Me.Box19.ReadOnly = True
        Me.Box19.Size = New System.Drawing.Size(35, 40)
        Me.Box19.TabIndex = 20
        Me.Box19.Text = ""
        Me.Box19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box36
        '
        Me.Box36.BackColor = System.Drawing.Color.White
        Me.Box36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box36.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box36.Location = New System.Drawing.Point(536, 312)
        Me.Box36.Multiline = True
        Me.Box36.Name = "Box36"
        Me.Box36.ReadOnly = True
        Me.Box36.Size = New System.Drawing.Size(35, 40)
        Me.Box36.TabIndex = 37
        Me.Box36.Text = ""
        Me.Box36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box35
        '
        Me.Box35.BackColor = System.Drawing.Color.White
        Me.Box35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box35.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box35.Location = New System.Drawing.Point(472, 312)
        Me.Box35.Multiline = True
        Me.Box35.Name = "Box35"
        Me.Box35.ReadOnly = True
        Me.Box35.Size = New System.Drawing.Size(35, 40)
        Me.Box35.TabIndex = 36
        Me.Box35.Text = ""
        Me.Box35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box34
        '
        Me.Box34.BackColor = System.Drawing.Color.White
        Me.Box34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box34.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box34.Location = New System.Drawing.Point(408, 312)
        Me.Box34.Multiline = True
        Me.Box34.Name = "Box34"
        Me.Box34.ReadOnly = True
        Me.Box34.Size = New System.Drawing.Size(35, 40)
        Me.Box34.TabIndex = 35
        Me.Box34.Text = ""
        Me.Box34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box33
        '
        Me.Box33.BackColor = System.Drawing.Color.White
        Me.Box33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box33.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box33.Location = New System.Drawing.Point(344, 312)
        Me.Box33.Multiline = True
        Me.Box33.Name = "Box33"
        Me.Box33.ReadOnly = True
        Me.Box33.Size = New System.Drawing.Size(35, 40)
        Me.Box33.TabIndex = 34
        Me.Box33.Text = ""
        Me.Box33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box32
        '
        Me.Box32.BackColor = System.Drawing.Color.White
        Me.Box32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box32.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box32.Location = New System.Drawing.Point(280, 312)
        Me.Box32.Multiline = True
        Me.Box32.Name = "Box32"
        Me.Box32.ReadOnly = True
        Me.Box32.Size = New System.Drawing.Size(35, 40)
        Me.Box32.TabIndex = 33
        Me.Box32.Text = ""
        Me.Box32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box31
        '
        Me.Box31.BackColor = System.Drawing.Color.White
        Me.Box31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box31.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box31.Location = New System.Drawing.Point(216, 312)
        Me.Box31.Multiline = True
        Me.Box31.Name = "Box31"
        Me.Box31.ReadOnly = True
        Me.Box31.Size = New System.Drawing.Size(35, 40)
        Me.Box31.TabIndex = 32
        Me.Box31.Text = ""
        Me.Box31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box30
        '
        Me.Box30.BackColor = System.Drawing.Color.White
        Me.Box30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box30.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box30.Location = New System.Drawing.Point(152, 312)
        Me.Box30.Multiline = True
        Me.Box30.Name = "Box30"
        Me.Box30.ReadOnly = True
        Me.Box30.Size = New System.Drawing.Size(35, 40)
        Me.Box30.TabIndex = 31
        Me.Box30.Text = ""
        Me.Box30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box29
        '
        Me.Box29.BackColor = System.Drawing.Color.White
        Me.Box29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box29.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box29.Location = New System.Drawing.Point(88, 312)
        Me.Box29.Multiline = True
        Me.Box29.Name = "Box29"
        Me.Box29.ReadOnly = True
        Me.Box29.Size = New System.Drawing.Size(35, 40)
        Me.Box29.TabIndex = 30
        Me.Box29.Text = ""
        Me.Box29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box28
        '
        Me.Box28.BackColor = System.Drawing.Color.White
        Me.Box28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box28.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box28.Location = New System.Drawing.Point(24, 312)
        Me.Box28.Multiline = True
        Me.Box28.Name = "Box28"
        Me.Box28.ReadOnly = True
        Me.Box28.Size = New System.Drawing.Size(35, 40)
        Me.Box28.TabIndex = 29
        Me.Box28.Text = ""
        Me.Box28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'YesBox
        '
        Me.YesBox.BackColor = System.Drawing.Color.White
        Me.YesBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.YesBox.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.YesBox.Location = New System.Drawing.Point(24, 128)
        Me.YesBox.Multiline = True
        Me.YesBox.Name = "YesBox"
        Me.YesBox.ReadOnly = True
        Me.YesBox.Size = New System.Drawing.Size(200, 32)
        Me.YesBox.TabIndex = 38
        Me.YesBox.Text = "YES"
        Me.YesBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NoBox
        '
        Me.NoBox.BackColor = System.Drawing.Color.White
        Me.NoBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoBox.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoBox.Location = New System.Drawing.Point(368, 128)
        Me.NoBox.Multiline = True
        Me.NoBox.Name = "NoBox"
        Me.NoBox.ReadOnly = True
        Me.NoBox.Size = New System.Drawing.Size(200, 32)
        Me.NoBox.TabIndex = 39
        Me.NoBox.Text = "NO"
        Me.NoBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box37
        '
        Me.Box37.BackColor = System.Drawing.Color.White
        Me.Box37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box37.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box37.Location = New System.Drawing.Point(24, 200)
        Me.Box37.Multiline = True
        Me.Box37.Name = "Box37"
        Me.Box37.ReadOnly = True
        Me.Box37.Size = New System.Drawing.Size(35, 40)
        Me.Box37.TabIndex = 40
        Me.Box37.Text = ""
        Me.Box37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Box38
        '
        Me.Box38.BackColor = System.Drawing.Color.White
        Me.Box38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Box38.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Box38.Location = New System.Drawing.Point(536, 200)
        Me.Box38.Multiline = True
        Me.Box38.Name = "Box38"
        Me.Box38.ReadOnly = True
        Me.Box38.Size = New System.Drawing.Size(35, 40)
        Me.Box38.TabIndex = 41
        Me.Box38.Text = ""
        Me.Box38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(464, 208)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(56, 23)
        Me.Button2.TabIndex = 42
        Me.Button2.Text = "Restart"
        '
        'Display2
        '
        Me.Display2.Location = New System.Drawing.Point(120, 168)
        Me.Display2.Name = "Display2"
        Me.Display2.Size = New System.Drawing.Size(104, 20)
        Me.Display2.TabIndex = 0
        Me.Display2.Text = ""
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Button3.Location = New System.Drawing.Point(288, 200)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 40)
        Me.Button3.TabIndex = 45
        Me.Button3.Text = "G"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Gazette", 9.749999!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(24, 176)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 16)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "Your number"
        '
        'Timer1
        '
        Me.Timer1.Interval = 2
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(232, 208)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(48, 24)
        Me.Button4.TabIndex = 47
        Me.Button4.Text = "run"
        '
        'tripdisplay
        '
        Me.tripdisplay.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tripdisplay.Font = New System.Drawing.Font("Verdana", 18.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tripdisplay.Location = New System.Drawing.Point(248, 128)
        Me.tripdisplay.Multiline = True
        Me.tripdisplay.Name = "tripdisplay"
        Me.tripdisplay.Size = New System.Drawing.Size(96, 32)
        Me.tripdisplay.TabIndex = 48
        Me.tripdisplay.Text = ""
        Me.tripdisplay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(336, 208)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(48, 24)
        Me.Button5.TabIndex = 49
        Me.Button5.Text = "hide"
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(176, 208)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(48, 24)
        Me.Button6.TabIndex = 50
        Me.Button6.Text = "laugh"
        '
        'Button7
        '
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Location = New System.Drawing.Point(392, 208)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(48, 24)
        Me.Button7.TabIndex = 51
        Me.Button7.Text = "steal"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem1, Me.MenuItem3, Me.MenuItem2, Me.MenuItem4})
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 0
        Me.MenuItem1.Text = "The Story"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 1
        Me.MenuItem3.Text = "About"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 2
        Me.MenuItem2.Text = "Ad"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Text = "Exit"
        '
        'Heart
        '
        Me.Heart.BackColor = System.Drawing.Color.IndianRed
        Me.Heart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Heart.Location = New System.Drawing.Point(272, 168)
        Me.Heart.Name = "Heart"
        Me.Heart.Size = New System.Drawing.Size(16, 22)
        Me.Heart.TabIndex = 101
        Me.Heart.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(600, 369)
        Me.Controls.Add(Me.Heart)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.tripdisplay)
        Me.Controls.Add(Me.Display2)
        Me.Controls.Add(Me.Box38)
        Me.Controls.Add(Me.Box37)
        Me.Controls.Add(Me.NoBox)
        Me.Controls.Add(Me.YesBox)
        Me.Controls.Add(Me.Box36)
        Me.Controls.Add(Me.Box35)
        Me.Controls.Add(Me.Box34)
        Me.Controls.Add(Me.Box33)
        Me.Controls.Add(Me.Box32)
        Me.Controls.Add(Me.Box31)
        Me.Controls.Add(Me.Box30)
        Me.Controls.Add(Me.Box29)
        Me.Controls.Add(Me.Box28)
        Me.Controls.Add(Me.Box27)
        Me.Controls.Add(Me.Box26)
        Me.Controls.Add(Me.Box25)
        Me.Controls.Add(Me.Box24)
        Me.Controls.Add(Me.Box23)
        Me.Controls.Add(Me.Box22)
        Me.Controls.Add(Me.Box21)
        Me.Controls.Add(Me.Box20)
        Me.Controls.Add(Me.Box19)
        Me.Controls.Add(Me.Box18)
        Me.Controls.Add(Me.Box17)
        Me.Controls.Add(Me.Box16)
        Me.Controls.Add(Me.Box15)
        Me.Controls.Add(Me.Box14)
        Me.Controls.Add(Me.Box13)
        Me.Controls.Add(Me.Box12)
        Me.Controls.Add(Me.Box11)
        Me.Controls.Add(Me.Box10)
        Me.Controls.Add(Me.Box9)
        Me.Controls.Add(Me.Box8)
        Me.Controls.Add(Me.Box7)
        Me.Controls.Add(Me.Box6)
        Me.Controls.Add(Me.Box5)
        Me.Controls.Add(Me.Box4)
        Me.Controls.Add(Me.Display)
        Me.Controls.Add(Me.Box3)
        Me.Controls.Add(Me.Box2)
        Me.Controls.Add(Me.Box1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(608, 424)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = New System.Drawing.Size(608, 424)
        Me.Name = "Form1"
        Me.Text = "Alien Communicator 1.0"
        Me.ResumeLayout(False)

    End Sub

End Class

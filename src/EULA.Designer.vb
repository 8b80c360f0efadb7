Partial Public Class EULA
    Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents EULAaccept As System.Windows.Forms.RadioButton
    Friend WithEvents EULAdecline As System.Windows.Forms.RadioButton
    Friend WithEvents EULAButton1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(EULA))
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.EULAaccept = New System.Windows.Forms.RadioButton()
        Me.EULAdecline = New System.Windows.Forms.RadioButton()
        Me.EULAButton1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(248, 64)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(384, 272)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'EULAaccept
        '
        Me.EULAaccept.Location = New System.Drawing.Point(280, 344)
        Me.EULAaccept.Name = "EULAaccept"
        Me.EULAaccept.TabIndex = 1
        Me.EULAaccept.Text = "I Accept"
        '
        'EULAdecline
        '
        Me.EULAdecline.Location = New System.Drawing.Point(408, 344)
        Me.EULAdecline.Name = "EULAdecline"
        Me.EULAdecline.TabIndex = 2
        Me.EULAdecline.Text = "I decline"
        '
        'EULAButton1
        '
        Me.EULAButton1.Location = New System.Drawing.Point(520, 344)
        Me.EULAButton1.Name = "EULAButton1"
        Me.EULAButton1.TabIndex = 3
        Me.EULAButton1.Text = "Enter"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(224, 352)
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(352, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "TERMS OF USE"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(8, 384)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(280, 23)
        Me.LinkLabel1.TabIndex = 6
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "More about GALTENEX'S LECTURES"
        '
        'EULA
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(648, 414)
        Me.ControlBox = False
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.EULAButton1)
        Me.Controls.Add(Me.EULAdecline)
        Me.Controls.Add(Me.EULAaccept)
        Me.Controls.Add(Me.RichTextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(656, 448)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(656, 448)
        Me.Name = "EULA"
        Me.Text = "Alien Communicator"
        Me.ResumeLayout(False)

    End Sub

End Class

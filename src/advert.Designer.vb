<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Advert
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
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Robins As System.Windows.Forms.TextBox
    Friend WithEvents volk2 As System.Windows.Forms.TextBox
    Friend WithEvents sacks As System.Windows.Forms.TextBox
    Friend WithEvents sacks2 As System.Windows.Forms.TextBox
    Friend WithEvents volk As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents robins2 As System.Windows.Forms.TextBox
    Friend WithEvents hoffmann2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents hoffmann As System.Windows.Forms.TextBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Advert))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Robins = New System.Windows.Forms.TextBox
        Me.robins2 = New System.Windows.Forms.TextBox
        Me.volk2 = New System.Windows.Forms.TextBox
        Me.hoffmann2 = New System.Windows.Forms.TextBox
        Me.volk = New System.Windows.Forms.TextBox
        Me.hoffmann = New System.Windows.Forms.TextBox
        Me.sacks2 = New System.Windows.Forms.TextBox
        Me.sacks = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(200, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(306, 480)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Robins
        '
        Me.Robins.BackColor = System.Drawing.SystemColors.Control
        Me.Robins.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Robins.Location = New System.Drawing.Point(8, 424)
        Me.Robins.Multiline = True
        Me.Robins.Name = "Robins"
        Me.Robins.Size = New System.Drawing.Size(177, 32)
        Me.Robins.TabIndex = 1
        Me.Robins.Text = ""
        '
        'robins2
        '
        Me.robins2.BackColor = System.Drawing.SystemColors.Control
        Me.robins2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.robins2.Location = New System.Drawing.Point(32, 456)
        Me.robins2.Multiline = True
        Me.robins2.Name = "robins2"
        Me.robins2.Size = New System.Drawing.Size(160, 33)
        Me.robins2.TabIndex = 2
        Me.robins2.Text = ""
        '
        'volk2
        '
        Me.volk2.BackColor = System.Drawing.SystemColors.Control
        Me.volk2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.volk2.Location = New System.Drawing.Point(32, 392)
        Me.volk2.Multiline = True
        Me.volk2.Name = "volk2"
        Me.volk2.Size = New System.Drawing.Size(153, 33)
        Me.volk2.TabIndex = 3
        Me.volk2.Text = ""
        '
        'hoffmann2
        '
        Me.hoffmann2.BackColor = System.Drawing.SystemColors.Control
        Me.hoffmann2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hoffmann2.Location = New System.Drawing.Point(32, 280)
        Me.hoffmann2.Multiline = True
        Me.hoffmann2.Name = "hoffmann2"
        Me.hoffmann2.Size = New System.Drawing.Size(153, 65)
        Me.hoffmann2.TabIndex = 4
        Me.hoffmann2.Text = ""
        '
        'volk
        '
        Me.volk.BackColor = System.Drawing.SystemColors.Control
        Me.volk.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.volk.Location = New System.Drawing.Point(8, 344)
        Me.volk.Multiline = True
        Me.volk.Name = "volk"
        Me.volk.Size = New System.Drawing.Size(177, 48)
        Me.volk.TabIndex = 5
        Me.volk.Text = ""
        '
        'hoffmann
        '
        Me.hoffmann.BackColor = System.Drawing.SystemColors.Control
        Me.hoffmann.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.hoffmann.Location = New System.Drawing.Point(8, 160)
        Me.hoffmann.Multiline = True
        Me.hoffmann.Name = "hoffmann"
        Me.hoffmann.Size = New System.Drawing.Size(161, 113)
        Me.hoffmann.TabIndex = 6
        Me.hoffmann.Text = ""
        '
        'sacks2
        '
        Me.sacks2.BackColor = System.Drawing.SystemColors.Control
        Me.sacks2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.sacks2.Location = New System.Drawing.Point(32, 96)
        Me.sacks2.Multiline = True
        Me.sacks2.Name = "sacks2"
        Me.sacks2.Size = New System.Drawing.Size(153, 65)
        Me.sacks2.TabIndex = 7
        Me.sacks2.Text = ""
        '
        'sacks
        '
        Me.sacks.BackColor = System.Drawing.SystemColors.Control
        Me.sacks.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.sacks.Location = New System.Drawing.Point(8, 16)
        Me.sacks.Multiline = True
        Me.sacks.Name = "sacks"
        Me.sacks.Size = New System.Drawing.Size(153, 80)
        Me.sacks.TabIndex = 8
        Me.sacks.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(216, 536)
        Me.Button1.Name = "Button1"
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Return"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(48, 504)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(448, 23)
        Me.LinkLabel1.TabIndex = 10
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://www.books.example/GalensLectures.html "
        '
        'Advert
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(531, 566)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.sacks)
        Me.Controls.Add(Me.sacks2)
        Me.Controls.Add(Me.hoffmann)
        Me.Controls.Add(Me.volk)
        Me.Controls.Add(Me.hoffmann2)
        Me.Controls.Add(Me.volk2)
        Me.Controls.Add(Me.robins2)
        Me.Controls.Add(Me.Robins)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(539, 600)
        Me.MinimumSize = New System.Drawing.Size(539, 600)
        Me.Name = "Advert"
        Me.Text = "GALEN'S LECTURES by Alex Sample"
        Me.ResumeLayout(False)

    End Sub

End Class

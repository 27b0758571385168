<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.AlphaTrack = New System.Windows.Forms.TrackBar()
        Me.RedTrack = New System.Windows.Forms.TrackBar()
        Me.GreenTrack = New System.Windows.Forms.TrackBar()
        Me.BlueTrack = New System.Windows.Forms.TrackBar()
        Me.AlphaNum = New System.Windows.Forms.NumericUpDown()
        Me.RedNum = New System.Windows.Forms.NumericUpDown()
        Me.GreenNum = New System.Windows.Forms.NumericUpDown()
        Me.BlueNum = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.HexCode = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SkyButton1 = New ColorWheel.SkyButton()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.AlphaTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GreenTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueTrack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlphaNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RedNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GreenNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BlueNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(499, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Image = CType(resources.GetObject("AboutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 200)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Alpha"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 250)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Red"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 300)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Green"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 350)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 17)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Blue"
        '
        'AlphaTrack
        '
        Me.AlphaTrack.Location = New System.Drawing.Point(66, 200)
        Me.AlphaTrack.Maximum = 255
        Me.AlphaTrack.Name = "AlphaTrack"
        Me.AlphaTrack.Size = New System.Drawing.Size(325, 45)
        Me.AlphaTrack.TabIndex = 6
        Me.AlphaTrack.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'RedTrack
        '
        Me.RedTrack.Location = New System.Drawing.Point(66, 250)
        Me.RedTrack.Maximum = 255
        Me.RedTrack.Name = "RedTrack"
        Me.RedTrack.Size = New System.Drawing.Size(325, 45)
        Me.RedTrack.TabIndex = 7
        Me.RedTrack.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'GreenTrack
        '
        Me.GreenTrack.Location = New System.Drawing.Point(66, 299)
        Me.GreenTrack.Maximum = 255
        Me.GreenTrack.Name = "GreenTrack"
        Me.GreenTrack.Size = New System.Drawing.Size(325, 45)
        Me.GreenTrack.TabIndex = 8
        Me.GreenTrack.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'BlueTrack
        '
        Me.BlueTrack.Location = New System.Drawing.Point(66, 351)
        Me.BlueTrack.Maximum = 255
        Me.BlueTrack.Name = "BlueTrack"
        Me.BlueTrack.Size = New System.Drawing.Size(325, 45)
        Me.BlueTrack.TabIndex = 9
        Me.BlueTrack.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'AlphaNum
        '
        Me.AlphaNum.Location = New System.Drawing.Point(397, 200)
        Me.AlphaNum.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.AlphaNum.Name = "AlphaNum"
        Me.AlphaNum.Size = New System.Drawing.Size(90, 20)
        Me.AlphaNum.TabIndex = 10
        '
        'RedNum
        '
        Me.RedNum.Location = New System.Drawing.Point(397, 247)
        Me.RedNum.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.RedNum.Name = "RedNum"
        Me.RedNum.Size = New System.Drawing.Size(90, 20)
        Me.RedNum.TabIndex = 11
        '
        'GreenNum
        '
        Me.GreenNum.Location = New System.Drawing.Point(397, 297)
        Me.GreenNum.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.GreenNum.Name = "GreenNum"
        Me.GreenNum.Size = New System.Drawing.Size(90, 20)
        Me.GreenNum.TabIndex = 12
        '
        'BlueNum
        '
        Me.BlueNum.Location = New System.Drawing.Point(397, 347)
        Me.BlueNum.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.BlueNum.Name = "BlueNum"
        Me.BlueNum.Size = New System.Drawing.Size(90, 20)
        Me.BlueNum.TabIndex = 13
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(209, 139)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 17)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "HexaDecimal Code"
        '
        'HexCode
        '
        Me.HexCode.AutoSize = True
        Me.HexCode.Font = New System.Drawing.Font("Segoe UI Semibold", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HexCode.Location = New System.Drawing.Point(342, 139)
        Me.HexCode.Name = "HexCode"
        Me.HexCode.Size = New System.Drawing.Size(64, 17)
        Me.HexCode.TabIndex = 15
        Me.HexCode.Text = "Undefine"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(412, 166)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(75, 20)
        Me.TextBox1.TabIndex = 17
        Me.TextBox1.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(15, 27)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(472, 104)
        Me.PictureBox1.TabIndex = 18
        Me.PictureBox1.TabStop = False
        '
        'SkyButton1
        '
        Me.SkyButton1.BackgroundImage = CType(resources.GetObject("SkyButton1.BackgroundImage"), System.Drawing.Image)
        Me.SkyButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.SkyButton1.FlatAppearance.BorderSize = 0
        Me.SkyButton1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.SkyButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.SkyButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SkyButton1.Font = New System.Drawing.Font("Segoe UI Semibold", 8.25!)
        Me.SkyButton1.ForeColor = System.Drawing.Color.White
        Me.SkyButton1.Location = New System.Drawing.Point(412, 137)
        Me.SkyButton1.Name = "SkyButton1"
        Me.SkyButton1.Size = New System.Drawing.Size(75, 23)
        Me.SkyButton1.TabIndex = 16
        Me.SkyButton1.Text = "Copy"
        Me.SkyButton1.UseVisualStyleBackColor = True
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer), CType(CType(250, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(499, 408)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.SkyButton1)
        Me.Controls.Add(Me.HexCode)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BlueNum)
        Me.Controls.Add(Me.GreenNum)
        Me.Controls.Add(Me.RedNum)
        Me.Controls.Add(Me.AlphaNum)
        Me.Controls.Add(Me.BlueTrack)
        Me.Controls.Add(Me.GreenTrack)
        Me.Controls.Add(Me.RedTrack)
        Me.Controls.Add(Me.AlphaTrack)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Color Wheel"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.AlphaTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GreenTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueTrack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlphaNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RedNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GreenNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BlueNum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents AlphaTrack As System.Windows.Forms.TrackBar
    Friend WithEvents RedTrack As System.Windows.Forms.TrackBar
    Friend WithEvents GreenTrack As System.Windows.Forms.TrackBar
    Friend WithEvents BlueTrack As System.Windows.Forms.TrackBar
    Friend WithEvents AlphaNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents RedNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents GreenNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents BlueNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents HexCode As System.Windows.Forms.Label
    Friend WithEvents SkyButton1 As ColorWheel.SkyButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox

End Class

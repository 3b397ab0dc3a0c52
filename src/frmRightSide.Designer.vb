<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRightSide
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRightSide))
        Me.lblStartP2 = New System.Windows.Forms.Label()
        Me.lblStartP1 = New System.Windows.Forms.Label()
        Me.lblPaste2 = New System.Windows.Forms.Label()
        Me.lblPaste1 = New System.Windows.Forms.Label()
        Me.TextBoxP2 = New System.Windows.Forms.TextBox()
        Me.TextBoxP1 = New System.Windows.Forms.TextBox()
        Me.lblInfoTextBuddy = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBoxCopy = New System.Windows.Forms.TextBox()
        Me.lblLeftSide = New System.Windows.Forms.Label()
        Me.lblHelp = New System.Windows.Forms.Label()
        Me.picGoogle = New System.Windows.Forms.PictureBox()
        Me.picEarth = New System.Windows.Forms.PictureBox()
        Me.picMin = New System.Windows.Forms.PictureBox()
        Me.lblPaste1Command = New System.Windows.Forms.Label()
        Me.lblPaste2Command = New System.Windows.Forms.Label()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.lbl2a = New System.Windows.Forms.Label()
        Me.lbl2 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picGoogle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picEarth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblStartP2
        '
        Me.lblStartP2.AutoSize = True
        Me.lblStartP2.BackColor = System.Drawing.Color.Transparent
        Me.lblStartP2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblStartP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartP2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblStartP2.Location = New System.Drawing.Point(544, 538)
        Me.lblStartP2.Name = "lblStartP2"
        Me.lblStartP2.Size = New System.Drawing.Size(16, 20)
        Me.lblStartP2.TabIndex = 63
        Me.lblStartP2.Text = "*"
        Me.lblStartP2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStartP1
        '
        Me.lblStartP1.AutoSize = True
        Me.lblStartP1.BackColor = System.Drawing.Color.Transparent
        Me.lblStartP1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblStartP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartP1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblStartP1.Location = New System.Drawing.Point(544, 504)
        Me.lblStartP1.Name = "lblStartP1"
        Me.lblStartP1.Size = New System.Drawing.Size(16, 20)
        Me.lblStartP1.TabIndex = 62
        Me.lblStartP1.Text = "*"
        Me.lblStartP1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPaste2
        '
        Me.lblPaste2.AutoSize = True
        Me.lblPaste2.BackColor = System.Drawing.Color.Transparent
        Me.lblPaste2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaste2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblPaste2.Location = New System.Drawing.Point(31, 537)
        Me.lblPaste2.Name = "lblPaste2"
        Me.lblPaste2.Size = New System.Drawing.Size(62, 20)
        Me.lblPaste2.TabIndex = 61
        Me.lblPaste2.Text = "paste 2"
        '
        'lblPaste1
        '
        Me.lblPaste1.AutoSize = True
        Me.lblPaste1.BackColor = System.Drawing.Color.Transparent
        Me.lblPaste1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaste1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblPaste1.Location = New System.Drawing.Point(31, 503)
        Me.lblPaste1.Name = "lblPaste1"
        Me.lblPaste1.Size = New System.Drawing.Size(62, 20)
        Me.lblPaste1.TabIndex = 60
        Me.lblPaste1.Text = "paste 1"
        '
        'TextBoxP2
        '
        Me.TextBoxP2.BackColor = System.Drawing.Color.White
        Me.TextBoxP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxP2.Location = New System.Drawing.Point(99, 534)
        Me.TextBoxP2.Name = "TextBoxP2"
        Me.TextBoxP2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxP2.Size = New System.Drawing.Size(439, 26)
        Me.TextBoxP2.TabIndex = 3
        Me.TextBoxP2.Text = "myPassWord123^#$"
        '
        'TextBoxP1
        '
        Me.TextBoxP1.BackColor = System.Drawing.Color.White
        Me.TextBoxP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxP1.Location = New System.Drawing.Point(99, 500)
        Me.TextBoxP1.Name = "TextBoxP1"
        Me.TextBoxP1.Size = New System.Drawing.Size(439, 26)
        Me.TextBoxP1.TabIndex = 2
        Me.TextBoxP1.Text = "myemail@yahoo.com"
        '
        'lblInfoTextBuddy
        '
        Me.lblInfoTextBuddy.BackColor = System.Drawing.Color.Transparent
        Me.lblInfoTextBuddy.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInfoTextBuddy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoTextBuddy.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblInfoTextBuddy.Location = New System.Drawing.Point(31, 471)
        Me.lblInfoTextBuddy.Name = "lblInfoTextBuddy"
        Me.lblInfoTextBuddy.Size = New System.Drawing.Size(177, 28)
        Me.lblInfoTextBuddy.TabIndex = 75
        Me.lblInfoTextBuddy.Text = "Enter custom text here."
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(31, 86)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox6.Size = New System.Drawing.Size(532, 301)
        Me.TextBox6.TabIndex = 0
        Me.TextBox6.Text = resources.GetString("TextBox6.Text")
        '
        'TextBoxCopy
        '
        Me.TextBoxCopy.BackColor = System.Drawing.Color.White
        Me.TextBoxCopy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCopy.Location = New System.Drawing.Point(69, 50)
        Me.TextBoxCopy.Name = "TextBoxCopy"
        Me.TextBoxCopy.Size = New System.Drawing.Size(494, 19)
        Me.TextBoxCopy.TabIndex = 1
        '
        'lblLeftSide
        '
        Me.lblLeftSide.BackColor = System.Drawing.Color.Red
        Me.lblLeftSide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLeftSide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeftSide.ForeColor = System.Drawing.Color.Black
        Me.lblLeftSide.Location = New System.Drawing.Point(0, 0)
        Me.lblLeftSide.Name = "lblLeftSide"
        Me.lblLeftSide.Size = New System.Drawing.Size(8, 646)
        Me.lblLeftSide.TabIndex = 82
        Me.lblLeftSide.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblHelp
        '
        Me.lblHelp.BackColor = System.Drawing.Color.Transparent
        Me.lblHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHelp.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblHelp.Location = New System.Drawing.Point(430, 17)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(61, 20)
        Me.lblHelp.TabIndex = 84
        Me.lblHelp.Text = "Help"
        Me.lblHelp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picGoogle
        '
        Me.picGoogle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picGoogle.Image = My.Resources.Resources.google
        Me.picGoogle.Location = New System.Drawing.Point(79, 44)
        Me.picGoogle.Name = "picGoogle"
        Me.picGoogle.Size = New System.Drawing.Size(32, 32)
        Me.picGoogle.TabIndex = 88
        Me.picGoogle.TabStop = False
        '
        'picEarth
        '
        Me.picEarth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picEarth.Image = My.Resources.Resources.world32
        Me.picEarth.Location = New System.Drawing.Point(31, 43)
        Me.picEarth.Name = "picEarth"
        Me.picEarth.Size = New System.Drawing.Size(32, 32)
        Me.picEarth.TabIndex = 81
        Me.picEarth.TabStop = False
        Me.picEarth.Visible = False
        '
        'picMin
        '
        Me.picMin.BackColor = System.Drawing.Color.Transparent
        Me.picMin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.picMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picMin.Image = My.Resources.Resources.dashWhite
        Me.picMin.Location = New System.Drawing.Point(513, 17)
        Me.picMin.Name = "picMin"
        Me.picMin.Size = New System.Drawing.Size(64, 20)
        Me.picMin.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picMin.TabIndex = 90
        Me.picMin.TabStop = False
        '
        'lblPaste1Command
        '
        Me.lblPaste1Command.AutoSize = True
        Me.lblPaste1Command.BackColor = System.Drawing.Color.Transparent
        Me.lblPaste1Command.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPaste1Command.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaste1Command.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblPaste1Command.Location = New System.Drawing.Point(30, 589)
        Me.lblPaste1Command.Name = "lblPaste1Command"
        Me.lblPaste1Command.Size = New System.Drawing.Size(208, 25)
        Me.lblPaste1Command.TabIndex = 91
        Me.lblPaste1Command.Text = "<computer, paste 1>"
        Me.lblPaste1Command.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblPaste2Command
        '
        Me.lblPaste2Command.AutoSize = True
        Me.lblPaste2Command.BackColor = System.Drawing.Color.Transparent
        Me.lblPaste2Command.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPaste2Command.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaste2Command.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblPaste2Command.Location = New System.Drawing.Point(246, 589)
        Me.lblPaste2Command.Name = "lblPaste2Command"
        Me.lblPaste2Command.Size = New System.Drawing.Size(208, 25)
        Me.lblPaste2Command.TabIndex = 92
        Me.lblPaste2Command.Text = "<computer, paste 2>"
        Me.lblPaste2Command.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer3
        '
        '
        'lbl2a
        '
        Me.lbl2a.AutoSize = True
        Me.lbl2a.BackColor = System.Drawing.Color.Transparent
        Me.lbl2a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl2a.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2a.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lbl2a.Location = New System.Drawing.Point(307, 415)
        Me.lbl2a.Name = "lbl2a"
        Me.lbl2a.Size = New System.Drawing.Size(256, 25)
        Me.lbl2a.TabIndex = 94
        Me.lbl2a.Text = "<computer, stop reading>"
        Me.lbl2a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl2
        '
        Me.lbl2.AutoSize = True
        Me.lbl2.BackColor = System.Drawing.Color.Transparent
        Me.lbl2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl2.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lbl2.Location = New System.Drawing.Point(30, 415)
        Me.lbl2.Name = "lbl2"
        Me.lbl2.Size = New System.Drawing.Size(274, 25)
        Me.lbl2.TabIndex = 93
        Me.lbl2.Text = "<computer, copy and read>"
        Me.lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        'Timer4
        '
        '
        'Timer5
        '
        '
        'frmRightSide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(585, 646)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl2a)
        Me.Controls.Add(Me.lbl2)
        Me.Controls.Add(Me.lblPaste2Command)
        Me.Controls.Add(Me.lblPaste1Command)
        Me.Controls.Add(Me.picMin)
        Me.Controls.Add(Me.picGoogle)
        Me.Controls.Add(Me.lblHelp)
        Me.Controls.Add(Me.lblLeftSide)
        Me.Controls.Add(Me.picEarth)
        Me.Controls.Add(Me.TextBoxCopy)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.lblInfoTextBuddy)
        Me.Controls.Add(Me.lblStartP2)
        Me.Controls.Add(Me.lblStartP1)
        Me.Controls.Add(Me.lblPaste2)
        Me.Controls.Add(Me.lblPaste1)
        Me.Controls.Add(Me.TextBoxP2)
        Me.Controls.Add(Me.TextBoxP1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmRightSide"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Computer Buddy Right Side"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Red
        CType(Me.picGoogle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picEarth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblStartP2 As System.Windows.Forms.Label
    Friend WithEvents lblStartP1 As System.Windows.Forms.Label
    Friend WithEvents lblPaste2 As System.Windows.Forms.Label
    Friend WithEvents lblPaste1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxP2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxP1 As System.Windows.Forms.TextBox
    Friend WithEvents lblInfoTextBuddy As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCopy As System.Windows.Forms.TextBox
    Friend WithEvents picEarth As System.Windows.Forms.PictureBox
    Friend WithEvents lblLeftSide As System.Windows.Forms.Label
    Friend WithEvents lblHelp As System.Windows.Forms.Label
    Friend WithEvents picGoogle As System.Windows.Forms.PictureBox
    Friend WithEvents picMin As System.Windows.Forms.PictureBox
    Friend WithEvents lblPaste1Command As System.Windows.Forms.Label
    Friend WithEvents lblPaste2Command As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents lbl2a As System.Windows.Forms.Label
    Friend WithEvents lbl2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTexts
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTexts))
        Me.lblStartP2 = New System.Windows.Forms.Label()
        Me.lblStartP1 = New System.Windows.Forms.Label()
        Me.lblPaste2 = New System.Windows.Forms.Label()
        Me.lblPaste1 = New System.Windows.Forms.Label()
        Me.TextBoxP2 = New System.Windows.Forms.TextBox()
        Me.TextBoxP1 = New System.Windows.Forms.TextBox()
        Me.lblInfoTextBuddy = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.lblDots = New System.Windows.Forms.Label()
        Me.TextBoxCopy = New System.Windows.Forms.TextBox()
        Me.lblMin = New System.Windows.Forms.Label()
        Me.picEarth = New System.Windows.Forms.PictureBox()
        Me.lblLeftSide = New System.Windows.Forms.Label()
        Me.lbl3 = New System.Windows.Forms.Label()
        Me.picGoogle = New System.Windows.Forms.PictureBox()
        Me.lblTop = New System.Windows.Forms.Label()
        CType(Me.picEarth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picGoogle, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblStartP2
        '
        Me.lblStartP2.AutoSize = True
        Me.lblStartP2.BackColor = System.Drawing.Color.Transparent
        Me.lblStartP2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblStartP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStartP2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lblStartP2.Location = New System.Drawing.Point(494, 543)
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
        Me.lblStartP1.Location = New System.Drawing.Point(494, 509)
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
        Me.lblPaste2.Location = New System.Drawing.Point(31, 542)
        Me.lblPaste2.Name = "lblPaste2"
        Me.lblPaste2.Size = New System.Drawing.Size(80, 20)
        Me.lblPaste2.TabIndex = 61
        Me.lblPaste2.Text = "<paste 2>"
        '
        'lblPaste1
        '
        Me.lblPaste1.AutoSize = True
        Me.lblPaste1.BackColor = System.Drawing.Color.Transparent
        Me.lblPaste1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaste1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblPaste1.Location = New System.Drawing.Point(31, 508)
        Me.lblPaste1.Name = "lblPaste1"
        Me.lblPaste1.Size = New System.Drawing.Size(80, 20)
        Me.lblPaste1.TabIndex = 60
        Me.lblPaste1.Text = "<paste 1>"
        '
        'TextBoxP2
        '
        Me.TextBoxP2.BackColor = System.Drawing.Color.White
        Me.TextBoxP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxP2.Location = New System.Drawing.Point(117, 539)
        Me.TextBoxP2.Name = "TextBoxP2"
        Me.TextBoxP2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBoxP2.Size = New System.Drawing.Size(371, 26)
        Me.TextBoxP2.TabIndex = 3
        Me.TextBoxP2.Text = "myPassWord123^#$"
        '
        'TextBoxP1
        '
        Me.TextBoxP1.BackColor = System.Drawing.Color.White
        Me.TextBoxP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxP1.Location = New System.Drawing.Point(117, 505)
        Me.TextBoxP1.Name = "TextBoxP1"
        Me.TextBoxP1.Size = New System.Drawing.Size(371, 26)
        Me.TextBoxP1.TabIndex = 2
        Me.TextBoxP1.Text = "myemail@mail.example"
        '
        'lblInfoTextBuddy
        '
        Me.lblInfoTextBuddy.BackColor = System.Drawing.Color.Transparent
        Me.lblInfoTextBuddy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblInfoTextBuddy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInfoTextBuddy.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblInfoTextBuddy.Location = New System.Drawing.Point(31, 435)
        Me.lblInfoTextBuddy.Name = "lblInfoTextBuddy"
        Me.lblInfoTextBuddy.Size = New System.Drawing.Size(479, 55)
        Me.lblInfoTextBuddy.TabIndex = 75
        Me.lblInfoTextBuddy.Text = "Enter custom text here. When you say <computer, paste 1 or 2>," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "that cu" & _
    "stom text will be pasted to the text area you are pointing to."
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(31, 72)
        Me.TextBox6.Multiline = True
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox6.Size = New System.Drawing.Size(478, 301)
        Me.TextBox6.TabIndex = 0
        Me.TextBox6.Text = resources.GetString("TextBox6.Text")
        '
        'lblDots
        '
        Me.lblDots.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.lblDots.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblDots.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDots.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblDots.Location = New System.Drawing.Point(219, 385)
        Me.lblDots.Name = "lblDots"
        Me.lblDots.Size = New System.Drawing.Size(94, 20)
        Me.lblDots.TabIndex = 78
        Me.lblDots.Text = "more"
        Me.lblDots.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TextBoxCopy
        '
        Me.TextBoxCopy.BackColor = System.Drawing.Color.White
        Me.TextBoxCopy.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBoxCopy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCopy.Location = New System.Drawing.Point(69, 36)
        Me.TextBoxCopy.Name = "TextBoxCopy"
        Me.TextBoxCopy.Size = New System.Drawing.Size(440, 19)
        Me.TextBoxCopy.TabIndex = 1
        '
        'lblMin
        '
        Me.lblMin.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.lblMin.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMin.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblMin.Location = New System.Drawing.Point(448, 8)
        Me.lblMin.Name = "lblMin"
        Me.lblMin.Size = New System.Drawing.Size(61, 20)
        Me.lblMin.TabIndex = 80
        Me.lblMin.Text = "  hide  "
        Me.lblMin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picEarth
        '
        Me.picEarth.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picEarth.Image = My.Resources.Resources.world32
        Me.picEarth.Location = New System.Drawing.Point(31, 29)
        Me.picEarth.Name = "picEarth"
        Me.picEarth.Size = New System.Drawing.Size(32, 32)
        Me.picEarth.TabIndex = 81
        Me.picEarth.TabStop = False
        Me.picEarth.Visible = False
        '
        'lblLeftSide
        '
        Me.lblLeftSide.BackColor = System.Drawing.Color.Red
        Me.lblLeftSide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLeftSide.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLeftSide.ForeColor = System.Drawing.Color.Black
        Me.lblLeftSide.Location = New System.Drawing.Point(0, 0)
        Me.lblLeftSide.Name = "lblLeftSide"
        Me.lblLeftSide.Size = New System.Drawing.Size(8, 594)
        Me.lblLeftSide.TabIndex = 82
        Me.lblLeftSide.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl3
        '
        Me.lbl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.lbl3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl3.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lbl3.Location = New System.Drawing.Point(373, 8)
        Me.lbl3.Name = "lbl3"
        Me.lbl3.Size = New System.Drawing.Size(61, 20)
        Me.lbl3.TabIndex = 84
        Me.lbl3.Text = "3"
        Me.lbl3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'picGoogle
        '
        Me.picGoogle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picGoogle.Image = My.Resources.Resources.google
        Me.picGoogle.Location = New System.Drawing.Point(79, 30)
        Me.picGoogle.Name = "picGoogle"
        Me.picGoogle.Size = New System.Drawing.Size(32, 32)
        Me.picGoogle.TabIndex = 88
        Me.picGoogle.TabStop = False
        '
        'lblTop
        '
        Me.lblTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.lblTop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTop.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblTop.Location = New System.Drawing.Point(31, 385)
        Me.lblTop.Name = "lblTop"
        Me.lblTop.Size = New System.Drawing.Size(166, 20)
        Me.lblTop.TabIndex = 89
        Me.lblTop.Text = "computer buddy"
        Me.lblTop.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmTexts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(532, 594)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblDots)
        Me.Controls.Add(Me.lblTop)
        Me.Controls.Add(Me.picGoogle)
        Me.Controls.Add(Me.lbl3)
        Me.Controls.Add(Me.lblLeftSide)
        Me.Controls.Add(Me.picEarth)
        Me.Controls.Add(Me.lblMin)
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
        Me.Name = "frmTexts"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Computer Buddy Right Side"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Red
        CType(Me.picEarth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picGoogle, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents lblDots As System.Windows.Forms.Label
    Friend WithEvents TextBoxCopy As System.Windows.Forms.TextBox
    Friend WithEvents lblMin As System.Windows.Forms.Label
    Friend WithEvents picEarth As System.Windows.Forms.PictureBox
    Friend WithEvents lblLeftSide As System.Windows.Forms.Label
    Friend WithEvents lbl3 As System.Windows.Forms.Label
    Friend WithEvents picGoogle As System.Windows.Forms.PictureBox
    Friend WithEvents lblTop As System.Windows.Forms.Label
End Class

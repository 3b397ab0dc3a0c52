<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVerbalCommands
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmVerbalCommands))
        Me.lbl1 = New System.Windows.Forms.Label()
        Me.lbl1a = New System.Windows.Forms.Label()
        Me.lblAccuracy = New System.Windows.Forms.Label()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblAccuracy2 = New System.Windows.Forms.Label()
        Me.picInfo = New System.Windows.Forms.PictureBox()
        Me.lblContinue = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl1
        '
        Me.lbl1.AutoSize = True
        Me.lbl1.BackColor = System.Drawing.Color.Transparent
        Me.lbl1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lbl1.Location = New System.Drawing.Point(20, 53)
        Me.lbl1.Name = "lbl1"
        Me.lbl1.Size = New System.Drawing.Size(163, 25)
        Me.lbl1.TabIndex = 1
        Me.lbl1.Text = "<computer, kill>"
        Me.lbl1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl1a
        '
        Me.lbl1a.AutoSize = True
        Me.lbl1a.BackColor = System.Drawing.Color.Transparent
        Me.lbl1a.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl1a.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1a.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lbl1a.Location = New System.Drawing.Point(191, 53)
        Me.lbl1a.Name = "lbl1a"
        Me.lbl1a.Size = New System.Drawing.Size(196, 25)
        Me.lbl1a.TabIndex = 2
        Me.lbl1a.Text = "<computer, buddy>"
        Me.lbl1a.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAccuracy
        '
        Me.lblAccuracy.BackColor = System.Drawing.Color.Transparent
        Me.lblAccuracy.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAccuracy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccuracy.ForeColor = System.Drawing.Color.DarkGray
        Me.lblAccuracy.Location = New System.Drawing.Point(237, 13)
        Me.lblAccuracy.Name = "lblAccuracy"
        Me.lblAccuracy.Size = New System.Drawing.Size(48, 20)
        Me.lblAccuracy.TabIndex = 72
        Me.lblAccuracy.Text = "90%"
        Me.lblAccuracy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAccuracy.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DarkGray
        Me.Label1.Location = New System.Drawing.Point(48, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 20)
        Me.Label1.TabIndex = 73
        Me.Label1.Text = "Verbal Commands"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAccuracy2
        '
        Me.lblAccuracy2.BackColor = System.Drawing.Color.Transparent
        Me.lblAccuracy2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblAccuracy2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccuracy2.ForeColor = System.Drawing.Color.DarkGray
        Me.lblAccuracy2.Location = New System.Drawing.Point(285, 13)
        Me.lblAccuracy2.Name = "lblAccuracy2"
        Me.lblAccuracy2.Size = New System.Drawing.Size(85, 20)
        Me.lblAccuracy2.TabIndex = 74
        Me.lblAccuracy2.Text = "accuracy"
        Me.lblAccuracy2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAccuracy2.Visible = False
        '
        'picInfo
        '
        Me.picInfo.BackColor = System.Drawing.Color.Transparent
        Me.picInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picInfo.Image = My.Resources.Resources.info
        Me.picInfo.Location = New System.Drawing.Point(9, 9)
        Me.picInfo.Name = "picInfo"
        Me.picInfo.Size = New System.Drawing.Size(33, 29)
        Me.picInfo.TabIndex = 75
        Me.picInfo.TabStop = False
        '
        'lblContinue
        '
        Me.lblContinue.AutoSize = True
        Me.lblContinue.BackColor = System.Drawing.Color.Transparent
        Me.lblContinue.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblContinue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblContinue.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.lblContinue.Location = New System.Drawing.Point(167, 96)
        Me.lblContinue.Name = "lblContinue"
        Me.lblContinue.Size = New System.Drawing.Size(73, 20)
        Me.lblContinue.TabIndex = 77
        Me.lblContinue.Text = "Continue"
        Me.lblContinue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'frmVerbalCommands
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(407, 138)
        Me.Controls.Add(Me.lblContinue)
        Me.Controls.Add(Me.picInfo)
        Me.Controls.Add(Me.lblAccuracy2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblAccuracy)
        Me.Controls.Add(Me.lbl1a)
        Me.Controls.Add(Me.lbl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmVerbalCommands"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Computer Buddy Last Command Results ..."
        Me.TopMost = True
        CType(Me.picInfo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbl1 As System.Windows.Forms.Label
    Friend WithEvents lbl1a As System.Windows.Forms.Label
    Friend WithEvents lblAccuracy As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblAccuracy2 As System.Windows.Forms.Label
    Friend WithEvents picInfo As System.Windows.Forms.PictureBox
    Friend WithEvents lblContinue As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEngine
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEngine))
        Me.NotifyIcon2 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.lblMain = New System.Windows.Forms.Label()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'NotifyIcon2
        '
        Me.NotifyIcon2.Icon = CType(resources.GetObject("NotifyIcon2.Icon"), System.Drawing.Icon)
        Me.NotifyIcon2.Text = "Computer Buddy (press and hold)"
        Me.NotifyIcon2.Visible = True
        '
        'lblMain
        '
        Me.lblMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer), CType(CType(22, Byte), Integer))
        Me.lblMain.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMain.ForeColor = System.Drawing.Color.White
        Me.lblMain.Location = New System.Drawing.Point(0, 0)
        Me.lblMain.Name = "lblMain"
        Me.lblMain.Size = New System.Drawing.Size(23, 25)
        Me.lblMain.TabIndex = 0
        Me.lblMain.Text = "x"
        Me.lblMain.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Timer3
        '
        Me.Timer3.Interval = 3000
        '
        'frmEngine
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(50, 40)
        Me.Controls.Add(Me.lblMain)
        Me.Cursor = System.Windows.Forms.Cursors.Hand
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEngine"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Computer Buddy Voice Recognition Engine"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents lblSpeakerX As System.Windows.Forms.Label
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents lbl25Cover As System.Windows.Forms.Label
    Friend WithEvents Context1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Google As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeaturesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Google1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HowToDrag As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HowToHideInvisibleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CustomizeYourContent As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowGoogle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitMMAprogram As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FaceBook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FaceBook1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Twitter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Twitter1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SHOWFaceBook As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SHOWTwitter As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents YouTube As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YouTube1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ShowYouTube As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ABCNewsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CBSNewsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CNNToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FoxNewsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MSNBCNewsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents News3a As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents News1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents News1a As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents News2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents News2a As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents News3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewsJunkie As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NotifyIcon2 As System.Windows.Forms.NotifyIcon
    Friend WithEvents lblMain As System.Windows.Forms.Label
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
End Class

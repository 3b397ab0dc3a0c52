<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIntroduction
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
        Me.Context1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ComputerBuddyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Context1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Context1
        '
        Me.Context1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComputerBuddyToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.Context1.Name = "Context1"
        '
        'ComputerBuddyToolStripMenuItem
        '
        Me.ComputerBuddyToolStripMenuItem.Name = "ComputerBuddyToolStripMenuItem"
        Me.ComputerBuddyToolStripMenuItem.Text = "computer buddy"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "exit"
        '
        'frmIntroduction
        '
        Me.ContextMenuStrip = Me.Context1
        Me.Name = "frmIntroduction"
        Me.ShowInTaskbar = False
        Me.Text = "Computer Buddy"
        Me.Context1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Context1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ComputerBuddyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class

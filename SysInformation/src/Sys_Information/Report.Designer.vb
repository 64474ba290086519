Namespace Sys_Information
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Report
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
        Me.components = New System.ComponentModel.Container
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.rptrcmenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CopytoClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.rptrcmenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ContextMenuStrip = Me.rptrcmenu
        Me.RichTextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(417, 362)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = ""
        '
        'rptrcmenu
        '
        Me.rptrcmenu.BackColor = System.Drawing.Color.White
        Me.rptrcmenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopytoClipboardToolStripMenuItem, Me.SaveReportToolStripMenuItem})
        Me.rptrcmenu.Name = "ContextMenuStrip1"
        Me.rptrcmenu.Size = New System.Drawing.Size(172, 70)
        '
        'CopytoClipboardToolStripMenuItem
        '
        Me.CopytoClipboardToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.CopytoClipboardToolStripMenuItem.Name = "CopytoClipboardToolStripMenuItem"
        Me.CopytoClipboardToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.CopytoClipboardToolStripMenuItem.Text = "Copy &to Clipboard"
        '
        'SaveReportToolStripMenuItem
        '
        Me.SaveReportToolStripMenuItem.Name = "SaveReportToolStripMenuItem"
        Me.SaveReportToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.SaveReportToolStripMenuItem.Text = "&Save Report"
        '
        'Report
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(417, 362)
        Me.Controls.Add(Me.RichTextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Report"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report"
        Me.rptrcmenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents rptrcmenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents CopytoClipboardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
End Namespace

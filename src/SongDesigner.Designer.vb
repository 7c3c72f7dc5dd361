<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SongDesigner
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.VerseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChorusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BridgeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.rtbSongDesigner = New System.Windows.Forms.RichTextBox()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VerseToolStripMenuItem, Me.ChorusToolStripMenuItem, Me.BridgeToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'VerseToolStripMenuItem
        '
        Me.VerseToolStripMenuItem.Name = "VerseToolStripMenuItem"
        Me.VerseToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.VerseToolStripMenuItem.Text = "Verse"
        '
        'ChorusToolStripMenuItem
        '
        Me.ChorusToolStripMenuItem.Name = "ChorusToolStripMenuItem"
        Me.ChorusToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.ChorusToolStripMenuItem.Text = "Chorus"
        '
        'BridgeToolStripMenuItem
        '
        Me.BridgeToolStripMenuItem.Name = "BridgeToolStripMenuItem"
        Me.BridgeToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.BridgeToolStripMenuItem.Text = "Bridge"
        '
        'rtbSongDesigner
        '
        Me.rtbSongDesigner.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbSongDesigner.Font = New System.Drawing.Font("Courier New", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtbSongDesigner.Location = New System.Drawing.Point(0, 24)
        Me.rtbSongDesigner.Name = "rtbSongDesigner"
        Me.rtbSongDesigner.Size = New System.Drawing.Size(784, 537)
        Me.rtbSongDesigner.TabIndex = 1
        Me.rtbSongDesigner.Text = ""
        '
        'SongDesigner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.rtbSongDesigner)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "SongDesigner"
        Me.Text = "ElvaNex"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents VerseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChorusToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BridgeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents rtbSongDesigner As System.Windows.Forms.RichTextBox
End Class

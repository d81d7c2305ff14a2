<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Example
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Example))
        Me.label4 = New System.Windows.Forms.Label()
        Me.label3 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.exitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.templateEditorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.fileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.templateFillerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.exportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.menuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnlineHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.aboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BICP1 = New AxBICPLib.AxBiCp()
        Me.menuStrip1.SuspendLayout()
        CType(Me.BICP1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'label4
        '
        Me.label4.Location = New System.Drawing.Point(12, 136)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(370, 17)
        Me.label4.TabIndex = 13
        Me.label4.Text = "Select Export menu item from File menu to demonstrate save cpg file to TIFF."
        '
        'label3
        '
        Me.label3.Location = New System.Drawing.Point(12, 96)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(340, 31)
        Me.label3.TabIndex = 12
        Me.label3.Text = "Select Template Filler from File menu to run Cover Page Filler. The filler allows" & _
            " you to fill edit boxes with valid data."
        '
        'label2
        '
        Me.label2.Location = New System.Drawing.Point(12, 56)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(323, 31)
        Me.label2.TabIndex = 11
        Me.label2.Text = "Select Template Editor from File menu to run Cover Page Template Editor. You can " & _
            "create own cover page templates with the editor."
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Location = New System.Drawing.Point(12, 34)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(209, 13)
        Me.label1.TabIndex = 10
        Me.label1.Text = "Contoso Cover Page Visual Basic Sample"
        '
        'exitToolStripMenuItem
        '
        Me.exitToolStripMenuItem.Name = "exitToolStripMenuItem"
        Me.exitToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.exitToolStripMenuItem.Text = "Exit"
        '
        'templateEditorToolStripMenuItem
        '
        Me.templateEditorToolStripMenuItem.Name = "templateEditorToolStripMenuItem"
        Me.templateEditorToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.templateEditorToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.templateEditorToolStripMenuItem.Text = "Open/Create Template"
        '
        'fileToolStripMenuItem
        '
        Me.fileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.templateEditorToolStripMenuItem, Me.templateFillerToolStripMenuItem, Me.exportToolStripMenuItem, Me.toolStripSeparator1, Me.exitToolStripMenuItem})
        Me.fileToolStripMenuItem.Name = "fileToolStripMenuItem"
        Me.fileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.fileToolStripMenuItem.Text = "&File"
        '
        'templateFillerToolStripMenuItem
        '
        Me.templateFillerToolStripMenuItem.Name = "templateFillerToolStripMenuItem"
        Me.templateFillerToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.templateFillerToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.templateFillerToolStripMenuItem.Text = "Template Filler"
        '
        'exportToolStripMenuItem
        '
        Me.exportToolStripMenuItem.Name = "exportToolStripMenuItem"
        Me.exportToolStripMenuItem.Size = New System.Drawing.Size(236, 22)
        Me.exportToolStripMenuItem.Text = "Export"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(233, 6)
        '
        'menuStrip1
        '
        Me.menuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.fileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.menuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.menuStrip1.Name = "menuStrip1"
        Me.menuStrip1.Size = New System.Drawing.Size(387, 24)
        Me.menuStrip1.TabIndex = 9
        Me.menuStrip1.Text = "menuStrip1"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnlineHelpToolStripMenuItem, Me.aboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'OnlineHelpToolStripMenuItem
        '
        Me.OnlineHelpToolStripMenuItem.Name = "OnlineHelpToolStripMenuItem"
        Me.OnlineHelpToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.OnlineHelpToolStripMenuItem.Text = "&Online Help"
        '
        'aboutToolStripMenuItem
        '
        Me.aboutToolStripMenuItem.Name = "aboutToolStripMenuItem"
        Me.aboutToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.aboutToolStripMenuItem.Text = "&About"
        '
        'BICP1
        '
        Me.BICP1.Enabled = True
        Me.BICP1.Location = New System.Drawing.Point(281, 31)
        Me.BICP1.Name = "BICP1"
        Me.BICP1.OcxState = CType(resources.GetObject("BICP1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.BICP1.Size = New System.Drawing.Size(16, 16)
        Me.BICP1.TabIndex = 14
        Me.BICP1.Visible = False
        '
        'Example
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(387, 165)
        Me.Controls.Add(Me.BICP1)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.menuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Example"
        Me.Text = "Cover Page VB.NET Sample"
        Me.menuStrip1.ResumeLayout(False)
        Me.menuStrip1.PerformLayout()
        CType(Me.BICP1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents exitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents templateEditorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents fileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents templateFillerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents exportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Private WithEvents menuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents BICP1 As AxBICPLib.AxBiCp
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnlineHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents aboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class

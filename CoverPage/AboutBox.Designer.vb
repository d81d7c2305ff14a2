<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AboutBox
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
        Me.labelTitle = New System.Windows.Forms.Label()
        Me.labelVersion = New System.Windows.Forms.Label()
        Me.labelCopyright = New System.Windows.Forms.Label()
        Me.labelCompanyName = New System.Windows.Forms.Label()
        Me.labelDescription = New System.Windows.Forms.Label()
        Me.okButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'labelTitle
        '
        Me.labelTitle.Location = New System.Drawing.Point(12, 9)
        Me.labelTitle.Name = "labelTitle"
        Me.labelTitle.Size = New System.Drawing.Size(320, 17)
        Me.labelTitle.TabIndex = 0
        '
        'labelVersion
        '
        Me.labelVersion.Location = New System.Drawing.Point(12, 32)
        Me.labelVersion.Name = "labelVersion"
        Me.labelVersion.Size = New System.Drawing.Size(320, 17)
        Me.labelVersion.TabIndex = 1
        '
        'labelCopyright
        '
        Me.labelCopyright.Location = New System.Drawing.Point(12, 55)
        Me.labelCopyright.Name = "labelCopyright"
        Me.labelCopyright.Size = New System.Drawing.Size(320, 17)
        Me.labelCopyright.TabIndex = 2
        '
        'labelCompanyName
        '
        Me.labelCompanyName.Location = New System.Drawing.Point(12, 78)
        Me.labelCompanyName.Name = "labelCompanyName"
        Me.labelCompanyName.Size = New System.Drawing.Size(320, 17)
        Me.labelCompanyName.TabIndex = 3
        '
        'labelDescription
        '
        Me.labelDescription.Location = New System.Drawing.Point(12, 101)
        Me.labelDescription.Name = "labelDescription"
        Me.labelDescription.Size = New System.Drawing.Size(320, 31)
        Me.labelDescription.TabIndex = 4
        '
        'okButton
        '
        Me.okButton.Location = New System.Drawing.Point(257, 141)
        Me.okButton.Name = "okButton"
        Me.okButton.Size = New System.Drawing.Size(75, 23)
        Me.okButton.TabIndex = 5
        Me.okButton.Text = "&OK"
        '
        'AboutBox
        '
        Me.AcceptButton = Me.okButton
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(344, 176)
        Me.Controls.Add(Me.okButton)
        Me.Controls.Add(Me.labelDescription)
        Me.Controls.Add(Me.labelCompanyName)
        Me.Controls.Add(Me.labelCopyright)
        Me.Controls.Add(Me.labelVersion)
        Me.Controls.Add(Me.labelTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AboutBox"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents labelTitle As System.Windows.Forms.Label
    Private WithEvents labelVersion As System.Windows.Forms.Label
    Private WithEvents labelCopyright As System.Windows.Forms.Label
    Private WithEvents labelCompanyName As System.Windows.Forms.Label
    Private WithEvents labelDescription As System.Windows.Forms.Label
    Private WithEvents okButton As System.Windows.Forms.Button

End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.LabelOwner = New System.Windows.Forms.Label
        Me.TextBoxOwner = New System.Windows.Forms.TextBox
        Me.LabelOrganization = New System.Windows.Forms.Label
        Me.TextBoxOrganization = New System.Windows.Forms.TextBox
        Me.ButtonChange = New System.Windows.Forms.Button
        Me.ButtonHelp = New System.Windows.Forms.Button
        Me.ButtonAbout = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'LabelOwner
        '
        Me.LabelOwner.AutoSize = True
        Me.LabelOwner.Location = New System.Drawing.Point(12, 15)
        Me.LabelOwner.Name = "LabelOwner"
        Me.LabelOwner.Size = New System.Drawing.Size(94, 13)
        Me.LabelOwner.TabIndex = 0
        Me.LabelOwner.Text = "Registered Owner:"
        '
        'TextBoxOwner
        '
        Me.TextBoxOwner.Location = New System.Drawing.Point(145, 12)
        Me.TextBoxOwner.Name = "TextBoxOwner"
        Me.TextBoxOwner.Size = New System.Drawing.Size(180, 20)
        Me.TextBoxOwner.TabIndex = 1
        '
        'LabelOrganization
        '
        Me.LabelOrganization.AutoSize = True
        Me.LabelOrganization.Location = New System.Drawing.Point(12, 41)
        Me.LabelOrganization.Name = "LabelOrganization"
        Me.LabelOrganization.Size = New System.Drawing.Size(127, 13)
        Me.LabelOrganization.TabIndex = 2
        Me.LabelOrganization.Text = "Registered Organization:"
        '
        'TextBoxOrganization
        '
        Me.TextBoxOrganization.Location = New System.Drawing.Point(145, 38)
        Me.TextBoxOrganization.Name = "TextBoxOrganization"
        Me.TextBoxOrganization.Size = New System.Drawing.Size(180, 20)
        Me.TextBoxOrganization.TabIndex = 3
        '
        'ButtonChange
        '
        Me.ButtonChange.Location = New System.Drawing.Point(12, 70)
        Me.ButtonChange.Name = "ButtonChange"
        Me.ButtonChange.Size = New System.Drawing.Size(100, 30)
        Me.ButtonChange.TabIndex = 4
        Me.ButtonChange.Text = "Change"
        Me.ButtonChange.UseVisualStyleBackColor = True
        '
        'ButtonHelp
        '
        Me.ButtonHelp.Location = New System.Drawing.Point(118, 70)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(100, 30)
        Me.ButtonHelp.TabIndex = 5
        Me.ButtonHelp.Text = "Help"
        Me.ButtonHelp.UseVisualStyleBackColor = True
        '
        'ButtonAbout
        '
        Me.ButtonAbout.Location = New System.Drawing.Point(224, 70)
        Me.ButtonAbout.Name = "ButtonAbout"
        Me.ButtonAbout.Size = New System.Drawing.Size(100, 30)
        Me.ButtonAbout.TabIndex = 6
        Me.ButtonAbout.Text = "About"
        Me.ButtonAbout.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(337, 112)
        Me.Controls.Add(Me.LabelOwner)
        Me.Controls.Add(Me.TextBoxOwner)
        Me.Controls.Add(Me.LabelOrganization)
        Me.Controls.Add(Me.TextBoxOrganization)
        Me.Controls.Add(Me.ButtonChange)
        Me.Controls.Add(Me.ButtonHelp)
        Me.Controls.Add(Me.ButtonAbout)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.Text = "XP Registered Name Changer"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelOwner As System.Windows.Forms.Label
    Friend WithEvents TextBoxOwner As System.Windows.Forms.TextBox
    Friend WithEvents LabelOrganization As System.Windows.Forms.Label
    Friend WithEvents TextBoxOrganization As System.Windows.Forms.TextBox
    Friend WithEvents ButtonChange As System.Windows.Forms.Button
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
    Friend WithEvents ButtonAbout As System.Windows.Forms.Button
End Class

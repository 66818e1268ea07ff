<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SettingsForm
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.homepageTextBox = New System.Windows.Forms.TextBox()
        Me.saveButton = New System.Windows.Forms.Button()
        Me.cancelsettingsButton = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(44, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Home Page"
        '
        'homepageTextBox
        '
        Me.homepageTextBox.Location = New System.Drawing.Point(130, 16)
        Me.homepageTextBox.Name = "homepageTextBox"
        Me.homepageTextBox.Size = New System.Drawing.Size(326, 20)
        Me.homepageTextBox.TabIndex = 1
        '
        'saveButton
        '
        Me.saveButton.Location = New System.Drawing.Point(381, 231)
        Me.saveButton.Name = "saveButton"
        Me.saveButton.Size = New System.Drawing.Size(75, 23)
        Me.saveButton.TabIndex = 3
        Me.saveButton.Text = "Save"
        Me.saveButton.UseVisualStyleBackColor = True
        '
        'cancelsettingsButton
        '
        Me.cancelsettingsButton.Location = New System.Drawing.Point(300, 231)
        Me.cancelsettingsButton.Name = "cancelsettingsButton"
        Me.cancelsettingsButton.Size = New System.Drawing.Size(75, 23)
        Me.cancelsettingsButton.TabIndex = 4
        Me.cancelsettingsButton.Text = "Cancel"
        Me.cancelsettingsButton.UseVisualStyleBackColor = True
        '
        'SettingsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(468, 266)
        Me.Controls.Add(Me.cancelsettingsButton)
        Me.Controls.Add(Me.saveButton)
        Me.Controls.Add(Me.homepageTextBox)
        Me.Controls.Add(Me.Label1)
        Me.Name = "SettingsForm"
        Me.Text = "Titanium Settings"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents homepageTextBox As System.Windows.Forms.TextBox
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents cancelsettingsButton As System.Windows.Forms.Button
End Class

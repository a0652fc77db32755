<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LicenseAgreement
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
        Me.AgreementText = New System.Windows.Forms.Label
        Me.AgreeButton = New System.Windows.Forms.Button
        Me.DisagreeButton = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'AgreementText
        '
        Me.AgreementText.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.2!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AgreementText.Location = New System.Drawing.Point(24, 20)
        Me.AgreementText.Name = "AgreementText"
        Me.AgreementText.Size = New System.Drawing.Size(450, 200)
        Me.AgreementText.TabIndex = 0
        Me.AgreementText.Text = "This wizard gives estimates only. The reaction times and network loads that it computes rest on the values you enter and on assumptions about your modules and networks; they do not replace measuring and validating the installed safety system, and you stay responsible for the safety of your application." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click ""I Agree"" to accept these terms and use the wizard."
        '
        'AgreeButton
        '
        Me.AgreeButton.Location = New System.Drawing.Point(100, 240)
        Me.AgreeButton.Name = "AgreeButton"
        Me.AgreeButton.Size = New System.Drawing.Size(110, 23)
        Me.AgreeButton.TabIndex = 1
        Me.AgreeButton.Text = "I Agree"
        Me.AgreeButton.UseVisualStyleBackColor = True
        '
        'DisagreeButton
        '
        Me.DisagreeButton.Location = New System.Drawing.Point(280, 240)
        Me.DisagreeButton.Name = "DisagreeButton"
        Me.DisagreeButton.Size = New System.Drawing.Size(110, 23)
        Me.DisagreeButton.TabIndex = 2
        Me.DisagreeButton.Text = "I Do Not Agree"
        Me.DisagreeButton.UseVisualStyleBackColor = True
        '
        'LicenseAgreement
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(497, 280)
        Me.Controls.Add(Me.DisagreeButton)
        Me.Controls.Add(Me.AgreeButton)
        Me.Controls.Add(Me.AgreementText)
        Me.Name = "LicenseAgreement"
        Me.Text = "License Agreement"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents AgreementText As System.Windows.Forms.Label
    Friend WithEvents AgreeButton As System.Windows.Forms.Button
    Friend WithEvents DisagreeButton As System.Windows.Forms.Button
End Class

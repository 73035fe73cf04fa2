<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.ButtonLanguage = New System.Windows.Forms.Button()
        Me.ButtonAbout = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ButtonLanguage
        '
        Me.ButtonLanguage.Location = New System.Drawing.Point(12, 12)
        Me.ButtonLanguage.Name = "ButtonLanguage"
        Me.ButtonLanguage.Size = New System.Drawing.Size(75, 23)
        Me.ButtonLanguage.TabIndex = 0
        Me.ButtonLanguage.Text = "EN"
        Me.ButtonLanguage.UseVisualStyleBackColor = True
        '
        'ButtonAbout
        '
        Me.ButtonAbout.Location = New System.Drawing.Point(93, 12)
        Me.ButtonAbout.Name = "ButtonAbout"
        Me.ButtonAbout.Size = New System.Drawing.Size(75, 23)
        Me.ButtonAbout.TabIndex = 1
        Me.ButtonAbout.Text = "?"
        Me.ButtonAbout.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(424, 361)
        Me.Controls.Add(Me.ButtonAbout)
        Me.Controls.Add(Me.ButtonLanguage)
        Me.Name = "Form1"
        Me.Text = "Ninebot"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonLanguage As System.Windows.Forms.Button
    Friend WithEvents ButtonAbout As System.Windows.Forms.Button

End Class

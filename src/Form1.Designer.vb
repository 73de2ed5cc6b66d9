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
        Me.Check_For_Updates_Label = New System.Windows.Forms.Label()
        Me.Activate_PRO_Button = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Check_For_Updates_Label
        '
        Me.Check_For_Updates_Label.AutoSize = True
        Me.Check_For_Updates_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Check_For_Updates_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Check_For_Updates_Label.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Check_For_Updates_Label.Location = New System.Drawing.Point(13, 17)
        Me.Check_For_Updates_Label.Name = "Check_For_Updates_Label"
        Me.Check_For_Updates_Label.Size = New System.Drawing.Size(96, 13)
        Me.Check_For_Updates_Label.TabIndex = 1
        Me.Check_For_Updates_Label.Text = "Check For Updates"
        '
        'Activate_PRO_Button
        '
        Me.Activate_PRO_Button.Location = New System.Drawing.Point(13, 40)
        Me.Activate_PRO_Button.Name = "Activate_PRO_Button"
        Me.Activate_PRO_Button.Size = New System.Drawing.Size(120, 37)
        Me.Activate_PRO_Button.TabIndex = 2
        Me.Activate_PRO_Button.Text = "Activate PRO"
        Me.Activate_PRO_Button.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(300, 100)
        Me.Controls.Add(Me.Activate_PRO_Button)
        Me.Controls.Add(Me.Check_For_Updates_Label)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LanvaNex"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Check_For_Updates_Label As System.Windows.Forms.Label
    Friend WithEvents Activate_PRO_Button As System.Windows.Forms.Button
End Class

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ActivateWindow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ActivateWindow))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Activate_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Activate_OpenSite_Label = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Activate_Contact_Us_Label = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Productkeys_DalnoNex_Label = New System.Windows.Forms.Label()
        Me.Productkeys_Lifetime_Label = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(13, 40)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(307, 20)
        Me.TextBox1.TabIndex = 1
        '
        'Activate_Button
        '
        Me.Activate_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Activate_Button.ForeColor = System.Drawing.Color.White
        Me.Activate_Button.Location = New System.Drawing.Point(326, 31)
        Me.Activate_Button.Name = "Activate_Button"
        Me.Activate_Button.Size = New System.Drawing.Size(75, 37)
        Me.Activate_Button.TabIndex = 2
        Me.Activate_Button.Text = "Activate"
        Me.Activate_Button.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(13, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Enter your LanvaNex PRO product key."
        '
        'Activate_OpenSite_Label
        '
        Me.Activate_OpenSite_Label.AutoSize = True
        Me.Activate_OpenSite_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Activate_OpenSite_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Activate_OpenSite_Label.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Activate_OpenSite_Label.Location = New System.Drawing.Point(12, 129)
        Me.Activate_OpenSite_Label.Name = "Activate_OpenSite_Label"
        Me.Activate_OpenSite_Label.Size = New System.Drawing.Size(391, 13)
        Me.Activate_OpenSite_Label.TabIndex = 4
        Me.Activate_OpenSite_Label.Text = "You can purchase a product key for LanvaNex PRO on our website here."
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(13, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(388, 42)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "Internet connection is required to activate and use LanvaNex PRO. If you " &
    "have still not received your product key, please check your spam folder or"
        '
        'Activate_Contact_Us_Label
        '
        Me.Activate_Contact_Us_Label.AutoSize = True
        Me.Activate_Contact_Us_Label.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Activate_Contact_Us_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Activate_Contact_Us_Label.ForeColor = System.Drawing.SystemColors.Highlight
        Me.Activate_Contact_Us_Label.Location = New System.Drawing.Point(13, 103)
        Me.Activate_Contact_Us_Label.Name = "Activate_Contact_Us_Label"
        Me.Activate_Contact_Us_Label.Size = New System.Drawing.Size(95, 13)
        Me.Activate_Contact_Us_Label.TabIndex = 8
        Me.Activate_Contact_Us_Label.Text = "contact us for help"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(596, 17)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "430x190"
        '
        'Productkeys_DalnoNex_Label
        '
        Me.Productkeys_DalnoNex_Label.ForeColor = System.Drawing.SystemColors.Control
        Me.Productkeys_DalnoNex_Label.Location = New System.Drawing.Point(855, 158)
        Me.Productkeys_DalnoNex_Label.Name = "Productkeys_DalnoNex_Label"
        Me.Productkeys_DalnoNex_Label.Size = New System.Drawing.Size(47, 19)
        Me.Productkeys_DalnoNex_Label.TabIndex = 10
        Me.Productkeys_DalnoNex_Label.Text = resources.GetString("Productkeys_DalnoNex_Label.Text")
        Me.Productkeys_DalnoNex_Label.Visible = False
        '
        'Productkeys_Lifetime_Label
        '
        Me.Productkeys_Lifetime_Label.ForeColor = System.Drawing.SystemColors.Control
        Me.Productkeys_Lifetime_Label.Location = New System.Drawing.Point(648, 161)
        Me.Productkeys_Lifetime_Label.Name = "Productkeys_Lifetime_Label"
        Me.Productkeys_Lifetime_Label.Size = New System.Drawing.Size(47, 19)
        Me.Productkeys_Lifetime_Label.TabIndex = 11
        Me.Productkeys_Lifetime_Label.Text = resources.GetString("Productkeys_Lifetime_Label.Text")
        Me.Productkeys_Lifetime_Label.Visible = False
        '
        'ActivateWindow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.DarkGray
        Me.ClientSize = New System.Drawing.Size(414, 151)
        Me.Controls.Add(Me.Productkeys_Lifetime_Label)
        Me.Controls.Add(Me.Productkeys_DalnoNex_Label)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Activate_Contact_Us_Label)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Activate_OpenSite_Label)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Activate_Button)
        Me.Controls.Add(Me.TextBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ActivateWindow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LanvaNex Activate Window"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Activate_Button As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Activate_OpenSite_Label As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Activate_Contact_Us_Label As Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Productkeys_DalnoNex_Label As System.Windows.Forms.Label
    Friend WithEvents Productkeys_Lifetime_Label As System.Windows.Forms.Label
End Class

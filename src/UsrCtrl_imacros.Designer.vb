<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UsrCtrl_imacros
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.GroupBox_imacros_options = New System.Windows.Forms.GroupBox()
        Me.Button_delete_imacro_profile = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button_imacro_edit_profile = New System.Windows.Forms.Button()
        Me.ComboBox_list_imacros_profiles = New System.Windows.Forms.ComboBox()
        Me.Button_create_new_imacros_profile = New System.Windows.Forms.Button()
        Me.GroupBox_imacros_options.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox_imacros_options
        '
        Me.GroupBox_imacros_options.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox_imacros_options.Controls.Add(Me.Button_delete_imacro_profile)
        Me.GroupBox_imacros_options.Controls.Add(Me.Button2)
        Me.GroupBox_imacros_options.Controls.Add(Me.Button1)
        Me.GroupBox_imacros_options.Controls.Add(Me.Label5)
        Me.GroupBox_imacros_options.Controls.Add(Me.Button_imacro_edit_profile)
        Me.GroupBox_imacros_options.Controls.Add(Me.ComboBox_list_imacros_profiles)
        Me.GroupBox_imacros_options.Controls.Add(Me.Button_create_new_imacros_profile)
        Me.GroupBox_imacros_options.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox_imacros_options.Name = "GroupBox_imacros_options"
        Me.GroupBox_imacros_options.Size = New System.Drawing.Size(530, 57)
        Me.GroupBox_imacros_options.TabIndex = 26
        Me.GroupBox_imacros_options.TabStop = False
        Me.GroupBox_imacros_options.Visible = False
        '
        'Button_delete_imacro_profile
        '
        Me.Button_delete_imacro_profile.ImageKey = "cross108.png"
        Me.Button_delete_imacro_profile.Location = New System.Drawing.Point(475, 14)
        Me.Button_delete_imacro_profile.Name = "Button_delete_imacro_profile"
        Me.Button_delete_imacro_profile.Size = New System.Drawing.Size(33, 33)
        Me.Button_delete_imacro_profile.TabIndex = 28
        Me.Button_delete_imacro_profile.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.ImageIndex = 0
        Me.Button2.Location = New System.Drawing.Point(399, 14)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(31, 33)
        Me.Button2.TabIndex = 27
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.ImageIndex = 4
        Me.Button1.Location = New System.Drawing.Point(364, 14)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(29, 33)
        Me.Button1.TabIndex = 26
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(6, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 13)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "iMacros Optionen:"
        '
        'Button_imacro_edit_profile
        '
        Me.Button_imacro_edit_profile.ImageIndex = 3
        Me.Button_imacro_edit_profile.Location = New System.Drawing.Point(329, 14)
        Me.Button_imacro_edit_profile.Name = "Button_imacro_edit_profile"
        Me.Button_imacro_edit_profile.Size = New System.Drawing.Size(29, 33)
        Me.Button_imacro_edit_profile.TabIndex = 22
        Me.Button_imacro_edit_profile.UseVisualStyleBackColor = True
        '
        'ComboBox_list_imacros_profiles
        '
        Me.ComboBox_list_imacros_profiles.BackColor = System.Drawing.Color.DimGray
        Me.ComboBox_list_imacros_profiles.ForeColor = System.Drawing.Color.White
        Me.ComboBox_list_imacros_profiles.FormattingEnabled = True
        Me.ComboBox_list_imacros_profiles.Location = New System.Drawing.Point(117, 16)
        Me.ComboBox_list_imacros_profiles.Name = "ComboBox_list_imacros_profiles"
        Me.ComboBox_list_imacros_profiles.Size = New System.Drawing.Size(206, 21)
        Me.ComboBox_list_imacros_profiles.TabIndex = 23
        '
        'Button_create_new_imacros_profile
        '
        Me.Button_create_new_imacros_profile.ImageKey = "archive46.png"
        Me.Button_create_new_imacros_profile.Location = New System.Drawing.Point(436, 14)
        Me.Button_create_new_imacros_profile.Name = "Button_create_new_imacros_profile"
        Me.Button_create_new_imacros_profile.Size = New System.Drawing.Size(33, 33)
        Me.Button_create_new_imacros_profile.TabIndex = 24
        Me.Button_create_new_imacros_profile.UseVisualStyleBackColor = True
        '
        'UsrCtrl_imacros
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GroupBox_imacros_options)
        Me.Name = "UsrCtrl_imacros"
        Me.Size = New System.Drawing.Size(533, 60)
        Me.GroupBox_imacros_options.ResumeLayout(False)
        Me.GroupBox_imacros_options.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox_imacros_options As System.Windows.Forms.GroupBox
    Friend WithEvents Button_delete_imacro_profile As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button_imacro_edit_profile As System.Windows.Forms.Button
    Friend WithEvents ComboBox_list_imacros_profiles As System.Windows.Forms.ComboBox
    Friend WithEvents Button_create_new_imacros_profile As System.Windows.Forms.Button
End Class

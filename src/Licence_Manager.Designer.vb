<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Licence_Manager
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label_licence_key = New System.Windows.Forms.Label()
        Me.TextBox_licence_key = New System.Windows.Forms.TextBox()
        Me.Button_activate = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label_licence_key
        '
        Me.Label_licence_key.AutoSize = True
        Me.Label_licence_key.Location = New System.Drawing.Point(12, 15)
        Me.Label_licence_key.Name = "Label_licence_key"
        Me.Label_licence_key.Size = New System.Drawing.Size(90, 13)
        Me.Label_licence_key.TabIndex = 0
        Me.Label_licence_key.Text = "Lizenzschlüssel:"
        '
        'TextBox_licence_key
        '
        Me.TextBox_licence_key.Location = New System.Drawing.Point(108, 12)
        Me.TextBox_licence_key.Name = "TextBox_licence_key"
        Me.TextBox_licence_key.Size = New System.Drawing.Size(260, 20)
        Me.TextBox_licence_key.TabIndex = 1
        '
        'Button_activate
        '
        Me.Button_activate.Location = New System.Drawing.Point(268, 42)
        Me.Button_activate.Name = "Button_activate"
        Me.Button_activate.Size = New System.Drawing.Size(100, 25)
        Me.Button_activate.TabIndex = 2
        Me.Button_activate.Text = "Aktivieren"
        Me.Button_activate.UseVisualStyleBackColor = True
        '
        'Licence_Manager
        '
        Me.AcceptButton = Me.Button_activate
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(380, 79)
        Me.Controls.Add(Me.Label_licence_key)
        Me.Controls.Add(Me.TextBox_licence_key)
        Me.Controls.Add(Me.Button_activate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Licence_Manager"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lizenzschlüssel eingeben"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label_licence_key As System.Windows.Forms.Label
    Friend WithEvents TextBox_licence_key As System.Windows.Forms.TextBox
    Friend WithEvents Button_activate As System.Windows.Forms.Button
End Class

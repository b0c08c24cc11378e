<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UsrCtrl_xtra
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
        Me.BitdefenderButton1 = New BitdefenderButton()
        Me.SuspendLayout()
        '
        'BitdefenderButton1
        '
        Me.BitdefenderButton1.BackColor = System.Drawing.Color.Transparent
        Me.BitdefenderButton1.Location = New System.Drawing.Point(9, 12)
        Me.BitdefenderButton1.Name = "BitdefenderButton1"
        Me.BitdefenderButton1.Size = New System.Drawing.Size(76, 19)
        Me.BitdefenderButton1.TabIndex = 28
        Me.BitdefenderButton1.Text = "BitdefenderButton1"
        '
        'UsrCtrl_xtra
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BitdefenderButton1)
        Me.Name = "UsrCtrl_xtra"
        Me.Size = New System.Drawing.Size(572, 69)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BitdefenderButton1 As BitdefenderButton
End Class

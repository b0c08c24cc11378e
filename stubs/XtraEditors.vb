' Stand-in for the DevExpress editors, which no registry here serves: only what frm_settings
' uses, built on the Windows Forms controls.
Namespace DevExpress.XtraEditors

    ''' <summary>Properties object of an editor; the designer brackets it with BeginInit and EndInit.</summary>
    Public Class EditorProperties
        Implements System.ComponentModel.ISupportInitialize

        ''' <summary>
        ''' Empty here, so nothing is deferred between BeginInit and EndInit. DevExpress repository
        ''' items hold back change handling until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        Public ReadOnly Property Appearance As New LabelAppearance(Me)

        Public Class LabelAppearance
            Private ReadOnly owner As Label

            Public Sub New(ByVal owner As Label)
                Me.owner = owner
            End Sub

            Public Property ForeColor As Color
                Get
                    Return owner.ForeColor
                End Get
                Set(value As Color)
                    owner.ForeColor = value
                End Set
            End Property
        End Class
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public ReadOnly Property Properties As New CheckEditProperties(Me)

        ''' <summary>The checked state.</summary>
        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = CBool(value)
            End Set
        End Property

        Public Class CheckEditProperties
            Inherits EditorProperties
            Private ReadOnly owner As CheckBox

            Public Sub New(ByVal owner As CheckBox)
                Me.owner = owner
            End Sub

            Public Property Caption As String
                Get
                    Return owner.Text
                End Get
                Set(value As String)
                    owner.Text = value
                End Set
            End Property
        End Class
    End Class

    Public Class ComboBoxEdit
        Inherits ComboBox

        Public ReadOnly Property Properties As New ComboBoxProperties(Me)

        ''' <summary>The text in the box.</summary>
        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                ' Any value is turned into its string and put in Text, so the getter gives back a
                ' String. DevExpress's ComboBoxEdit keeps the assigned object in EditValue.
                Text = CStr(value)
            End Set
        End Property

        Public Class ComboBoxProperties
            Inherits EditorProperties

            Public ReadOnly Property Items As ObjectCollection
            Public ReadOnly Property Buttons As New List(Of Controls.EditorButton)

            Public Sub New(ByVal owner As ComboBox)
                Items = owner.Items
            End Sub
        End Class
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Combo
    End Enum

    ''' <summary>A button of an editor; the combo box draws its own drop-down button.</summary>
    Public Class EditorButton
        ''' <summary>
        ''' The kind is dropped here, while DevExpress's EditorButton keeps it in its Kind property.
        ''' </summary>
        Public Sub New(ByVal kind As ButtonPredefines)
        End Sub
    End Class

End Namespace

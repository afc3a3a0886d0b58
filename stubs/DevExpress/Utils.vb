' Stand-in for the DevExpress WinForms controls (Utils and LookAndFeel), written from the calls
' that WinAPIExcel's forms make and built on Windows Forms; it is not the maker's library.

Namespace DevExpress.Utils

    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipTitleItem)
    End Class

    Public Class ToolTipTitleItem
        Public Property Text As String
    End Class

    ''' <summary>A control's colours: each colour set is applied to the control at once.</summary>
    Public Class EditorAppearance
        Private ReadOnly owner As Control

        Public Sub New(owner As Control)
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

        Public Property BackColor As Color
            Get
                Return owner.BackColor
            End Get
            Set(value As Color)
                owner.BackColor = value
            End Set
        End Property

        Public ReadOnly Property Options As New AppearanceOptions()
    End Class

    Public Class AppearanceOptions
        Public Property UseForeColor As Boolean
        Public Property UseBackColor As Boolean
    End Class

End Namespace

Namespace DevExpress.LookAndFeel

    Public Class DefaultLookAndFeel
        Inherits Component

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public ReadOnly Property LookAndFeel As New LookAndFeelSettings()
    End Class

    Public Class LookAndFeelSettings
        Public Property SkinName As String
    End Class

End Namespace

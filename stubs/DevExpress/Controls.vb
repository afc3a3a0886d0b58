' Stand-in for the DevExpress WinForms controls (XtraEditors.Controls and .Repository), written
' from the calls that WinAPIExcel's forms make and built on Windows Forms; it is not the maker's
' library.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Controls

    Public Enum BorderStyles
        NoBorder
    End Enum

    Public Enum CheckStyles
        Diamond
    End Enum

    Public Enum CameraMenuItemVisibility
        Auto
    End Enum

    Public Enum ButtonPredefines
        Combo
    End Enum

    Public Class EditorButton
        Protected Sub New()
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        Public ReadOnly Property Kind As ButtonPredefines
    End Class

    Public Class RadioGroupItem
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Public ReadOnly Property Value As Object
        Public ReadOnly Property Description As String
    End Class

End Namespace

Namespace DevExpress.XtraEditors.Repository

    Public Class ClearButton
        Inherits EditorButton
    End Class

    Public Class SearchButton
        Inherits EditorButton
    End Class

    ''' <summary>An editor's settings: its appearance and border, set between BeginInit and EndInit.</summary>
    Public Class EditorProperties
        Implements ISupportInitialize

        Public Sub New(owner As Control)
            Appearance = New EditorAppearance(owner)
        End Sub

        Public ReadOnly Property Appearance As EditorAppearance
        ''' <summary>
        ''' Only stored: the control keeps the border Windows Forms gives it, whereas in DevExpress
        ''' NoBorder removes the editor's frame.
        ''' </summary>
        Public Property BorderStyle As BorderStyles

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ComboBoxProperties
        Inherits EditorProperties

        Public Sub New(owner As ComboBox)
            MyBase.New(owner)
            Items = New ComboBoxItems(owner)
        End Sub

        ''' <summary>
        ''' A plain list in this stub: buttons added here are never drawn or clicked, while
        ''' DevExpress shows each one inside the editor.
        ''' </summary>
        Public ReadOnly Property Buttons As New List(Of EditorButton)
        Public ReadOnly Property Items As ComboBoxItems
    End Class

    Public Class ComboBoxItems
        Private ReadOnly owner As ComboBox

        Friend Sub New(owner As ComboBox)
            Me.owner = owner
        End Sub

        Public Sub BeginUpdate()
            owner.BeginUpdate()
        End Sub

        Public Sub Add(item As Object)
            owner.Items.Add(item)
        End Sub

        Public Sub EndUpdate()
            owner.EndUpdate()
        End Sub
    End Class

    Public Class SearchControlProperties
        Inherits EditorProperties

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub

        Public ReadOnly Property Buttons As New List(Of EditorButton)
        Public Property Client As ListBoxControl
    End Class

    Public Class CheckEditProperties
        Inherits EditorProperties

        Private ReadOnly owner As Control

        Public Sub New(owner As Control)
            MyBase.New(owner)
            Me.owner = owner
        End Sub

        Public Property CheckStyle As CheckStyles

        Public Property Caption As String
            Get
                Return owner.Text
            End Get
            Set(value As String)
                owner.Text = value
            End Set
        End Property
    End Class

    Public Class RadioGroupProperties
        Inherits EditorProperties

        Public Sub New(owner As RadioGroup)
            MyBase.New(owner)
            Items = New RadioGroupItems(owner)
        End Sub

        Public Property Columns As Integer
        Public ReadOnly Property Items As RadioGroupItems
    End Class

    Public Class RadioGroupItems
        Private ReadOnly owner As RadioGroup

        Friend Sub New(owner As RadioGroup)
            Me.owner = owner
        End Sub

        Public Sub AddRange(items As RadioGroupItem())
            owner.AddButtons(items)
        End Sub
    End Class

    Public Class PictureEditProperties
        Inherits EditorProperties

        Public Sub New(owner As Control)
            MyBase.New(owner)
        End Sub

        ''' <summary>
        ''' Only stored: this stub gives the picture no context menu, whereas DevExpress uses this
        ''' setting to decide whether its menu offers taking a picture from a camera.
        ''' </summary>
        Public Property ShowCameraMenuItem As CameraMenuItemVisibility
    End Class

End Namespace

' Stand-in for the DevExpress WinForms controls (XtraEditors), written from the calls that
' WinAPIExcel's forms make and built on Windows Forms; it is not the maker's library.
Imports System.Text.RegularExpressions
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum FormBorderEffect
        Shadow
    End Enum

    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize

        Public Sub New()
            Appearance = New EditorAppearance(Me)
            Items = New ListBoxItems(Me)
        End Sub

        Public ReadOnly Property Appearance As EditorAppearance
        Public Shadows ReadOnly Property Items As ListBoxItems

        ''' <summary>The shown text of the item at the index.</summary>
        Public Overloads Function GetItemText(index As Integer) As String
            Return GetItemText(MyBase.Items(index))
        End Function

        ''' <summary>Shows only the bound rows whose shown text begins with the prefix; "" shows all.</summary>
        Friend Sub ShowStartingWith(prefix As String)
            Dim source = TryCast(DataSource, IListSource)
            Dim view = If(source Is Nothing, Nothing, TryCast(source.GetList(), DataView))
            If view Is Nothing Then Return
            ' In a LIKE pattern *, %, [ and ] stand for themselves only in brackets.
            Dim pattern = Regex.Replace(prefix, "[*%\[\]]", "[$0]").Replace("'", "''")
            view.RowFilter = If(prefix = String.Empty, String.Empty, String.Format("[{0}] LIKE '{1}*'", DisplayMember, pattern))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ListBoxItems
        Private ReadOnly owner As ListBox

        Friend Sub New(owner As ListBox)
            Me.owner = owner
        End Sub

        ''' <summary>Empties the list, a bound one too: it is unbound first.</summary>
        Public Sub Clear()
            owner.DataSource = Nothing
            owner.Items.Clear()
        End Sub
    End Class

    ''' <summary>A choice from a fixed list; Text is the chosen item.</summary>
    Public Class ComboBoxEdit
        Inherits ComboBox

        Public Sub New()
            ' Only listed items can be chosen here, while the DevExpress ComboBoxEdit lets the
            ' user type any text by default.
            DropDownStyle = ComboBoxStyle.DropDownList
            Properties = New ComboBoxProperties(Me)
        End Sub

        Public ReadOnly Property Properties As ComboBoxProperties
        Public Property MenuManager As IComponent

        Public Property EditValue As Object
            Get
                ' Gives the shown text rather than the chosen item object, which is what
                ' DevExpress returns as EditValue.
                Return Text
            End Get
            Set(value As Object)
                Text = CStr(value)
            End Set
        End Property

        ''' <summary>Leaves no selection and an empty text.</summary>
        Public Sub Reset()
            SelectedIndex = -1
            Text = String.Empty
        End Sub
    End Class

    ''' <summary>
    ''' A search box: typing filters its client's list to the names that begin with the text, and
    ''' each search raises SelectedIndexChanged.
    ''' </summary>
    Public Class SearchControl
        Inherits TextBox

        Public Sub New()
            Properties = New SearchControlProperties(Me)
        End Sub

        Public ReadOnly Property Properties As SearchControlProperties
        Public Property MenuManager As IComponent

        Public Event SelectedIndexChanged As EventHandler

        Public Property Client As ListBoxControl
            Get
                Return Properties.Client
            End Get
            Set(value As ListBoxControl)
                Properties.Client = value
            End Set
        End Property

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = CStr(value)
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If Client IsNot Nothing Then Client.ShowStartingWith(Text)
            RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class CheckEdit
        Inherits CheckBox

        Public Sub New()
            Properties = New CheckEditProperties(Me)
        End Sub

        Public ReadOnly Property Properties As CheckEditProperties
        Public Property MenuManager As IComponent

        Public Property EditValue As Object
            Get
                Return Checked
            End Get
            Set(value As Object)
                Checked = CBool(value)
            End Set
        End Property
    End Class

    ''' <summary>Its items as radio buttons in Properties.Columns columns, the first one chosen.</summary>
    Public Class RadioGroup
        Inherits Panel

        Public Sub New()
            Properties = New RadioGroupProperties(Me)
        End Sub

        Public ReadOnly Property Properties As RadioGroupProperties
        Public Property MenuManager As IComponent

        Public Event SelectedIndexChanged As EventHandler

        Public Property SelectedIndex As Integer
            Get
                Return Controls.Cast(Of RadioButton)().ToList().FindIndex(Function(button) button.Checked)
            End Get
            Set(value As Integer)
                For index = 0 To Controls.Count - 1
                    CType(Controls(index), RadioButton).Checked = (index = value)
                Next
            End Set
        End Property

        Friend Sub AddButtons(items As IEnumerable(Of RadioGroupItem))
            For Each item In items
                ' The first button added starts checked, so SelectedIndex is 0 at once; a
                ' DevExpress RadioGroup with no EditValue set has no item selected.
                Dim button As New RadioButton() With {.Text = item.Description, .Checked = (Controls.Count = 0)}
                AddHandler button.CheckedChanged, Sub()
                                                      If button.Checked Then RaiseEvent SelectedIndexChanged(Me, EventArgs.Empty)
                                                  End Sub
                Controls.Add(button)
            Next
        End Sub

        Protected Overrides Sub OnLayout(e As LayoutEventArgs)
            MyBase.OnLayout(e)
            If Controls.Count = 0 Then Return
            Dim columns = Math.Max(1, Properties.Columns)
            Dim rows = (Controls.Count + columns - 1) \ columns
            For index = 0 To Controls.Count - 1
                Controls(index).SetBounds((index Mod columns) * Width \ columns, (index \ columns) * Height \ rows,
                                          Width \ columns, Height \ rows)
            Next
        End Sub
    End Class

    Public Class LabelControl
        Inherits Label

        Public Sub New()
            AutoSize = True
            Appearance = New EditorAppearance(Me)
        End Sub

        Public ReadOnly Property Appearance As EditorAppearance
    End Class

    Public Class SimpleButton
        Inherits Button

        Private Shared ReadOnly tips As New System.Windows.Forms.ToolTip()

        Public Property ToolTip As String
            Get
                Return tips.GetToolTip(Me)
            End Get
            Set(value As String)
                tips.SetToolTip(Me, value)
            End Set
        End Property
    End Class

    ''' <summary>A captioned frame (Text) around its controls.</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        Public Property BorderStyle As BorderStyles

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Shows its EditValue as a link.</summary>
    Public Class HyperLinkEdit
        Inherits LinkLabel

        ''' <summary>
        ''' Clicking the link does nothing in this stub, whereas the DevExpress HyperLinkEdit opens
        ''' its EditValue as a link when clicked.
        ''' </summary>
        Public Sub New()
            Properties = New EditorProperties(Me)
        End Sub

        Public ReadOnly Property Properties As EditorProperties
        Public Property MenuManager As IComponent

        Public Property EditValue As Object
            Get
                Return Text
            End Get
            Set(value As Object)
                Text = CStr(value)
            End Set
        End Property
    End Class

    ''' <summary>Shows its EditValue, an image.</summary>
    Public Class PictureEdit
        Inherits PictureBox

        Public Sub New()
            Properties = New PictureEditProperties(Me)
        End Sub

        Public ReadOnly Property Properties As PictureEditProperties

        Public Property EditValue As Object
            Get
                Return Image
            End Get
            Set(value As Object)
                ' Only an Image is accepted and other values throw InvalidCastException, while the
                ' DevExpress PictureEdit also takes image bytes as EditValue.
                Image = CType(value, Image)
            End Set
        End Property
    End Class

End Namespace

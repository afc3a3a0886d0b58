' Stand-in for the DevExpress WinForms controls (XtraBars), written from the calls that
' WinAPIExcel's forms make and built on Windows Forms; it is not the maker's library.

Namespace DevExpress.XtraBars

    Public Class BarItem
        Public Property Caption As String
        Public Property Description As String
        Public Property Glyph As Image
        Public Property LargeGlyph As Image
        Public Property Id As Integer
        Public Property Name As String
        Public Property SuperTip As DevExpress.Utils.SuperToolTip

        Public Event ItemClick(sender As Object, e As ItemClickEventArgs)

        Friend Sub OnItemClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs())
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>Holds the designer's settings of a bar manager; the ribbon shows the items.</summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property AllowCustomization As Boolean
        Public Property AllowMoveBarOnToolbar As Boolean
        Public Property AllowQuickCustomization As Boolean
        Public Property AllowShowToolbarsPopup As Boolean
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public Property Form As Control
        Public ReadOnly Property Items As New List(Of BarItem)
        Public Property MaxItemId As Integer

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class BarDockControl
        Inherits Control
    End Class

    Public Class FormAssistant
        Inherits Component
    End Class

End Namespace

' Stand-in for the DevExpress WinForms controls (XtraBars.Ribbon), written from the calls that
' WinAPIExcel's forms make and built on Windows Forms; it is not the maker's library.

Namespace DevExpress.XtraBars.Ribbon

    Public Class RibbonForm
        Inherits Form

        Public Property Ribbon As RibbonControl
        Public Property StatusBar As RibbonStatusBar
        Public Property FormBorderEffect As DevExpress.XtraEditors.FormBorderEffect
    End Class

    ''' <summary>
    ''' Shows, at its place and size, a button for each item that a group of its pages links: the
    ''' item's caption under its image, its super tip as tooltip. A click raises the item's ItemClick.
    ''' </summary>
    Public Class RibbonControl
        Inherits FlowLayoutPanel
        Implements ISupportInitialize

        Private ReadOnly tips As New ToolTip()

        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem()
        Public ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property Pages As New List(Of RibbonPage)
        Public Property MaxItemId As Integer
        Public Property StatusBar As RibbonStatusBar

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ' The designer links the items to their groups before it ends the initialization.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each page In Pages
                For Each group In page.Groups
                    For Each item In group.ItemLinks
                        Dim button As New Button() With {.Text = item.Caption, .Image = If(item.LargeGlyph, item.Glyph),
                            .TextImageRelation = TextImageRelation.ImageAboveText, .AutoSize = True, .MinimumSize = New Size(64, 72)}
                        AddHandler button.Click, Sub() item.OnItemClick()
                        If item.SuperTip IsNot Nothing Then
                            tips.SetToolTip(button, String.Join(vbNewLine, item.SuperTip.Items.Select(Function(title) title.Text)))
                        End If
                        Controls.Add(button)
                    Next
                Next
            Next
        End Sub
    End Class

    Public Class RibbonPage
        Public ReadOnly Property Groups As New List(Of RibbonPageGroup)
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class RibbonPageGroup
        Public ReadOnly Property ItemLinks As New List(Of BarItem)
        Public Property Name As String
        Public Property Text As String
    End Class

    Public Class RibbonStatusBar
        Inherits Control

        Public Property Ribbon As RibbonControl
    End Class

End Namespace

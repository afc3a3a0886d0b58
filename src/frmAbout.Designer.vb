<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAbout
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SimpleButtonOK = New DevExpress.XtraEditors.SimpleButton()
        Me.HyperLinkEditWwwcalvodexse = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.lcCopyright = New DevExpress.XtraEditors.LabelControl()
        Me.lcName = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl = New DevExpress.XtraEditors.GroupControl()
        Me.PictureEdit = New DevExpress.XtraEditors.PictureEdit()
        CType(Me.HyperLinkEditWwwcalvodexse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl.SuspendLayout()
        CType(Me.PictureEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SimpleButtonOK
        '
        Me.SimpleButtonOK.Location = New System.Drawing.Point(144, 158)
        Me.SimpleButtonOK.Name = "SimpleButtonOK"
        Me.SimpleButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.SimpleButtonOK.TabIndex = 0
        Me.SimpleButtonOK.Text = "&OK"
        '
        'HyperLinkEditWwwcalvodexse
        '
        Me.HyperLinkEditWwwcalvodexse.EditValue = "www.vendor.example"
        Me.HyperLinkEditWwwcalvodexse.Location = New System.Drawing.Point(13, 163)
        Me.HyperLinkEditWwwcalvodexse.Name = "HyperLinkEditWwwcalvodexse"
        Me.HyperLinkEditWwwcalvodexse.Properties.Appearance.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.HyperLinkEditWwwcalvodexse.Properties.Appearance.Options.UseBackColor = True
        Me.HyperLinkEditWwwcalvodexse.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEditWwwcalvodexse.Size = New System.Drawing.Size(97, 18)
        Me.HyperLinkEditWwwcalvodexse.TabIndex = 24
        '
        'lcCopyright
        '
        Me.lcCopyright.Appearance.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lcCopyright.Location = New System.Drawing.Point(15, 42)
        Me.lcCopyright.Name = "lcCopyright"
        Me.lcCopyright.Size = New System.Drawing.Size(0, 13)
        Me.lcCopyright.TabIndex = 25
        '
        'lcName
        '
        Me.lcName.Appearance.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.lcName.Location = New System.Drawing.Point(15, 16)
        Me.lcName.Name = "lcName"
        Me.lcName.Size = New System.Drawing.Size(0, 13)
        Me.lcName.TabIndex = 27
        '
        'GroupControl
        '
        Me.GroupControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl.Controls.Add(Me.lcCopyright)
        Me.GroupControl.Controls.Add(Me.lcName)
        Me.GroupControl.Location = New System.Drawing.Point(13, 81)
        Me.GroupControl.Name = "GroupControl"
        Me.GroupControl.Size = New System.Drawing.Size(206, 61)
        Me.GroupControl.TabIndex = 28
        '
        'PictureEdit
        '
        Me.PictureEdit.EditValue = Global.WinAPIExcel.My.Resources.Resources.gantt_charts_list
        Me.PictureEdit.Location = New System.Drawing.Point(68, 15)
        Me.PictureEdit.Name = "PictureEdit"
        Me.PictureEdit.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit.Properties.ShowCameraMenuItem = DevExpress.XtraEditors.Controls.CameraMenuItemVisibility.Auto
        Me.PictureEdit.Size = New System.Drawing.Size(86, 74)
        Me.PictureEdit.TabIndex = 26
        '
        'frmAbout
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(239, 202)
        Me.Controls.Add(Me.GroupControl)
        Me.Controls.Add(Me.PictureEdit)
        Me.Controls.Add(Me.HyperLinkEditWwwcalvodexse)
        Me.Controls.Add(Me.SimpleButtonOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmAbout"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About WinAPI for MS Excel"
        CType(Me.HyperLinkEditWwwcalvodexse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl.ResumeLayout(False)
        Me.GroupControl.PerformLayout()
        CType(Me.PictureEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SimpleButtonOK As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents HyperLinkEditWwwcalvodexse As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents lcCopyright As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureEdit As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents lcName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl As DevExpress.XtraEditors.GroupControl
End Class

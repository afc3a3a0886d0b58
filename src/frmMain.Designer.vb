<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.FormAssistant = New DevExpress.XtraBars.FormAssistant()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.bbHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem8 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem9 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem10 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem6 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem11 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem12 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem13 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem14 = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.lbAPIViewer = New DevExpress.XtraEditors.ListBoxControl()
        Me.lcPreview = New DevExpress.XtraEditors.LabelControl()
        Me.lcSelected = New DevExpress.XtraEditors.LabelControl()
        Me.lcAvailable = New DevExpress.XtraEditors.LabelControl()
        Me.lcSearch = New DevExpress.XtraEditors.LabelControl()
        Me.sbAdd = New DevExpress.XtraEditors.SimpleButton()
        Me.sbRemove = New DevExpress.XtraEditors.SimpleButton()
        Me.sbClearList = New DevExpress.XtraEditors.SimpleButton()
        Me.sbCopy = New DevExpress.XtraEditors.SimpleButton()
        Me.cbType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lcAPIType = New DevExpress.XtraEditors.LabelControl()
        Me.cbProc = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lcProcedure = New DevExpress.XtraEditors.LabelControl()
        Me.cbPlatform = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lcPlatform = New DevExpress.XtraEditors.LabelControl()
        Me.scAPI = New DevExpress.XtraEditors.SearchControl()
        Me.GroupControlDeclareScope = New DevExpress.XtraEditors.GroupControl()
        Me.rgDeclare = New DevExpress.XtraEditors.RadioGroup()
        Me.gcConditions = New DevExpress.XtraEditors.GroupControl()
        Me.ceElse = New DevExpress.XtraEditors.CheckEdit()
        Me.ceVBA7 = New DevExpress.XtraEditors.CheckEdit()
        Me.ceNoConditions = New DevExpress.XtraEditors.CheckEdit()
        Me.ceWin64 = New DevExpress.XtraEditors.CheckEdit()
        Me.pAPI = New System.Windows.Forms.Panel()
        Me.sbPreview = New DevExpress.XtraEditors.SimpleButton()
        Me.DGView = New System.Windows.Forms.DataGridView()
        Me.Col1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Preview = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Col7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.col8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.rtPreview = New System.Windows.Forms.RichTextBox()
        Me.HyperLinkEditWwwcalvodexse = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.sbClose = New DevExpress.XtraEditors.SimpleButton()
        Me.BarManager = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem2 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem3 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem4 = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem5 = New DevExpress.XtraBars.BarButtonItem()
        Me.ErrorProvider = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.rtHidden = New System.Windows.Forms.RichTextBox()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lbAPIViewer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbProc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cbPlatform.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.scAPI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControlDeclareScope, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlDeclareScope.SuspendLayout()
        CType(Me.rgDeclare.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gcConditions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gcConditions.SuspendLayout()
        CType(Me.ceElse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceVBA7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceNoConditions.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ceWin64.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pAPI.SuspendLayout()
        CType(Me.DGView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HyperLinkEditWwwcalvodexse.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2016 Colorful"
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.bbHelp, Me.BarButtonItem8, Me.BarButtonItem9, Me.BarButtonItem10, Me.BarButtonItem6, Me.BarButtonItem11, Me.BarButtonItem12, Me.BarButtonItem13, Me.BarButtonItem14})
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 11
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.Size = New System.Drawing.Size(987, 146)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'bbHelp
        '
        Me.bbHelp.Caption = "Help"
        Me.bbHelp.Glyph = CType(resources.GetObject("bbHelp.Glyph"), System.Drawing.Image)
        Me.bbHelp.Id = 2
        Me.bbHelp.LargeGlyph = CType(resources.GetObject("bbHelp.LargeGlyph"), System.Drawing.Image)
        Me.bbHelp.Name = "bbHelp"
        '
        'BarButtonItem8
        '
        Me.BarButtonItem8.Caption = "About"
        Me.BarButtonItem8.Glyph = CType(resources.GetObject("BarButtonItem8.Glyph"), System.Drawing.Image)
        Me.BarButtonItem8.Id = 3
        Me.BarButtonItem8.LargeGlyph = CType(resources.GetObject("BarButtonItem8.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem8.Name = "BarButtonItem8"
        '
        'BarButtonItem9
        '
        Me.BarButtonItem9.Caption = "Exit"
        Me.BarButtonItem9.Glyph = CType(resources.GetObject("BarButtonItem9.Glyph"), System.Drawing.Image)
        Me.BarButtonItem9.Id = 4
        Me.BarButtonItem9.LargeGlyph = CType(resources.GetObject("BarButtonItem9.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem9.Name = "BarButtonItem9"
        '
        'BarButtonItem10
        '
        Me.BarButtonItem10.Caption = "More API Info"
        Me.BarButtonItem10.Glyph = CType(resources.GetObject("BarButtonItem10.Glyph"), System.Drawing.Image)
        Me.BarButtonItem10.Id = 5
        Me.BarButtonItem10.LargeGlyph = CType(resources.GetObject("BarButtonItem10.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem10.Name = "BarButtonItem10"
        '
        'BarButtonItem6
        '
        Me.BarButtonItem6.Caption = "WinAPI 32"
        Me.BarButtonItem6.Description = "WinAPI 32 Programmer's Reference"
        Me.BarButtonItem6.Glyph = CType(resources.GetObject("BarButtonItem6.Glyph"), System.Drawing.Image)
        Me.BarButtonItem6.Id = 6
        Me.BarButtonItem6.LargeGlyph = CType(resources.GetObject("BarButtonItem6.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem6.Name = "BarButtonItem6"
        ToolTipTitleItem1.Text = "WinAPI 32 Programmer's Reference"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        Me.BarButtonItem6.SuperTip = SuperToolTip1
        '
        'BarButtonItem11
        '
        Me.BarButtonItem11.Caption = "Windows API Index"
        Me.BarButtonItem11.Id = 7
        Me.BarButtonItem11.LargeGlyph = Global.WinAPIExcel.My.Resources.Resources.EmoticonsHDcom
        Me.BarButtonItem11.Name = "BarButtonItem11"
        ToolTipTitleItem2.Text = "Open Windows API Index startpage."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        Me.BarButtonItem11.SuperTip = SuperToolTip2
        '
        'BarButtonItem12
        '
        Me.BarButtonItem12.Caption = "Windows API Resources"
        Me.BarButtonItem12.Glyph = CType(resources.GetObject("BarButtonItem12.Glyph"), System.Drawing.Image)
        Me.BarButtonItem12.Id = 8
        Me.BarButtonItem12.LargeGlyph = CType(resources.GetObject("BarButtonItem12.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem12.Name = "BarButtonItem12"
        ToolTipTitleItem3.Text = "VBNet: Visual Basic Developers Resources."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        Me.BarButtonItem12.SuperTip = SuperToolTip3
        '
        'BarButtonItem13
        '
        Me.BarButtonItem13.Caption = "64-bits Support"
        Me.BarButtonItem13.Glyph = CType(resources.GetObject("BarButtonItem13.Glyph"), System.Drawing.Image)
        Me.BarButtonItem13.Id = 9
        Me.BarButtonItem13.LargeGlyph = Global.WinAPIExcel.My.Resources.Resources.container_properties
        Me.BarButtonItem13.Name = "BarButtonItem13"
        ToolTipTitleItem4.Text = "Add x64 Windows APIs to existing 32-bit solutions in MS Excel."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        Me.BarButtonItem13.SuperTip = SuperToolTip4
        '
        'BarButtonItem14
        '
        Me.BarButtonItem14.Caption = "Office 2010 && API"
        Me.BarButtonItem14.Glyph = CType(resources.GetObject("BarButtonItem14.Glyph"), System.Drawing.Image)
        Me.BarButtonItem14.Id = 10
        Me.BarButtonItem14.LargeGlyph = CType(resources.GetObject("BarButtonItem14.LargeGlyph"), System.Drawing.Image)
        Me.BarButtonItem14.Name = "BarButtonItem14"
        ToolTipTitleItem5.Text = "More detailed information about Windows API and Office 2010."
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        Me.BarButtonItem14.SuperTip = SuperToolTip5
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem8)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem14)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem11)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem12)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem10)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.bbHelp)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem6)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.BarButtonItem9)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Tools"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 594)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(987, 21)
        '
        'lbAPIViewer
        '
        Me.lbAPIViewer.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbAPIViewer.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lbAPIViewer.Appearance.Options.UseForeColor = True
        Me.lbAPIViewer.Location = New System.Drawing.Point(10, 144)
        Me.lbAPIViewer.Name = "lbAPIViewer"
        Me.lbAPIViewer.Size = New System.Drawing.Size(312, 253)
        Me.lbAPIViewer.TabIndex = 3
        '
        'lcPreview
        '
        Me.lcPreview.Location = New System.Drawing.Point(328, 129)
        Me.lcPreview.Name = "lcPreview"
        Me.lcPreview.Size = New System.Drawing.Size(42, 13)
        Me.lcPreview.TabIndex = 5
        Me.lcPreview.Text = "Preview:"
        '
        'lcSelected
        '
        Me.lcSelected.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lcSelected.Location = New System.Drawing.Point(663, 129)
        Me.lcSelected.Name = "lcSelected"
        Me.lcSelected.Size = New System.Drawing.Size(70, 13)
        Me.lcSelected.TabIndex = 6
        Me.lcSelected.Text = "Selected APIs:"
        '
        'lcAvailable
        '
        Me.lcAvailable.Location = New System.Drawing.Point(11, 129)
        Me.lcAvailable.Name = "lcAvailable"
        Me.lcAvailable.Size = New System.Drawing.Size(72, 13)
        Me.lcAvailable.TabIndex = 7
        Me.lcAvailable.Text = "Available APIs:"
        '
        'lcSearch
        '
        Me.lcSearch.Location = New System.Drawing.Point(12, 81)
        Me.lcSearch.Name = "lcSearch"
        Me.lcSearch.Size = New System.Drawing.Size(177, 13)
        Me.lcSearch.TabIndex = 8
        Me.lcSearch.Text = "Enter the first characters of the API:"
        '
        'sbAdd
        '
        Me.sbAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.sbAdd.Location = New System.Drawing.Point(255, 403)
        Me.sbAdd.Name = "sbAdd"
        Me.sbAdd.Size = New System.Drawing.Size(67, 22)
        Me.sbAdd.TabIndex = 6
        Me.sbAdd.Text = "&Add"
        Me.sbAdd.ToolTip = "Add the API to the selected list of APIs."
        '
        'sbRemove
        '
        Me.sbRemove.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sbRemove.Location = New System.Drawing.Point(663, 403)
        Me.sbRemove.Name = "sbRemove"
        Me.sbRemove.Size = New System.Drawing.Size(55, 22)
        Me.sbRemove.TabIndex = 7
        Me.sbRemove.Text = "R&emove"
        Me.sbRemove.ToolTip = "Remove individual APIs."
        '
        'sbClearList
        '
        Me.sbClearList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sbClearList.Location = New System.Drawing.Point(724, 403)
        Me.sbClearList.Name = "sbClearList"
        Me.sbClearList.Size = New System.Drawing.Size(55, 22)
        Me.sbClearList.TabIndex = 8
        Me.sbClearList.Text = "Clear &List"
        Me.sbClearList.ToolTip = "Delete all selected APIs."
        '
        'sbCopy
        '
        Me.sbCopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sbCopy.Location = New System.Drawing.Point(846, 403)
        Me.sbCopy.Name = "sbCopy"
        Me.sbCopy.Size = New System.Drawing.Size(55, 22)
        Me.sbCopy.TabIndex = 10
        Me.sbCopy.Text = "&Export"
        Me.sbCopy.ToolTip = "Export to MS Excel."
        '
        'cbType
        '
        Me.cbType.EditValue = ""
        Me.cbType.Location = New System.Drawing.Point(118, 43)
        Me.cbType.MenuManager = Me.RibbonControl1
        Me.cbType.Name = "cbType"
        Me.cbType.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbType.Properties.Appearance.Options.UseForeColor = True
        Me.cbType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbType.Size = New System.Drawing.Size(99, 20)
        Me.cbType.TabIndex = 1
        '
        'lcAPIType
        '
        Me.lcAPIType.Location = New System.Drawing.Point(118, 26)
        Me.lcAPIType.Name = "lcAPIType"
        Me.lcAPIType.Size = New System.Drawing.Size(48, 13)
        Me.lcAPIType.TabIndex = 15
        Me.lcAPIType.Text = "API Type:"
        '
        'cbProc
        '
        Me.cbProc.EditValue = ""
        Me.cbProc.Location = New System.Drawing.Point(223, 43)
        Me.cbProc.MenuManager = Me.RibbonControl1
        Me.cbProc.Name = "cbProc"
        Me.cbProc.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbProc.Properties.Appearance.Options.UseForeColor = True
        Me.cbProc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbProc.Size = New System.Drawing.Size(112, 20)
        Me.cbProc.TabIndex = 2
        '
        'lcProcedure
        '
        Me.lcProcedure.Location = New System.Drawing.Point(221, 26)
        Me.lcProcedure.Name = "lcProcedure"
        Me.lcProcedure.Size = New System.Drawing.Size(93, 13)
        Me.lcProcedure.TabIndex = 17
        Me.lcProcedure.Text = "Type of Procedure:"
        '
        'cbPlatform
        '
        Me.cbPlatform.EditValue = ""
        Me.cbPlatform.Location = New System.Drawing.Point(13, 43)
        Me.cbPlatform.MenuManager = Me.RibbonControl1
        Me.cbPlatform.Name = "cbPlatform"
        Me.cbPlatform.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cbPlatform.Properties.Appearance.Options.UseForeColor = True
        Me.cbPlatform.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cbPlatform.Size = New System.Drawing.Size(99, 20)
        Me.cbPlatform.TabIndex = 0
        '
        'lcPlatform
        '
        Me.lcPlatform.Location = New System.Drawing.Point(13, 26)
        Me.lcPlatform.Name = "lcPlatform"
        Me.lcPlatform.Size = New System.Drawing.Size(44, 13)
        Me.lcPlatform.TabIndex = 19
        Me.lcPlatform.Text = "Platform:"
        '
        'scAPI
        '
        Me.scAPI.Client = Me.lbAPIViewer
        Me.scAPI.EditValue = ""
        Me.scAPI.Location = New System.Drawing.Point(11, 100)
        Me.scAPI.MenuManager = Me.RibbonControl1
        Me.scAPI.Name = "scAPI"
        Me.scAPI.Properties.Appearance.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.scAPI.Properties.Appearance.Options.UseForeColor = True
        Me.scAPI.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Repository.ClearButton(), New DevExpress.XtraEditors.Repository.SearchButton()})
        Me.scAPI.Properties.Client = Me.lbAPIViewer
        Me.scAPI.Size = New System.Drawing.Size(178, 20)
        Me.scAPI.TabIndex = 22
        '
        'GroupControlDeclareScope
        '
        Me.GroupControlDeclareScope.Controls.Add(Me.rgDeclare)
        Me.GroupControlDeclareScope.Location = New System.Drawing.Point(341, 17)
        Me.GroupControlDeclareScope.Name = "GroupControlDeclareScope"
        Me.GroupControlDeclareScope.Size = New System.Drawing.Size(150, 46)
        Me.GroupControlDeclareScope.TabIndex = 21
        Me.GroupControlDeclareScope.Text = "Declare Scope:"
        '
        'rgDeclare
        '
        Me.rgDeclare.Location = New System.Drawing.Point(5, 18)
        Me.rgDeclare.MenuManager = Me.RibbonControl1
        Me.rgDeclare.Name = "rgDeclare"
        Me.rgDeclare.Properties.Appearance.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.rgDeclare.Properties.Appearance.Options.UseBackColor = True
        Me.rgDeclare.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.rgDeclare.Properties.Columns = 2
        Me.rgDeclare.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "P&ublic"), New DevExpress.XtraEditors.Controls.RadioGroupItem(Nothing, "Privat&e")})
        Me.rgDeclare.Size = New System.Drawing.Size(138, 21)
        Me.rgDeclare.TabIndex = 0
        '
        'gcConditions
        '
        Me.gcConditions.Controls.Add(Me.ceElse)
        Me.gcConditions.Controls.Add(Me.ceVBA7)
        Me.gcConditions.Controls.Add(Me.ceNoConditions)
        Me.gcConditions.Controls.Add(Me.ceWin64)
        Me.gcConditions.Location = New System.Drawing.Point(497, 17)
        Me.gcConditions.Name = "gcConditions"
        Me.gcConditions.Size = New System.Drawing.Size(266, 46)
        Me.gcConditions.TabIndex = 21
        Me.gcConditions.Text = "Condition(s):"
        '
        'ceElse
        '
        Me.ceElse.Location = New System.Drawing.Point(159, 19)
        Me.ceElse.MenuManager = Me.RibbonControl1
        Me.ceElse.Name = "ceElse"
        Me.ceElse.Properties.Caption = "&Else"
        Me.ceElse.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Diamond
        Me.ceElse.Size = New System.Drawing.Size(44, 22)
        Me.ceElse.TabIndex = 2
        '
        'ceVBA7
        '
        Me.ceVBA7.Location = New System.Drawing.Point(209, 19)
        Me.ceVBA7.MenuManager = Me.RibbonControl1
        Me.ceVBA7.Name = "ceVBA7"
        Me.ceVBA7.Properties.Caption = "&VBA7"
        Me.ceVBA7.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Diamond
        Me.ceVBA7.Size = New System.Drawing.Size(50, 22)
        Me.ceVBA7.TabIndex = 3
        '
        'ceNoConditions
        '
        Me.ceNoConditions.EditValue = True
        Me.ceNoConditions.Location = New System.Drawing.Point(5, 19)
        Me.ceNoConditions.MenuManager = Me.RibbonControl1
        Me.ceNoConditions.Name = "ceNoConditions"
        Me.ceNoConditions.Properties.Caption = "&No Conditions"
        Me.ceNoConditions.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Diamond
        Me.ceNoConditions.Size = New System.Drawing.Size(88, 22)
        Me.ceNoConditions.TabIndex = 2
        '
        'ceWin64
        '
        Me.ceWin64.Location = New System.Drawing.Point(99, 19)
        Me.ceWin64.MenuManager = Me.RibbonControl1
        Me.ceWin64.Name = "ceWin64"
        Me.ceWin64.Properties.Caption = "&Win64"
        Me.ceWin64.Properties.CheckStyle = DevExpress.XtraEditors.Controls.CheckStyles.Diamond
        Me.ceWin64.Size = New System.Drawing.Size(54, 22)
        Me.ceWin64.TabIndex = 3
        '
        'pAPI
        '
        Me.pAPI.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pAPI.Controls.Add(Me.sbPreview)
        Me.pAPI.Controls.Add(Me.DGView)
        Me.pAPI.Controls.Add(Me.rtPreview)
        Me.pAPI.Controls.Add(Me.HyperLinkEditWwwcalvodexse)
        Me.pAPI.Controls.Add(Me.gcConditions)
        Me.pAPI.Controls.Add(Me.GroupControlDeclareScope)
        Me.pAPI.Controls.Add(Me.scAPI)
        Me.pAPI.Controls.Add(Me.lcPlatform)
        Me.pAPI.Controls.Add(Me.cbPlatform)
        Me.pAPI.Controls.Add(Me.lcProcedure)
        Me.pAPI.Controls.Add(Me.cbProc)
        Me.pAPI.Controls.Add(Me.lcAPIType)
        Me.pAPI.Controls.Add(Me.cbType)
        Me.pAPI.Controls.Add(Me.sbClose)
        Me.pAPI.Controls.Add(Me.sbCopy)
        Me.pAPI.Controls.Add(Me.sbClearList)
        Me.pAPI.Controls.Add(Me.sbRemove)
        Me.pAPI.Controls.Add(Me.sbAdd)
        Me.pAPI.Controls.Add(Me.lcSearch)
        Me.pAPI.Controls.Add(Me.lcAvailable)
        Me.pAPI.Controls.Add(Me.lcSelected)
        Me.pAPI.Controls.Add(Me.lcPreview)
        Me.pAPI.Controls.Add(Me.lbAPIViewer)
        Me.pAPI.Location = New System.Drawing.Point(0, 152)
        Me.pAPI.Name = "pAPI"
        Me.pAPI.Size = New System.Drawing.Size(987, 442)
        Me.pAPI.TabIndex = 0
        '
        'sbPreview
        '
        Me.sbPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sbPreview.Location = New System.Drawing.Point(785, 403)
        Me.sbPreview.Name = "sbPreview"
        Me.sbPreview.Size = New System.Drawing.Size(55, 22)
        Me.sbPreview.TabIndex = 9
        Me.sbPreview.Text = "&Preview"
        Me.sbPreview.ToolTip = "Preview the output before export."
        '
        'DGView
        '
        Me.DGView.AllowUserToAddRows = False
        Me.DGView.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DGView.BackgroundColor = System.Drawing.Color.White
        Me.DGView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.DGView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Col1, Me.Preview, Me.Col2, Me.Col3, Me.Col4, Me.Col5, Me.Col6, Me.Col7, Me.col8})
        Me.DGView.GridColor = System.Drawing.SystemColors.ButtonFace
        Me.DGView.Location = New System.Drawing.Point(663, 144)
        Me.DGView.MultiSelect = False
        Me.DGView.Name = "DGView"
        Me.DGView.RowHeadersWidth = 20
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Blue
        DataGridViewCellStyle1.NullValue = Nothing
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGView.RowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGView.Size = New System.Drawing.Size(311, 251)
        Me.DGView.TabIndex = 5
        '
        'Col1
        '
        Me.Col1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Col1.HeaderText = "API Name"
        Me.Col1.Name = "Col1"
        Me.Col1.ReadOnly = True
        '
        'Preview
        '
        Me.Preview.HeaderText = "Preview"
        Me.Preview.Name = "Preview"
        Me.Preview.Visible = False
        '
        'Col2
        '
        Me.Col2.HeaderText = "Platform"
        Me.Col2.Name = "Col2"
        Me.Col2.ReadOnly = True
        '
        'Col3
        '
        Me.Col3.HeaderText = "Type"
        Me.Col3.Name = "Col3"
        Me.Col3.ReadOnly = True
        Me.Col3.Visible = False
        '
        'Col4
        '
        Me.Col4.HeaderText = "Procedure"
        Me.Col4.Name = "Col4"
        Me.Col4.ReadOnly = True
        Me.Col4.Visible = False
        '
        'Col5
        '
        Me.Col5.HeaderText = "Declare Scope"
        Me.Col5.Name = "Col5"
        Me.Col5.ReadOnly = True
        Me.Col5.Visible = False
        '
        'Col6
        '
        Me.Col6.HeaderText = "Win Condition"
        Me.Col6.Name = "Col6"
        Me.Col6.ReadOnly = True
        Me.Col6.Visible = False
        '
        'Col7
        '
        Me.Col7.HeaderText = "VBA7"
        Me.Col7.Name = "Col7"
        Me.Col7.ReadOnly = True
        Me.Col7.Visible = False
        '
        'col8
        '
        Me.col8.HeaderText = "Else"
        Me.col8.Name = "col8"
        Me.col8.Visible = False
        '
        'rtPreview
        '
        Me.rtPreview.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rtPreview.Location = New System.Drawing.Point(328, 144)
        Me.rtPreview.Name = "rtPreview"
        Me.rtPreview.Size = New System.Drawing.Size(327, 252)
        Me.rtPreview.TabIndex = 4
        Me.rtPreview.Text = ""
        '
        'HyperLinkEditWwwcalvodexse
        '
        Me.HyperLinkEditWwwcalvodexse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.HyperLinkEditWwwcalvodexse.EditValue = "www.calvodex.se"
        Me.HyperLinkEditWwwcalvodexse.Location = New System.Drawing.Point(10, 405)
        Me.HyperLinkEditWwwcalvodexse.MenuManager = Me.RibbonControl1
        Me.HyperLinkEditWwwcalvodexse.Name = "HyperLinkEditWwwcalvodexse"
        Me.HyperLinkEditWwwcalvodexse.Properties.Appearance.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.HyperLinkEditWwwcalvodexse.Properties.Appearance.Options.UseBackColor = True
        Me.HyperLinkEditWwwcalvodexse.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HyperLinkEditWwwcalvodexse.Size = New System.Drawing.Size(97, 18)
        Me.HyperLinkEditWwwcalvodexse.TabIndex = 12
        '
        'sbClose
        '
        Me.sbClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.sbClose.Location = New System.Drawing.Point(919, 403)
        Me.sbClose.Name = "sbClose"
        Me.sbClose.Size = New System.Drawing.Size(55, 22)
        Me.sbClose.TabIndex = 11
        Me.sbClose.Text = "&Close"
        Me.sbClose.ToolTip = "Close the application."
        '
        'BarManager
        '
        Me.BarManager.AllowCustomization = False
        Me.BarManager.AllowMoveBarOnToolbar = False
        Me.BarManager.AllowQuickCustomization = False
        Me.BarManager.AllowShowToolbarsPopup = False
        Me.BarManager.DockControls.Add(Me.barDockControlTop)
        Me.BarManager.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager.DockControls.Add(Me.barDockControlRight)
        Me.BarManager.Form = Me
        Me.BarManager.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.BarButtonItem1, Me.BarButtonItem2, Me.BarButtonItem3, Me.BarButtonItem4, Me.BarButtonItem5})
        Me.BarManager.MaxItemId = 5
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(987, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 615)
        Me.barDockControlBottom.Size = New System.Drawing.Size(987, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 615)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(987, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 615)
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "Cut"
        Me.BarButtonItem1.Glyph = Global.WinAPIExcel.My.Resources.Resources.clip_cut
        Me.BarButtonItem1.Id = 0
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'BarButtonItem2
        '
        Me.BarButtonItem2.Caption = "Copy"
        Me.BarButtonItem2.Glyph = Global.WinAPIExcel.My.Resources.Resources.clip_copy
        Me.BarButtonItem2.Id = 1
        Me.BarButtonItem2.Name = "BarButtonItem2"
        '
        'BarButtonItem3
        '
        Me.BarButtonItem3.Caption = "Paste"
        Me.BarButtonItem3.Glyph = Global.WinAPIExcel.My.Resources.Resources.clip_paste
        Me.BarButtonItem3.Id = 2
        Me.BarButtonItem3.Name = "BarButtonItem3"
        '
        'BarButtonItem4
        '
        Me.BarButtonItem4.Caption = "Select All Items."
        Me.BarButtonItem4.Glyph = Global.WinAPIExcel.My.Resources.Resources.select_all
        Me.BarButtonItem4.Id = 3
        Me.BarButtonItem4.Name = "BarButtonItem4"
        '
        'BarButtonItem5
        '
        Me.BarButtonItem5.Caption = "Delete all items."
        Me.BarButtonItem5.Glyph = Global.WinAPIExcel.My.Resources.Resources.delete
        Me.BarButtonItem5.Id = 4
        Me.BarButtonItem5.Name = "BarButtonItem5"
        '
        'ErrorProvider
        '
        Me.ErrorProvider.ContainerControl = Me
        '
        'rtHidden
        '
        Me.rtHidden.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtHidden.Location = New System.Drawing.Point(521, 58)
        Me.rtHidden.Name = "rtHidden"
        Me.rtHidden.Size = New System.Drawing.Size(453, 88)
        Me.rtHidden.TabIndex = 26
        Me.rtHidden.Text = ""
        Me.rtHidden.Visible = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(987, 615)
        Me.Controls.Add(Me.rtHidden)
        Me.Controls.Add(Me.pAPI)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.Shadow
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Ribbon = Me.RibbonControl1
        Me.StatusBar = Me.RibbonStatusBar1
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lbAPIViewer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbProc.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cbPlatform.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scAPI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlDeclareScope, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlDeclareScope.ResumeLayout(False)
        CType(Me.rgDeclare.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gcConditions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gcConditions.ResumeLayout(False)
        CType(Me.ceElse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceVBA7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceNoConditions.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ceWin64.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pAPI.ResumeLayout(False)
        Me.pAPI.PerformLayout()
        CType(Me.DGView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HyperLinkEditWwwcalvodexse.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FormAssistant As DevExpress.XtraBars.FormAssistant
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents lbAPIViewer As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents lcPreview As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lcSelected As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lcAvailable As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lcSearch As DevExpress.XtraEditors.LabelControl
    Friend WithEvents sbAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sbRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sbClearList As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents sbCopy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cbType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lcAPIType As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbProc As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lcProcedure As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cbPlatform As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lcPlatform As DevExpress.XtraEditors.LabelControl
    Friend WithEvents scAPI As DevExpress.XtraEditors.SearchControl
    Friend WithEvents GroupControlDeclareScope As DevExpress.XtraEditors.GroupControl
    Friend WithEvents rgDeclare As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents gcConditions As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ceVBA7 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceNoConditions As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ceWin64 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents pAPI As System.Windows.Forms.Panel
    Friend WithEvents BarManager As DevExpress.XtraBars.BarManager
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents bbHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents HyperLinkEditWwwcalvodexse As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents BarButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ErrorProvider As System.Windows.Forms.ErrorProvider
    Friend WithEvents rtPreview As System.Windows.Forms.RichTextBox
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DGView As System.Windows.Forms.DataGridView
    Friend WithEvents BarButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents sbClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents rtHidden As System.Windows.Forms.RichTextBox
    Friend WithEvents BarButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents sbPreview As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ceElse As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Col1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Preview As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Col7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents col8 As System.Windows.Forms.DataGridViewTextBoxColumn

End Class

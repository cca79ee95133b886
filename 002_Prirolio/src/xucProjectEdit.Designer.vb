<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class xucProjectEdit
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <Global.System.Diagnostics.DebuggerNonUserCode()> _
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
    <Global.System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        gluContractedTo = New DevExpress.XtraEditors.GridLookUpEdit()
        GridLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
        gluOwner = New DevExpress.XtraEditors.GridLookUpEdit()
        GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        gluProjectType = New DevExpress.XtraEditors.GridLookUpEdit()
        GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        gluProjectStatus = New DevExpress.XtraEditors.GridLookUpEdit()
        GridLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        txtZip = New DevExpress.XtraEditors.TextEdit()
        txtState = New DevExpress.XtraEditors.TextEdit()
        txtCity = New DevExpress.XtraEditors.TextEdit()
        txtAddress = New DevExpress.XtraEditors.TextEdit()
        dtePreBidDateTime = New DevExpress.XtraEditors.DateEdit()
        dteBidDateTime = New DevExpress.XtraEditors.DateEdit()
        txtProjectName = New DevExpress.XtraEditors.TextEdit()
        txtParcel = New DevExpress.XtraEditors.TextEdit()
        txtProjectId = New DevExpress.XtraEditors.TextEdit()
        memScope = New DevExpress.XtraEditors.MemoEdit()
        txtOwnNumber = New DevExpress.XtraEditors.TextEdit()
        dteContractDate = New DevExpress.XtraEditors.DateEdit()
        txtMapBookId = New DevExpress.XtraEditors.TextEdit()
        txtLocationCoordinates = New DevExpress.XtraEditors.TextEdit()
        gluProjectManager = New DevExpress.XtraEditors.GridLookUpEdit()
        GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        gluSupportEstimator = New DevExpress.XtraEditors.GridLookUpEdit()
        GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        gluLeadEstimator = New DevExpress.XtraEditors.GridLookUpEdit()
        GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Root = New DevExpress.XtraLayout.LayoutControlGroup()
        layProjectName = New DevExpress.XtraLayout.LayoutControlItem()
        layBidDateTime = New DevExpress.XtraLayout.LayoutControlItem()
        layPreBid = New DevExpress.XtraLayout.LayoutControlItem()
        SimpleSeparator1 = New DevExpress.XtraLayout.SimpleSeparator()
        EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        SimpleSeparator2 = New DevExpress.XtraLayout.SimpleSeparator()
        TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        layAddress = New DevExpress.XtraLayout.LayoutControlItem()
        layCity = New DevExpress.XtraLayout.LayoutControlItem()
        layZip = New DevExpress.XtraLayout.LayoutControlItem()
        LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        layState = New DevExpress.XtraLayout.LayoutControlItem()
        layMapBookId = New DevExpress.XtraLayout.LayoutControlItem()
        LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        SimpleSeparator4 = New DevExpress.XtraLayout.SimpleSeparator()
        LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        SimpleSeparator3 = New DevExpress.XtraLayout.SimpleSeparator()
        LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        layProjectId = New DevExpress.XtraLayout.LayoutControlItem()
        layProjectType = New DevExpress.XtraLayout.LayoutControlItem()
        layOwner = New DevExpress.XtraLayout.LayoutControlItem()
        layContractedTo = New DevExpress.XtraLayout.LayoutControlItem()
        layOwnNumber = New DevExpress.XtraLayout.LayoutControlItem()
        EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        layContractDate = New DevExpress.XtraLayout.LayoutControlItem()
        LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        memNotes = New DevExpress.XtraEditors.MemoEdit()
        LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        CType(LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        LayoutControl1.SuspendLayout()
        CType(gluContractedTo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GridLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(gluOwner.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(gluProjectType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(gluProjectStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtZip.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtAddress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dtePreBidDateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dtePreBidDateTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dteBidDateTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dteBidDateTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtProjectName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtParcel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtProjectId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(memScope.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtOwnNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dteContractDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(dteContractDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtMapBookId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(txtLocationCoordinates.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(gluProjectManager.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(gluSupportEstimator.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(gluLeadEstimator.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Root, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(layProjectName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(layBidDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(layPreBid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SimpleSeparator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SimpleSeparator2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(layAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(layCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(layZip, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(layState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(layMapBookId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SimpleSeparator4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SimpleSeparator3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(layProjectId, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(layProjectType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(layOwner, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(layContractedTo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(layOwnNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(layContractDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(memNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        SuspendLayout()
        ' 
        ' LayoutControl1
        ' 
        LayoutControl1.Controls.Add(gluContractedTo)
        LayoutControl1.Controls.Add(gluOwner)
        LayoutControl1.Controls.Add(gluProjectType)
        LayoutControl1.Controls.Add(gluProjectStatus)
        LayoutControl1.Controls.Add(txtZip)
        LayoutControl1.Controls.Add(txtState)
        LayoutControl1.Controls.Add(txtCity)
        LayoutControl1.Controls.Add(txtAddress)
        LayoutControl1.Controls.Add(dtePreBidDateTime)
        LayoutControl1.Controls.Add(dteBidDateTime)
        LayoutControl1.Controls.Add(txtProjectName)
        LayoutControl1.Controls.Add(txtParcel)
        LayoutControl1.Controls.Add(txtProjectId)
        LayoutControl1.Controls.Add(memScope)
        LayoutControl1.Controls.Add(txtOwnNumber)
        LayoutControl1.Controls.Add(dteContractDate)
        LayoutControl1.Controls.Add(txtMapBookId)
        LayoutControl1.Controls.Add(txtLocationCoordinates)
        LayoutControl1.Controls.Add(gluProjectManager)
        LayoutControl1.Controls.Add(gluSupportEstimator)
        LayoutControl1.Controls.Add(gluLeadEstimator)
        LayoutControl1.Controls.Add(memNotes)
        LayoutControl1.Dock = DockStyle.Fill
        LayoutControl1.Location = New Point(0, 0)
        LayoutControl1.Margin = New Padding(4, 2, 4, 2)
        LayoutControl1.Name = "LayoutControl1"
        LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New Rectangle(447, 436, 1281, 665)
        LayoutControl1.Root = Root
        LayoutControl1.Size = New Size(1046, 559)
        LayoutControl1.TabIndex = 0
        LayoutControl1.Text = "LayoutControl1"
        ' 
        ' gluContractedTo
        ' 
        gluContractedTo.Location = New Point(143, 90)
        gluContractedTo.Margin = New Padding(3, 2, 3, 2)
        gluContractedTo.Name = "gluContractedTo"
        gluContractedTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        gluContractedTo.Properties.PopupView = GridLookUpEdit2View
        gluContractedTo.Size = New Size(205, 22)
        gluContractedTo.StyleController = LayoutControl1
        gluContractedTo.TabIndex = 9
        ' 
        ' GridLookUpEdit2View
        ' 
        GridLookUpEdit2View.DetailHeight = 284
        GridLookUpEdit2View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        GridLookUpEdit2View.Name = "GridLookUpEdit2View"
        GridLookUpEdit2View.OptionsEditForm.PopupEditFormWidth = 686
        GridLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = False
        GridLookUpEdit2View.OptionsView.ShowGroupPanel = False
        ' 
        ' gluOwner
        ' 
        gluOwner.Location = New Point(483, 64)
        gluOwner.Margin = New Padding(3, 2, 3, 2)
        gluOwner.Name = "gluOwner"
        gluOwner.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        gluOwner.Properties.PopupView = GridView2
        gluOwner.Size = New Size(205, 22)
        gluOwner.StyleController = LayoutControl1
        gluOwner.TabIndex = 7
        ' 
        ' GridView2
        ' 
        GridView2.DetailHeight = 284
        GridView2.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        GridView2.Name = "GridView2"
        GridView2.OptionsEditForm.PopupEditFormWidth = 686
        GridView2.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView2.OptionsView.ShowGroupPanel = False
        ' 
        ' gluProjectType
        ' 
        gluProjectType.Location = New Point(143, 64)
        gluProjectType.Margin = New Padding(3, 2, 3, 2)
        gluProjectType.Name = "gluProjectType"
        gluProjectType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        gluProjectType.Properties.PopupView = GridView1
        gluProjectType.Size = New Size(205, 22)
        gluProjectType.StyleController = LayoutControl1
        gluProjectType.TabIndex = 6
        ' 
        ' GridView1
        ' 
        GridView1.DetailHeight = 284
        GridView1.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        GridView1.Name = "GridView1"
        GridView1.OptionsEditForm.PopupEditFormWidth = 686
        GridView1.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView1.OptionsView.ShowGroupPanel = False
        ' 
        ' gluProjectStatus
        ' 
        gluProjectStatus.Location = New Point(143, 38)
        gluProjectStatus.Margin = New Padding(3, 2, 3, 2)
        gluProjectStatus.Name = "gluProjectStatus"
        gluProjectStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        gluProjectStatus.Properties.PopupView = GridLookUpEdit1View
        gluProjectStatus.Size = New Size(205, 22)
        gluProjectStatus.StyleController = LayoutControl1
        gluProjectStatus.TabIndex = 3
        ' 
        ' GridLookUpEdit1View
        ' 
        GridLookUpEdit1View.DetailHeight = 284
        GridLookUpEdit1View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        GridLookUpEdit1View.Name = "GridLookUpEdit1View"
        GridLookUpEdit1View.OptionsEditForm.PopupEditFormWidth = 686
        GridLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = False
        GridLookUpEdit1View.OptionsView.ShowGroupPanel = False
        ' 
        ' txtZip
        ' 
        txtZip.Location = New Point(926, 189)
        txtZip.Margin = New Padding(3, 2, 3, 2)
        txtZip.Name = "txtZip"
        txtZip.Size = New Size(96, 22)
        txtZip.StyleController = LayoutControl1
        txtZip.TabIndex = 15
        ' 
        ' txtState
        ' 
        txtState.Location = New Point(706, 189)
        txtState.Margin = New Padding(3, 2, 3, 2)
        txtState.Name = "txtState"
        txtState.Properties.MaxLength = 2
        txtState.Size = New Size(85, 22)
        txtState.StyleController = LayoutControl1
        txtState.TabIndex = 14
        ' 
        ' txtCity
        ' 
        txtCity.Location = New Point(155, 189)
        txtCity.Margin = New Padding(3, 2, 3, 2)
        txtCity.Name = "txtCity"
        txtCity.Size = New Size(416, 22)
        txtCity.StyleController = LayoutControl1
        txtCity.TabIndex = 13
        ' 
        ' txtAddress
        ' 
        txtAddress.Location = New Point(155, 163)
        txtAddress.Margin = New Padding(3, 2, 3, 2)
        txtAddress.Name = "txtAddress"
        txtAddress.Size = New Size(867, 22)
        txtAddress.StyleController = LayoutControl1
        txtAddress.TabIndex = 12
        ' 
        ' dtePreBidDateTime
        ' 
        dtePreBidDateTime.EditValue = Nothing
        dtePreBidDateTime.Location = New Point(823, 38)
        dtePreBidDateTime.Margin = New Padding(3, 2, 3, 2)
        dtePreBidDateTime.Name = "dtePreBidDateTime"
        dtePreBidDateTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        dtePreBidDateTime.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        dtePreBidDateTime.Properties.DisplayFormat.FormatString = "g"
        dtePreBidDateTime.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dtePreBidDateTime.Properties.MaskSettings.Set("mask", "g")
        dtePreBidDateTime.Size = New Size(211, 22)
        dtePreBidDateTime.StyleController = LayoutControl1
        dtePreBidDateTime.TabIndex = 5
        ' 
        ' dteBidDateTime
        ' 
        dteBidDateTime.EditValue = Nothing
        dteBidDateTime.Location = New Point(483, 38)
        dteBidDateTime.Margin = New Padding(3, 2, 3, 2)
        dteBidDateTime.Name = "dteBidDateTime"
        dteBidDateTime.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        dteBidDateTime.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        dteBidDateTime.Properties.CalendarView = DevExpress.XtraEditors.Repository.CalendarView.ClassicNew
        dteBidDateTime.Properties.DisplayFormat.FormatString = "g"
        dteBidDateTime.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        dteBidDateTime.Properties.MaskSettings.Set("mask", "g")
        dteBidDateTime.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.False
        dteBidDateTime.Size = New Size(205, 22)
        dteBidDateTime.StyleController = LayoutControl1
        dteBidDateTime.TabIndex = 4
        ' 
        ' txtProjectName
        ' 
        txtProjectName.Location = New Point(394, 12)
        txtProjectName.Margin = New Padding(3, 2, 3, 2)
        txtProjectName.Name = "txtProjectName"
        txtProjectName.Size = New Size(640, 22)
        txtProjectName.StyleController = LayoutControl1
        txtProjectName.TabIndex = 2
        ' 
        ' txtParcel
        ' 
        txtParcel.Location = New Point(155, 215)
        txtParcel.Margin = New Padding(3, 2, 3, 2)
        txtParcel.Name = "txtParcel"
        txtParcel.Size = New Size(132, 22)
        txtParcel.StyleController = LayoutControl1
        txtParcel.TabIndex = 16
        ' 
        ' txtProjectId
        ' 
        txtProjectId.Location = New Point(143, 12)
        txtProjectId.Margin = New Padding(3, 2, 3, 2)
        txtProjectId.Name = "txtProjectId"
        txtProjectId.Properties.ReadOnly = True
        txtProjectId.Size = New Size(116, 22)
        txtProjectId.StyleController = LayoutControl1
        txtProjectId.TabIndex = 0
        ' 
        ' memScope
        ' 
        memScope.Location = New Point(143, 281)
        memScope.Margin = New Padding(3, 2, 3, 2)
        memScope.Name = "memScope"
        memScope.Size = New Size(891, 131)
        memScope.StyleController = LayoutControl1
        memScope.TabIndex = 22
        ' 
        ' txtOwnNumber
        ' 
        txtOwnNumber.Location = New Point(823, 64)
        txtOwnNumber.Margin = New Padding(3, 2, 3, 2)
        txtOwnNumber.Name = "txtOwnNumber"
        txtOwnNumber.Size = New Size(211, 22)
        txtOwnNumber.StyleController = LayoutControl1
        txtOwnNumber.TabIndex = 8
        ' 
        ' dteContractDate
        ' 
        dteContractDate.EditValue = Nothing
        dteContractDate.Location = New Point(483, 90)
        dteContractDate.Margin = New Padding(3, 2, 3, 2)
        dteContractDate.Name = "dteContractDate"
        dteContractDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        dteContractDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        dteContractDate.Size = New Size(205, 22)
        dteContractDate.StyleController = LayoutControl1
        dteContractDate.TabIndex = 10
        ' 
        ' txtMapBookId
        ' 
        txtMapBookId.Location = New Point(777, 215)
        txtMapBookId.Margin = New Padding(3, 2, 3, 2)
        txtMapBookId.Name = "txtMapBookId"
        txtMapBookId.Size = New Size(245, 22)
        txtMapBookId.StyleController = LayoutControl1
        txtMapBookId.TabIndex = 18
        ' 
        ' txtLocationCoordinates
        ' 
        txtLocationCoordinates.Location = New Point(422, 215)
        txtLocationCoordinates.Margin = New Padding(3, 2, 3, 2)
        txtLocationCoordinates.Name = "txtLocationCoordinates"
        txtLocationCoordinates.Properties.ReadOnly = True
        txtLocationCoordinates.Size = New Size(220, 22)
        txtLocationCoordinates.StyleController = LayoutControl1
        txtLocationCoordinates.TabIndex = 17
        ' 
        ' gluProjectManager
        ' 
        gluProjectManager.Location = New Point(823, 242)
        gluProjectManager.Margin = New Padding(3, 2, 3, 2)
        gluProjectManager.Name = "gluProjectManager"
        gluProjectManager.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        gluProjectManager.Properties.NullText = ""
        gluProjectManager.Properties.PopupView = GridView3
        gluProjectManager.Size = New Size(199, 22)
        gluProjectManager.StyleController = LayoutControl1
        gluProjectManager.TabIndex = 21
        ' 
        ' GridView3
        ' 
        GridView3.DetailHeight = 284
        GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        GridView3.Name = "GridView3"
        GridView3.OptionsEditForm.PopupEditFormWidth = 686
        GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView3.OptionsView.ShowGroupPanel = False
        ' 
        ' gluSupportEstimator
        ' 
        gluSupportEstimator.Location = New Point(489, 242)
        gluSupportEstimator.Margin = New Padding(3, 2, 3, 2)
        gluSupportEstimator.Name = "gluSupportEstimator"
        gluSupportEstimator.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        gluSupportEstimator.Properties.NullText = ""
        gluSupportEstimator.Properties.PopupView = GridView4
        gluSupportEstimator.Size = New Size(199, 22)
        gluSupportEstimator.StyleController = LayoutControl1
        gluSupportEstimator.TabIndex = 20
        ' 
        ' GridView4
        ' 
        GridView4.DetailHeight = 284
        GridView4.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        GridView4.Name = "GridView4"
        GridView4.OptionsEditForm.PopupEditFormWidth = 686
        GridView4.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView4.OptionsView.ShowGroupPanel = False
        ' 
        ' gluLeadEstimator
        ' 
        gluLeadEstimator.Location = New Point(155, 242)
        gluLeadEstimator.Margin = New Padding(3, 2, 3, 2)
        gluLeadEstimator.Name = "gluLeadEstimator"
        gluLeadEstimator.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        gluLeadEstimator.Properties.NullText = ""
        gluLeadEstimator.Properties.PopupView = GridView5
        gluLeadEstimator.Size = New Size(199, 22)
        gluLeadEstimator.StyleController = LayoutControl1
        gluLeadEstimator.TabIndex = 19
        ' 
        ' GridView5
        ' 
        GridView5.DetailHeight = 284
        GridView5.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        GridView5.Name = "GridView5"
        GridView5.OptionsEditForm.PopupEditFormWidth = 686
        GridView5.OptionsSelection.EnableAppearanceFocusedCell = False
        GridView5.OptionsView.ShowGroupPanel = False
        ' 
        ' Root
        ' 
        Root.AppearanceItemCaption.Options.UseTextOptions = True
        Root.AppearanceItemCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Root.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.True
        Root.GroupBordersVisible = False
        Root.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {layProjectName, layBidDateTime, layPreBid, SimpleSeparator1, EmptySpaceItem3, SimpleSeparator2, TabbedControlGroup1, SimpleSeparator3, LayoutControlItem3, layProjectId, layProjectType, layOwner, layContractedTo, layOwnNumber, EmptySpaceItem2, layContractDate, LayoutControlItem2, LayoutControlItem8})
        Root.Name = "Root"
        Root.Size = New Size(1046, 559)
        Root.TextVisible = False
        ' 
        ' layProjectName
        ' 
        layProjectName.Control = txtProjectName
        layProjectName.Location = New Point(251, 0)
        layProjectName.Name = "layProjectName"
        layProjectName.Size = New Size(775, 26)
        layProjectName.Text = "Project Name"
        layProjectName.TextSize = New Size(119, 16)
        ' 
        ' layBidDateTime
        ' 
        layBidDateTime.Control = dteBidDateTime
        layBidDateTime.Location = New Point(340, 26)
        layBidDateTime.Name = "layBidDateTime"
        layBidDateTime.Size = New Size(340, 26)
        layBidDateTime.Text = "Bid Date Time"
        layBidDateTime.TextSize = New Size(119, 16)
        ' 
        ' layPreBid
        ' 
        layPreBid.Control = dtePreBidDateTime
        layPreBid.Location = New Point(680, 26)
        layPreBid.Name = "layPreBid"
        layPreBid.Size = New Size(346, 26)
        layPreBid.Text = "Pre-bid Date Time"
        layPreBid.TextSize = New Size(119, 16)
        ' 
        ' SimpleSeparator1
        ' 
        SimpleSeparator1.Location = New Point(0, 268)
        SimpleSeparator1.Name = "SimpleSeparator1"
        SimpleSeparator1.Size = New Size(1026, 1)
        ' 
        ' EmptySpaceItem3
        ' 
        EmptySpaceItem3.Location = New Point(0, 104)
        EmptySpaceItem3.Name = "EmptySpaceItem3"
        EmptySpaceItem3.Size = New Size(1026, 10)
        ' 
        ' SimpleSeparator2
        ' 
        SimpleSeparator2.Location = New Point(0, 114)
        SimpleSeparator2.Name = "SimpleSeparator2"
        SimpleSeparator2.Size = New Size(1026, 1)
        ' 
        ' TabbedControlGroup1
        ' 
        TabbedControlGroup1.Location = New Point(0, 115)
        TabbedControlGroup1.Name = "TabbedControlGroup1"
        TabbedControlGroup1.SelectedTabPage = LayoutControlGroup1
        TabbedControlGroup1.Size = New Size(1026, 153)
        TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {LayoutControlGroup1, LayoutControlGroup2})
        ' 
        ' LayoutControlGroup1
        ' 
        LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {layAddress, layCity, layZip, LayoutControlItem1, layState, layMapBookId, LayoutControlItem4, LayoutControlItem5, SimpleSeparator4, LayoutControlItem7, LayoutControlItem6})
        LayoutControlGroup1.Location = New Point(0, 0)
        LayoutControlGroup1.Name = "LayoutControlGroup1"
        LayoutControlGroup1.Size = New Size(1002, 105)
        LayoutControlGroup1.Text = "Project Details"
        ' 
        ' layAddress
        ' 
        layAddress.Control = txtAddress
        layAddress.CustomizationFormText = "Address"
        layAddress.Location = New Point(0, 0)
        layAddress.Name = "layAddress"
        layAddress.Size = New Size(1002, 26)
        layAddress.Text = "Address"
        layAddress.TextSize = New Size(119, 16)
        ' 
        ' layCity
        ' 
        layCity.Control = txtCity
        layCity.Location = New Point(0, 26)
        layCity.Name = "layCity"
        layCity.Size = New Size(551, 26)
        layCity.Text = "City"
        layCity.TextSize = New Size(119, 16)
        ' 
        ' layZip
        ' 
        layZip.Control = txtZip
        layZip.Location = New Point(771, 26)
        layZip.Name = "layZip"
        layZip.Size = New Size(231, 26)
        layZip.Text = "Zip"
        layZip.TextSize = New Size(119, 16)
        ' 
        ' LayoutControlItem1
        ' 
        LayoutControlItem1.Control = txtParcel
        LayoutControlItem1.Location = New Point(0, 52)
        LayoutControlItem1.Name = "LayoutControlItem1"
        LayoutControlItem1.Size = New Size(267, 26)
        LayoutControlItem1.Text = "Parcel"
        LayoutControlItem1.TextSize = New Size(119, 16)
        ' 
        ' layState
        ' 
        layState.Control = txtState
        layState.Location = New Point(551, 26)
        layState.Name = "layState"
        layState.Size = New Size(220, 26)
        layState.Text = "State"
        layState.TextSize = New Size(119, 16)
        ' 
        ' layMapBookId
        ' 
        layMapBookId.Control = txtMapBookId
        layMapBookId.Location = New Point(622, 52)
        layMapBookId.Name = "layMapBookId"
        layMapBookId.Size = New Size(380, 26)
        layMapBookId.Text = "Map Book Id"
        layMapBookId.TextSize = New Size(119, 16)
        ' 
        ' LayoutControlItem4
        ' 
        LayoutControlItem4.Control = txtLocationCoordinates
        LayoutControlItem4.Location = New Point(267, 52)
        LayoutControlItem4.Name = "LayoutControlItem4"
        LayoutControlItem4.Size = New Size(355, 26)
        LayoutControlItem4.Text = "Location Coordinates"
        LayoutControlItem4.TextSize = New Size(119, 16)
        ' 
        ' LayoutControlItem5
        ' 
        LayoutControlItem5.Control = gluLeadEstimator
        LayoutControlItem5.Location = New Point(0, 79)
        LayoutControlItem5.Name = "LayoutControlItem5"
        LayoutControlItem5.Size = New Size(334, 26)
        LayoutControlItem5.Text = "Lead Estimator"
        LayoutControlItem5.TextSize = New Size(119, 16)
        ' 
        ' SimpleSeparator4
        ' 
        SimpleSeparator4.Location = New Point(0, 78)
        SimpleSeparator4.Name = "SimpleSeparator4"
        SimpleSeparator4.Size = New Size(1002, 1)
        ' 
        ' LayoutControlItem7
        ' 
        LayoutControlItem7.Control = gluSupportEstimator
        LayoutControlItem7.Location = New Point(334, 79)
        LayoutControlItem7.Name = "LayoutControlItem7"
        LayoutControlItem7.Size = New Size(334, 26)
        LayoutControlItem7.Text = "Support Estimator"
        LayoutControlItem7.TextSize = New Size(119, 16)
        ' 
        ' LayoutControlItem6
        ' 
        LayoutControlItem6.Control = gluProjectManager
        LayoutControlItem6.Location = New Point(668, 79)
        LayoutControlItem6.Name = "LayoutControlItem6"
        LayoutControlItem6.Size = New Size(334, 26)
        LayoutControlItem6.Text = "Project Manager"
        LayoutControlItem6.TextSize = New Size(119, 16)
        ' 
        ' LayoutControlGroup2
        ' 
        LayoutControlGroup2.Location = New Point(0, 0)
        LayoutControlGroup2.Name = "LayoutControlGroup2"
        LayoutControlGroup2.Size = New Size(1002, 105)
        LayoutControlGroup2.Text = "Schedule Info"
        LayoutControlGroup2.Visibility = DevExpress.XtraLayout.Utils.LayoutVisibility.Never
        ' 
        ' SimpleSeparator3
        ' 
        SimpleSeparator3.Location = New Point(0, 538)
        SimpleSeparator3.Name = "SimpleSeparator3"
        SimpleSeparator3.Size = New Size(1026, 1)
        ' 
        ' LayoutControlItem3
        ' 
        LayoutControlItem3.Control = gluProjectStatus
        LayoutControlItem3.Location = New Point(0, 26)
        LayoutControlItem3.Name = "LayoutControlItem3"
        LayoutControlItem3.Size = New Size(340, 26)
        LayoutControlItem3.Text = "Project Status"
        LayoutControlItem3.TextSize = New Size(119, 16)
        ' 
        ' layProjectId
        ' 
        layProjectId.Control = txtProjectId
        layProjectId.Location = New Point(0, 0)
        layProjectId.Name = "layProjectId"
        layProjectId.Size = New Size(251, 26)
        layProjectId.Text = "Project No."
        layProjectId.TextSize = New Size(119, 16)
        ' 
        ' layProjectType
        ' 
        layProjectType.Control = gluProjectType
        layProjectType.Location = New Point(0, 52)
        layProjectType.Name = "layProjectType"
        layProjectType.Size = New Size(340, 26)
        layProjectType.Text = "Project Type"
        layProjectType.TextSize = New Size(119, 16)
        ' 
        ' layOwner
        ' 
        layOwner.Control = gluOwner
        layOwner.Location = New Point(340, 52)
        layOwner.Name = "layOwner"
        layOwner.Size = New Size(340, 26)
        layOwner.Text = "Owner"
        layOwner.TextSize = New Size(119, 16)
        ' 
        ' layContractedTo
        ' 
        layContractedTo.Control = gluContractedTo
        layContractedTo.Location = New Point(0, 78)
        layContractedTo.Name = "layContractedTo"
        layContractedTo.Size = New Size(340, 26)
        layContractedTo.Text = "Contracted to"
        layContractedTo.TextSize = New Size(119, 16)
        ' 
        ' layOwnNumber
        ' 
        layOwnNumber.Control = txtOwnNumber
        layOwnNumber.Location = New Point(680, 52)
        layOwnNumber.Name = "layOwnNumber"
        layOwnNumber.Size = New Size(346, 26)
        layOwnNumber.Text = "Owner Project No."
        layOwnNumber.TextSize = New Size(119, 16)
        ' 
        ' EmptySpaceItem2
        ' 
        EmptySpaceItem2.Location = New Point(680, 78)
        EmptySpaceItem2.Name = "EmptySpaceItem2"
        EmptySpaceItem2.Size = New Size(346, 26)
        ' 
        ' layContractDate
        ' 
        layContractDate.Control = dteContractDate
        layContractDate.Location = New Point(340, 78)
        layContractDate.Name = "layContractDate"
        layContractDate.Size = New Size(340, 26)
        layContractDate.Text = "Contract Date"
        layContractDate.TextSize = New Size(119, 16)
        ' 
        ' LayoutControlItem2
        ' 
        LayoutControlItem2.Control = memScope
        LayoutControlItem2.Location = New Point(0, 269)
        LayoutControlItem2.Name = "LayoutControlItem2"
        LayoutControlItem2.Size = New Size(1026, 135)
        LayoutControlItem2.Text = "Project Scope"
        LayoutControlItem2.TextSize = New Size(119, 16)
        ' 
        ' memNotes
        ' 
        memNotes.Location = New Point(143, 416)
        memNotes.Name = "memNotes"
        memNotes.Size = New Size(891, 130)
        memNotes.StyleController = LayoutControl1
        memNotes.TabIndex = 23
        ' 
        ' LayoutControlItem8
        ' 
        LayoutControlItem8.Control = memNotes
        LayoutControlItem8.CustomizationFormText = "Notes"
        LayoutControlItem8.Location = New Point(0, 404)
        LayoutControlItem8.Name = "LayoutControlItem8"
        LayoutControlItem8.Size = New Size(1026, 134)
        LayoutControlItem8.Text = "Notes"
        LayoutControlItem8.TextSize = New Size(119, 16)
        ' 
        ' xucProjectEdit
        ' 
        AutoScaleDimensions = New SizeF(7F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        Controls.Add(LayoutControl1)
        Margin = New Padding(4, 4, 4, 4)
        Name = "xucProjectEdit"
        Size = New Size(1046, 559)
        CType(LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        LayoutControl1.ResumeLayout(False)
        CType(gluContractedTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(gluOwner.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(gluProjectType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(gluProjectStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtZip.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtState.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtCity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtAddress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dtePreBidDateTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dtePreBidDateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dteBidDateTime.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dteBidDateTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtProjectName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtParcel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtProjectId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(memScope.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtOwnNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dteContractDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(dteContractDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtMapBookId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(txtLocationCoordinates.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(gluProjectManager.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(gluSupportEstimator.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(gluLeadEstimator.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Root, System.ComponentModel.ISupportInitialize).EndInit()
        CType(layProjectName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(layBidDateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(layPreBid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SimpleSeparator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SimpleSeparator2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(layAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(layCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(layZip, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(layState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(layMapBookId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SimpleSeparator4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SimpleSeparator3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(layProjectId, System.ComponentModel.ISupportInitialize).EndInit()
        CType(layProjectType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(layOwner, System.ComponentModel.ISupportInitialize).EndInit()
        CType(layContractedTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(layOwnNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(layContractDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(memNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)
    End Sub

    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents Root As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtProjectName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents layProjectName As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents dteBidDateTime As DevExpress.XtraEditors.DateEdit
    Friend WithEvents layBidDateTime As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents dtePreBidDateTime As DevExpress.XtraEditors.DateEdit
    Friend WithEvents layPreBid As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtZip As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtState As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCity As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAddress As DevExpress.XtraEditors.TextEdit
    Friend WithEvents layAddress As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layCity As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layState As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layZip As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleSeparator1 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimpleSeparator2 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents txtParcel As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SimpleSeparator3 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents gluProjectStatus As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtProjectId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents layProjectId As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents gluProjectType As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents layProjectType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents memScope As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents gluContractedTo As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEdit2View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gluOwner As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents layOwner As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents layContractedTo As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtOwnNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents layOwnNumber As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents dteContractDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents layContractDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtMapBookId As DevExpress.XtraEditors.TextEdit
    Friend WithEvents layMapBookId As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtLocationCoordinates As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleSeparator4 As DevExpress.XtraLayout.SimpleSeparator
    Friend WithEvents gluProjectManager As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gluSupportEstimator As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gluLeadEstimator As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents memNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem

End Class

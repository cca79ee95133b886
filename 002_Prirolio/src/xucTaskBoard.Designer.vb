<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class xucTaskBoard
    Inherits  DevExpress.XtraEditors.XtraUserControl

    'UserControl remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(xucTaskBoard))
        Dim TableColumnDefinition1 As DevExpress.XtraEditors.TableLayout.TableColumnDefinition = New DevExpress.XtraEditors.TableLayout.TableColumnDefinition()
        Dim TableRowDefinition1 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TableRowDefinition2 As DevExpress.XtraEditors.TableLayout.TableRowDefinition = New DevExpress.XtraEditors.TableLayout.TableRowDefinition()
        Dim TileViewItemElement1 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Dim TileViewItemElement2 As DevExpress.XtraGrid.Views.Tile.TileViewItemElement = New DevExpress.XtraGrid.Views.Tile.TileViewItemElement()
        Me.tvcDesc = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.tvcStatus = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.btnGroupByCategory = New DevExpress.XtraBars.BarButtonItem()
        Me.btnGroupByType = New DevExpress.XtraBars.BarButtonItem()
        Me.rpgTaskBoard = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.pgrGrouping = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.grcTaskBoard = New DevExpress.XtraGrid.GridControl()
        Me.tvwTaskBoard = New DevExpress.XtraGrid.Views.Tile.TileView()
        Me.tvcType = New DevExpress.XtraGrid.Columns.TileViewColumn()
        Me.tvcCategory = New DevExpress.XtraGrid.Columns.TileViewColumn()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grcTaskBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tvwTaskBoard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tvcDesc
        '
        Me.tvcDesc.Caption = "Description"
        Me.tvcDesc.FieldName = "IssMaDe"
        Me.tvcDesc.Name = "tvcDesc"
        Me.tvcDesc.Visible = True
        Me.tvcDesc.VisibleIndex = 1
        '
        'tvcStatus
        '
        Me.tvcStatus.Caption = "Status"
        Me.tvcStatus.FieldName = "IssMaStId"
        Me.tvcStatus.Name = "tvcStatus"
        Me.tvcStatus.Visible = True
        Me.tvcStatus.VisibleIndex = 2
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.RibbonControl.SearchEditItem, Me.btnGroupByCategory, Me.btnGroupByType})
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 3
        Me.RibbonControl.MdiMergeStyle = DevExpress.XtraBars.Ribbon.RibbonMdiMergeStyle.Always
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpgTaskBoard})
        Me.RibbonControl.Size = New System.Drawing.Size(912, 157)
        '
        'btnGroupByCategory
        '
        Me.btnGroupByCategory.Caption = "Group By Category"
        Me.btnGroupByCategory.Id = 1
        Me.btnGroupByCategory.ImageOptions.SvgImage = CType(resources.GetObject("btnGroupByCategory.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnGroupByCategory.Name = "btnGroupByCategory"
        '
        'btnGroupByType
        '
        Me.btnGroupByType.Caption = "Group by Type"
        Me.btnGroupByType.Id = 2
        Me.btnGroupByType.ImageOptions.SvgImage = CType(resources.GetObject("btnGroupByType.ImageOptions.SvgImage"), DevExpress.Utils.Svg.SvgImage)
        Me.btnGroupByType.Name = "btnGroupByType"
        '
        'rpgTaskBoard
        '
        Me.rpgTaskBoard.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.pgrGrouping})
        Me.rpgTaskBoard.Name = "rpgTaskBoard"
        Me.rpgTaskBoard.Text = "Home"
        '
        'pgrGrouping
        '
        Me.pgrGrouping.ItemLinks.Add(Me.btnGroupByType)
        Me.pgrGrouping.ItemLinks.Add(Me.btnGroupByCategory)
        Me.pgrGrouping.Name = "pgrGrouping"
        Me.pgrGrouping.Text = "Grouping"
        '
        'grcTaskBoard
        '
        Me.grcTaskBoard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grcTaskBoard.Location = New System.Drawing.Point(0, 157)
        Me.grcTaskBoard.MainView = Me.tvwTaskBoard
        Me.grcTaskBoard.MenuManager = Me.RibbonControl
        Me.grcTaskBoard.Name = "grcTaskBoard"
        Me.grcTaskBoard.Size = New System.Drawing.Size(912, 443)
        Me.grcTaskBoard.TabIndex = 3
        Me.grcTaskBoard.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.tvwTaskBoard})
        '
        'tvwTaskBoard
        '
        Me.tvwTaskBoard.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.tvcType, Me.tvcDesc, Me.tvcStatus, Me.tvcCategory})
        Me.tvwTaskBoard.ColumnSet.GroupColumn = Me.tvcType
        Me.tvwTaskBoard.GridControl = Me.grcTaskBoard
        Me.tvwTaskBoard.Name = "tvwTaskBoard"
        Me.tvwTaskBoard.OptionsBehavior.EditingMode = DevExpress.XtraGrid.Views.Tile.TileViewEditingMode.InplaceCurrentItem
        Me.tvwTaskBoard.OptionsDragDrop.AllowDrag = True
        Me.tvwTaskBoard.OptionsTiles.LayoutMode = DevExpress.XtraGrid.Views.Tile.TileViewLayoutMode.ItemSize
        Me.tvwTaskBoard.OptionsTiles.RowCount = 0
        Me.tvwTaskBoard.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.tvcType, DevExpress.Data.ColumnSortOrder.Ascending)})
        Me.tvwTaskBoard.TileColumns.Add(TableColumnDefinition1)
        Me.tvwTaskBoard.TileRows.Add(TableRowDefinition1)
        Me.tvwTaskBoard.TileRows.Add(TableRowDefinition2)
        TileViewItemElement1.Column = Me.tvcDesc
        TileViewItemElement1.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement1.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.StretchImage
        TileViewItemElement1.Text = "tvcDesc"
        TileViewItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        TileViewItemElement2.Column = Me.tvcStatus
        TileViewItemElement2.ImageOptions.ImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileViewItemElement2.ImageOptions.ImageScaleMode = DevExpress.XtraEditors.TileItemImageScaleMode.StretchImage
        TileViewItemElement2.RowIndex = 1
        TileViewItemElement2.Text = "tvcStatus"
        TileViewItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopLeft
        Me.tvwTaskBoard.TileTemplate.Add(TileViewItemElement1)
        Me.tvwTaskBoard.TileTemplate.Add(TileViewItemElement2)
        '
        'tvcType
        '
        Me.tvcType.Caption = "Type"
        Me.tvcType.FieldName = "IssMaTyId"
        Me.tvcType.Name = "tvcType"
        Me.tvcType.Visible = True
        Me.tvcType.VisibleIndex = 0
        '
        'tvcCategory
        '
        Me.tvcCategory.Caption = "Category"
        Me.tvcCategory.FieldName = "IssMaCa"
        Me.tvcCategory.Name = "tvcCategory"
        Me.tvcCategory.Visible = True
        Me.tvcCategory.VisibleIndex = 3
        '
        'xucTaskBoard
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.grcTaskBoard)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "xucTaskBoard"
        Me.Size = New System.Drawing.Size(912, 600)
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grcTaskBoard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tvwTaskBoard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents btnGroupByCategory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpgTaskBoard As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents pgrGrouping As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents grcTaskBoard As DevExpress.XtraGrid.GridControl
    Friend WithEvents tvwTaskBoard As DevExpress.XtraGrid.Views.Tile.TileView
    Friend WithEvents tvcType As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents tvcDesc As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents tvcStatus As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents tvcCategory As DevExpress.XtraGrid.Columns.TileViewColumn
    Friend WithEvents btnGroupByType As DevExpress.XtraBars.BarButtonItem
End Class

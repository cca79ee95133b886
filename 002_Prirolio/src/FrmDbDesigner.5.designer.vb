Imports DevExpress.XtraEditors

Partial Public Class frmDbDesigner
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        Dim galleryItemGroup2 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        Dim galleryItemGroup3 As DevExpress.XtraBars.Ribbon.GalleryItemGroup = New DevExpress.XtraBars.Ribbon.GalleryItemGroup()
        '
        'TreemapBottomLeftToTopRightLayoutDirectionBarItem1
        '
        CType(Me.TreemapBottomLeftToTopRightLayoutDirectionBarItem1, DevExpress.XtraBars.BarItem).Id = 272
        CType(Me.TreemapBottomLeftToTopRightLayoutDirectionBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapBottomLeftToTopRightLayoutDirectionBarItem1"
        '
        'TreemapBottomRightToTopLeftLayoutDirectionBarItem1
        '
        CType(Me.TreemapBottomRightToTopLeftLayoutDirectionBarItem1, DevExpress.XtraBars.BarItem).Id = 273
        CType(Me.TreemapBottomRightToTopLeftLayoutDirectionBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapBottomRightToTopLeftLayoutDirectionBarItem1"
        '
        'TreemapTopLeftToBottomRightLayoutDirectionBarItem1
        '
        CType(Me.TreemapTopLeftToBottomRightLayoutDirectionBarItem1, DevExpress.XtraBars.BarItem).Id = 274
        CType(Me.TreemapTopLeftToBottomRightLayoutDirectionBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapTopLeftToBottomRightLayoutDirectionBarItem1"
        '
        'TreemapTopRightToBottomLeftLayoutDirectionBarItem1
        '
        CType(Me.TreemapTopRightToBottomLeftLayoutDirectionBarItem1, DevExpress.XtraBars.BarItem).Id = 275
        CType(Me.TreemapTopRightToBottomLeftLayoutDirectionBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapTopRightToBottomLeftLayoutDirectionBarItem1"
        '
        'TreemapTileLabelsBarItem1
        '
        CType(Me.TreemapTileLabelsBarItem1, DevExpress.XtraBars.BarItem).Id = 276
        Me.TreemapTileLabelsBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileLabelsNoneBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileLabelsArgumentBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileLabelsValueBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileLabelsArgumentAndValueBarItem1)})
        CType(Me.TreemapTileLabelsBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapTileLabelsBarItem1"
        CType(Me.TreemapTileLabelsBarItem1, DevExpress.XtraBars.BarItem).PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'TreemapTileLabelsNoneBarItem1
        '
        CType(Me.TreemapTileLabelsNoneBarItem1, DevExpress.XtraBars.BarItem).Id = 277
        CType(Me.TreemapTileLabelsNoneBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapTileLabelsNoneBarItem1"
        '
        'TreemapTileLabelsArgumentBarItem1
        '
        CType(Me.TreemapTileLabelsArgumentBarItem1, DevExpress.XtraBars.BarItem).Id = 278
        CType(Me.TreemapTileLabelsArgumentBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapTileLabelsArgumentBarItem1"
        '
        'TreemapTileLabelsValueBarItem1
        '
        CType(Me.TreemapTileLabelsValueBarItem1, DevExpress.XtraBars.BarItem).Id = 279
        CType(Me.TreemapTileLabelsValueBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapTileLabelsValueBarItem1"
        '
        'TreemapTileLabelsArgumentAndValueBarItem1
        '
        CType(Me.TreemapTileLabelsArgumentAndValueBarItem1, DevExpress.XtraBars.BarItem).Id = 280
        CType(Me.TreemapTileLabelsArgumentAndValueBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapTileLabelsArgumentAndValueBarItem1"
        '
        'TreemapTileTooltipsBarItem1
        '
        CType(Me.TreemapTileTooltipsBarItem1, DevExpress.XtraBars.BarItem).Id = 281
        Me.TreemapTileTooltipsBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileTooltipsNoneBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileTooltipsArgumentBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileTooltipsValueBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapTileTooltipsArgumentAndValueBarItem1)})
        CType(Me.TreemapTileTooltipsBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapTileTooltipsBarItem1"
        CType(Me.TreemapTileTooltipsBarItem1, DevExpress.XtraBars.BarItem).PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'TreemapTileTooltipsNoneBarItem1
        '
        CType(Me.TreemapTileTooltipsNoneBarItem1, DevExpress.XtraBars.BarItem).Id = 282
        CType(Me.TreemapTileTooltipsNoneBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapTileTooltipsNoneBarItem1"
        '
        'TreemapTileTooltipsArgumentBarItem1
        '
        CType(Me.TreemapTileTooltipsArgumentBarItem1, DevExpress.XtraBars.BarItem).Id = 283
        CType(Me.TreemapTileTooltipsArgumentBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapTileTooltipsArgumentBarItem1"
        '
        'TreemapTileTooltipsValueBarItem1
        '
        CType(Me.TreemapTileTooltipsValueBarItem1, DevExpress.XtraBars.BarItem).Id = 284
        CType(Me.TreemapTileTooltipsValueBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapTileTooltipsValueBarItem1"
        '
        'TreemapTileTooltipsArgumentAndValueBarItem1
        '
        CType(Me.TreemapTileTooltipsArgumentAndValueBarItem1, DevExpress.XtraBars.BarItem).Id = 285
        CType(Me.TreemapTileTooltipsArgumentAndValueBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapTileTooltipsArgumentAndValueBarItem1"
        '
        'TreemapGroupLabelsBarItem1
        '
        CType(Me.TreemapGroupLabelsBarItem1, DevExpress.XtraBars.BarItem).Id = 286
        Me.TreemapGroupLabelsBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupLabelsNoneBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupLabelsArgumentBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupLabelsValueBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupLabelsArgumentAndValueBarItem1)})
        CType(Me.TreemapGroupLabelsBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapGroupLabelsBarItem1"
        CType(Me.TreemapGroupLabelsBarItem1, DevExpress.XtraBars.BarItem).PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'TreemapGroupLabelsNoneBarItem1
        '
        CType(Me.TreemapGroupLabelsNoneBarItem1, DevExpress.XtraBars.BarItem).Id = 287
        CType(Me.TreemapGroupLabelsNoneBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapGroupLabelsNoneBarItem1"
        '
        'TreemapGroupLabelsArgumentBarItem1
        '
        CType(Me.TreemapGroupLabelsArgumentBarItem1, DevExpress.XtraBars.BarItem).Id = 288
        CType(Me.TreemapGroupLabelsArgumentBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapGroupLabelsArgumentBarItem1"
        '
        'TreemapGroupLabelsValueBarItem1
        '
        CType(Me.TreemapGroupLabelsValueBarItem1, DevExpress.XtraBars.BarItem).Id = 289
        CType(Me.TreemapGroupLabelsValueBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapGroupLabelsValueBarItem1"
        '
        'TreemapGroupLabelsArgumentAndValueBarItem1
        '
        CType(Me.TreemapGroupLabelsArgumentAndValueBarItem1, DevExpress.XtraBars.BarItem).Id = 290
        CType(Me.TreemapGroupLabelsArgumentAndValueBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapGroupLabelsArgumentAndValueBarItem1"
        '
        'TreemapGroupTooltipsBarItem1
        '
        CType(Me.TreemapGroupTooltipsBarItem1, DevExpress.XtraBars.BarItem).Id = 291
        Me.TreemapGroupTooltipsBarItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupTooltipsNoneBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupTooltipsArgumentBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupTooltipsValueBarItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.TreemapGroupTooltipsArgumentAndValueBarItem1)})
        CType(Me.TreemapGroupTooltipsBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapGroupTooltipsBarItem1"
        CType(Me.TreemapGroupTooltipsBarItem1, DevExpress.XtraBars.BarItem).PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionInMenu
        '
        'TreemapGroupTooltipsNoneBarItem1
        '
        CType(Me.TreemapGroupTooltipsNoneBarItem1, DevExpress.XtraBars.BarItem).Id = 292
        CType(Me.TreemapGroupTooltipsNoneBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapGroupTooltipsNoneBarItem1"
        '
        'TreemapGroupTooltipsArgumentBarItem1
        '
        CType(Me.TreemapGroupTooltipsArgumentBarItem1, DevExpress.XtraBars.BarItem).Id = 293
        CType(Me.TreemapGroupTooltipsArgumentBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapGroupTooltipsArgumentBarItem1"
        '
        'TreemapGroupTooltipsValueBarItem1
        '
        CType(Me.TreemapGroupTooltipsValueBarItem1, DevExpress.XtraBars.BarItem).Id = 294
        CType(Me.TreemapGroupTooltipsValueBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapGroupTooltipsValueBarItem1"
        '
        'TreemapGroupTooltipsArgumentAndValueBarItem1
        '
        CType(Me.TreemapGroupTooltipsArgumentAndValueBarItem1, DevExpress.XtraBars.BarItem).Id = 295
        CType(Me.TreemapGroupTooltipsArgumentAndValueBarItem1, DevExpress.XtraBars.BarItem).Name = "TreemapGroupTooltipsArgumentAndValueBarItem1"
        '
        'GroupMasterFilterBarItem1
        '
        CType(Me.GroupMasterFilterBarItem1, DevExpress.XtraBars.BarItem).Id = 298
        CType(Me.GroupMasterFilterBarItem1, DevExpress.XtraBars.BarItem).Name = "GroupMasterFilterBarItem1"
        '
        'GroupIgnoreMasterFilterBarItem1
        '
        CType(Me.GroupIgnoreMasterFilterBarItem1, DevExpress.XtraBars.BarItem).Id = 299
        CType(Me.GroupIgnoreMasterFilterBarItem1, DevExpress.XtraBars.BarItem).Name = "GroupIgnoreMasterFilterBarItem1"
        '
        'ShowGroupCaptionBarItem1
        '
        CType(Me.ShowGroupCaptionBarItem1, DevExpress.XtraBars.BarItem).Id = 300
        CType(Me.ShowGroupCaptionBarItem1, DevExpress.XtraBars.BarItem).Name = "ShowGroupCaptionBarItem1"
        '
        'EditGroupNamesBarItem1
        '
        CType(Me.EditGroupNamesBarItem1, DevExpress.XtraBars.BarItem).Id = 301
        CType(Me.EditGroupNamesBarItem1, DevExpress.XtraBars.BarItem).Name = "EditGroupNamesBarItem1"
        '
        'TabPageMasterFilterBarItem1
        '
        CType(Me.TabPageMasterFilterBarItem1, DevExpress.XtraBars.BarItem).Id = 302
        CType(Me.TabPageMasterFilterBarItem1, DevExpress.XtraBars.BarItem).Name = "TabPageMasterFilterBarItem1"
        '
        'TabPageIgnoreMasterFilterBarItem1
        '
        CType(Me.TabPageIgnoreMasterFilterBarItem1, DevExpress.XtraBars.BarItem).Id = 303
        CType(Me.TabPageIgnoreMasterFilterBarItem1, DevExpress.XtraBars.BarItem).Name = "TabPageIgnoreMasterFilterBarItem1"
        '
        'ShowTabPageCaptionBarItem1
        '
        CType(Me.ShowTabPageCaptionBarItem1, DevExpress.XtraBars.BarItem).Id = 304
        CType(Me.ShowTabPageCaptionBarItem1, DevExpress.XtraBars.BarItem).Name = "ShowTabPageCaptionBarItem1"
        '
        'EditTabPageNamesBarItem1
        '
        CType(Me.EditTabPageNamesBarItem1, DevExpress.XtraBars.BarItem).Id = 305
        CType(Me.EditTabPageNamesBarItem1, DevExpress.XtraBars.BarItem).Name = "EditTabPageNamesBarItem1"
        '
        'DisplayItemAsTabPageBarItem1
        '
        CType(Me.DisplayItemAsTabPageBarItem1, DevExpress.XtraBars.BarItem).Id = 306
        CType(Me.DisplayItemAsTabPageBarItem1, DevExpress.XtraBars.BarItem).Name = "DisplayItemAsTabPageBarItem1"
        '
        'ReorderTabsBarItem1
        '
        CType(Me.ReorderTabsBarItem1, DevExpress.XtraBars.BarItem).Id = 307
        CType(Me.ReorderTabsBarItem1, DevExpress.XtraBars.BarItem).Name = "ReorderTabsBarItem1"
        '
        'UndoItem1
        '
        CType(Me.UndoItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.UndoItem1, DevExpress.XtraBars.BarItem).Id = 315
        CType(Me.UndoItem1, DevExpress.XtraBars.BarItem).Name = "UndoItem1"
        '
        'RedoItem1
        '
        CType(Me.RedoItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.RedoItem1, DevExpress.XtraBars.BarItem).Id = 316
        CType(Me.RedoItem1, DevExpress.XtraBars.BarItem).Name = "RedoItem1"
        '
        'FileOpenItem1
        '
        CType(Me.FileOpenItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.FileOpenItem1, DevExpress.XtraBars.BarItem).Id = 317
        CType(Me.FileOpenItem1, DevExpress.XtraBars.BarItem).Name = "FileOpenItem1"
        '
        'PasteItem1
        '
        CType(Me.PasteItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.PasteItem1, DevExpress.XtraBars.BarItem).Id = 318
        CType(Me.PasteItem1, DevExpress.XtraBars.BarItem).Name = "PasteItem1"
        '
        'CutItem1
        '
        CType(Me.CutItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.CutItem1, DevExpress.XtraBars.BarItem).Id = 319
        CType(Me.CutItem1, DevExpress.XtraBars.BarItem).Name = "CutItem1"
        '
        'CopyItem1
        '
        CType(Me.CopyItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.CopyItem1, DevExpress.XtraBars.BarItem).Id = 320
        CType(Me.CopyItem1, DevExpress.XtraBars.BarItem).Name = "CopyItem1"
        '
        'PasteSpecialItem1
        '
        CType(Me.PasteSpecialItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.PasteSpecialItem1, DevExpress.XtraBars.BarItem).Id = 321
        CType(Me.PasteSpecialItem1, DevExpress.XtraBars.BarItem).Name = "PasteSpecialItem1"
        '
        'BarButtonGroup1
        '
        CType(Me.BarButtonGroup1, DevExpress.XtraBars.BarItem).Id = 308
        Me.BarButtonGroup1.ItemLinks.Add(Me.ChangeFontNameItem1)
        Me.BarButtonGroup1.ItemLinks.Add(Me.ChangeFontSizeItem1)
        Me.BarButtonGroup1.ItemLinks.Add(Me.FontSizeIncreaseItem1)
        Me.BarButtonGroup1.ItemLinks.Add(Me.FontSizeDecreaseItem1)
        CType(Me.BarButtonGroup1, DevExpress.XtraBars.BarItem).Name = "BarButtonGroup1"
        CType(Me.BarButtonGroup1, DevExpress.XtraBars.BarItem).Tag = "{97BBE334-159B-44d9-A168-0411957565E8}"
        '
        'ChangeFontNameItem1
        '
        CType(Me.ChangeFontNameItem1, DevExpress.XtraBars.BarEditItem).Edit = Me.RepositoryItemFontEdit1
        CType(Me.ChangeFontNameItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ChangeFontNameItem1, DevExpress.XtraBars.BarItem).Id = 322
        CType(Me.ChangeFontNameItem1, DevExpress.XtraBars.BarItem).Name = "ChangeFontNameItem1"
        '
        'RepositoryItemFontEdit1
        '
        Me.RepositoryItemFontEdit1.AutoHeight = False
        Me.RepositoryItemFontEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemFontEdit1.Name = "RepositoryItemFontEdit1"
        '
        'ChangeFontSizeItem1
        '
        CType(Me.ChangeFontSizeItem1, DevExpress.XtraBars.BarEditItem).Edit = Me.RepositoryItemRichEditFontSizeEdit1
        CType(Me.ChangeFontSizeItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ChangeFontSizeItem1, DevExpress.XtraBars.BarItem).Id = 323
        CType(Me.ChangeFontSizeItem1, DevExpress.XtraBars.BarItem).Name = "ChangeFontSizeItem1"
        '
        'RepositoryItemRichEditFontSizeEdit1
        '
        Me.RepositoryItemRichEditFontSizeEdit1.AutoHeight = False
        Me.RepositoryItemRichEditFontSizeEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemRichEditFontSizeEdit1.Name = "RepositoryItemRichEditFontSizeEdit1"
        '
        'FontSizeIncreaseItem1
        '
        CType(Me.FontSizeIncreaseItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.FontSizeIncreaseItem1, DevExpress.XtraBars.BarItem).Id = 324
        CType(Me.FontSizeIncreaseItem1, DevExpress.XtraBars.BarItem).Name = "FontSizeIncreaseItem1"
        '
        'FontSizeDecreaseItem1
        '
        CType(Me.FontSizeDecreaseItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.FontSizeDecreaseItem1, DevExpress.XtraBars.BarItem).Id = 325
        CType(Me.FontSizeDecreaseItem1, DevExpress.XtraBars.BarItem).Name = "FontSizeDecreaseItem1"
        '
        'BarButtonGroup2
        '
        CType(Me.BarButtonGroup2, DevExpress.XtraBars.BarItem).Id = 309
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontBoldItem1)
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontItalicItem1)
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontUnderlineItem1)
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontDoubleUnderlineItem1)
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontStrikeoutItem1)
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontDoubleStrikeoutItem1)
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontSuperscriptItem1)
        Me.BarButtonGroup2.ItemLinks.Add(Me.ToggleFontSubscriptItem1)
        CType(Me.BarButtonGroup2, DevExpress.XtraBars.BarItem).Name = "BarButtonGroup2"
        CType(Me.BarButtonGroup2, DevExpress.XtraBars.BarItem).Tag = "{433DA7F0-03E2-4650-9DB5-66DD92D16E39}"
        '
        'ToggleFontBoldItem1
        '
        CType(Me.ToggleFontBoldItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleFontBoldItem1, DevExpress.XtraBars.BarItem).Id = 326
        CType(Me.ToggleFontBoldItem1, DevExpress.XtraBars.BarItem).Name = "ToggleFontBoldItem1"
        '
        'ToggleFontItalicItem1
        '
        CType(Me.ToggleFontItalicItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleFontItalicItem1, DevExpress.XtraBars.BarItem).Id = 327
        CType(Me.ToggleFontItalicItem1, DevExpress.XtraBars.BarItem).Name = "ToggleFontItalicItem1"
        '
        'ToggleFontUnderlineItem1
        '
        CType(Me.ToggleFontUnderlineItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleFontUnderlineItem1, DevExpress.XtraBars.BarItem).Id = 328
        CType(Me.ToggleFontUnderlineItem1, DevExpress.XtraBars.BarItem).Name = "ToggleFontUnderlineItem1"
        '
        'ToggleFontDoubleUnderlineItem1
        '
        CType(Me.ToggleFontDoubleUnderlineItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleFontDoubleUnderlineItem1, DevExpress.XtraBars.BarItem).Id = 329
        CType(Me.ToggleFontDoubleUnderlineItem1, DevExpress.XtraBars.BarItem).Name = "ToggleFontDoubleUnderlineItem1"
        '
        'ToggleFontStrikeoutItem1
        '
        CType(Me.ToggleFontStrikeoutItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleFontStrikeoutItem1, DevExpress.XtraBars.BarItem).Id = 330
        CType(Me.ToggleFontStrikeoutItem1, DevExpress.XtraBars.BarItem).Name = "ToggleFontStrikeoutItem1"
        '
        'ToggleFontDoubleStrikeoutItem1
        '
        CType(Me.ToggleFontDoubleStrikeoutItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleFontDoubleStrikeoutItem1, DevExpress.XtraBars.BarItem).Id = 331
        CType(Me.ToggleFontDoubleStrikeoutItem1, DevExpress.XtraBars.BarItem).Name = "ToggleFontDoubleStrikeoutItem1"
        '
        'ToggleFontSuperscriptItem1
        '
        CType(Me.ToggleFontSuperscriptItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleFontSuperscriptItem1, DevExpress.XtraBars.BarItem).Id = 332
        CType(Me.ToggleFontSuperscriptItem1, DevExpress.XtraBars.BarItem).Name = "ToggleFontSuperscriptItem1"
        '
        'ToggleFontSubscriptItem1
        '
        CType(Me.ToggleFontSubscriptItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleFontSubscriptItem1, DevExpress.XtraBars.BarItem).Id = 333
        CType(Me.ToggleFontSubscriptItem1, DevExpress.XtraBars.BarItem).Name = "ToggleFontSubscriptItem1"
        '
        'BarButtonGroup3
        '
        CType(Me.BarButtonGroup3, DevExpress.XtraBars.BarItem).Id = 310
        Me.BarButtonGroup3.ItemLinks.Add(Me.ChangeFontColorItem1)
        Me.BarButtonGroup3.ItemLinks.Add(Me.ChangeFontHighlightColorItem1)
        CType(Me.BarButtonGroup3, DevExpress.XtraBars.BarItem).Name = "BarButtonGroup3"
        CType(Me.BarButtonGroup3, DevExpress.XtraBars.BarItem).Tag = "{DF8C5334-EDE3-47c9-A42C-FE9A9247E180}"
        '
        'ChangeFontColorItem1
        '
        CType(Me.ChangeFontColorItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ChangeFontColorItem1, DevExpress.XtraBars.BarItem).Id = 334
        CType(Me.ChangeFontColorItem1, DevExpress.XtraBars.BarItem).Name = "ChangeFontColorItem1"
        '
        'ChangeFontHighlightColorItem1
        '
        CType(Me.ChangeFontHighlightColorItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ChangeFontHighlightColorItem1, DevExpress.XtraBars.BarItem).Id = 335
        CType(Me.ChangeFontHighlightColorItem1, DevExpress.XtraBars.BarItem).Name = "ChangeFontHighlightColorItem1"
        '
        'ChangeTextCaseItem1
        '
        CType(Me.ChangeTextCaseItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ChangeTextCaseItem1, DevExpress.XtraBars.BarItem).Id = 336
        Me.ChangeTextCaseItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.MakeTextUpperCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.MakeTextLowerCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.CapitalizeEachWordCaseItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTextCaseItem1)})
        CType(Me.ChangeTextCaseItem1, DevExpress.XtraBars.BarItem).Name = "ChangeTextCaseItem1"
        '
        'MakeTextUpperCaseItem1
        '
        CType(Me.MakeTextUpperCaseItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.MakeTextUpperCaseItem1, DevExpress.XtraBars.BarItem).Id = 337
        CType(Me.MakeTextUpperCaseItem1, DevExpress.XtraBars.BarItem).Name = "MakeTextUpperCaseItem1"
        '
        'MakeTextLowerCaseItem1
        '
        CType(Me.MakeTextLowerCaseItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.MakeTextLowerCaseItem1, DevExpress.XtraBars.BarItem).Id = 338
        CType(Me.MakeTextLowerCaseItem1, DevExpress.XtraBars.BarItem).Name = "MakeTextLowerCaseItem1"
        '
        'CapitalizeEachWordCaseItem1
        '
        CType(Me.CapitalizeEachWordCaseItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.CapitalizeEachWordCaseItem1, DevExpress.XtraBars.BarItem).Id = 339
        CType(Me.CapitalizeEachWordCaseItem1, DevExpress.XtraBars.BarItem).Name = "CapitalizeEachWordCaseItem1"
        '
        'ToggleTextCaseItem1
        '
        CType(Me.ToggleTextCaseItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleTextCaseItem1, DevExpress.XtraBars.BarItem).Id = 340
        CType(Me.ToggleTextCaseItem1, DevExpress.XtraBars.BarItem).Name = "ToggleTextCaseItem1"
        '
        'ClearFormattingItem1
        '
        CType(Me.ClearFormattingItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ClearFormattingItem1, DevExpress.XtraBars.BarItem).Id = 341
        CType(Me.ClearFormattingItem1, DevExpress.XtraBars.BarItem).Name = "ClearFormattingItem1"
        '
        'BarButtonGroup4
        '
        CType(Me.BarButtonGroup4, DevExpress.XtraBars.BarItem).Id = 311
        Me.BarButtonGroup4.ItemLinks.Add(Me.ToggleBulletedListItem1)
        Me.BarButtonGroup4.ItemLinks.Add(Me.ToggleNumberingListItem1)
        Me.BarButtonGroup4.ItemLinks.Add(Me.ToggleMultiLevelListItem1)
        Me.BarButtonGroup4.ItemLinks.Add(Me.RtlToggleBulletedListItem1)
        Me.BarButtonGroup4.ItemLinks.Add(Me.RtlToggleNumberingListItem1)
        Me.BarButtonGroup4.ItemLinks.Add(Me.RtlToggleMultiLevelListItem1)
        CType(Me.BarButtonGroup4, DevExpress.XtraBars.BarItem).Name = "BarButtonGroup4"
        CType(Me.BarButtonGroup4, DevExpress.XtraBars.BarItem).Tag = "{0B3A7A43-3079-4ce0-83A8-3789F5F6DC9F}"
        '
        'ToggleBulletedListItem1
        '
        CType(Me.ToggleBulletedListItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleBulletedListItem1, DevExpress.XtraBars.BarItem).Id = 342
        CType(Me.ToggleBulletedListItem1, DevExpress.XtraBars.BarItem).Name = "ToggleBulletedListItem1"
        '
        'ToggleNumberingListItem1
        '
        CType(Me.ToggleNumberingListItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleNumberingListItem1, DevExpress.XtraBars.BarItem).Id = 343
        CType(Me.ToggleNumberingListItem1, DevExpress.XtraBars.BarItem).Name = "ToggleNumberingListItem1"
        '
        'ToggleMultiLevelListItem1
        '
        CType(Me.ToggleMultiLevelListItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleMultiLevelListItem1, DevExpress.XtraBars.BarItem).Id = 344
        CType(Me.ToggleMultiLevelListItem1, DevExpress.XtraBars.BarItem).Name = "ToggleMultiLevelListItem1"
        '
        'RtlToggleBulletedListItem1
        '
        CType(Me.RtlToggleBulletedListItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.RtlToggleBulletedListItem1, DevExpress.XtraBars.BarItem).Id = 347
        CType(Me.RtlToggleBulletedListItem1, DevExpress.XtraBars.BarItem).Name = "RtlToggleBulletedListItem1"
        '
        'RtlToggleNumberingListItem1
        '
        CType(Me.RtlToggleNumberingListItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.RtlToggleNumberingListItem1, DevExpress.XtraBars.BarItem).Id = 348
        CType(Me.RtlToggleNumberingListItem1, DevExpress.XtraBars.BarItem).Name = "RtlToggleNumberingListItem1"
        '
        'RtlToggleMultiLevelListItem1
        '
        CType(Me.RtlToggleMultiLevelListItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.RtlToggleMultiLevelListItem1, DevExpress.XtraBars.BarItem).Id = 349
        CType(Me.RtlToggleMultiLevelListItem1, DevExpress.XtraBars.BarItem).Name = "RtlToggleMultiLevelListItem1"
        '
        'BarButtonGroup5
        '
        CType(Me.BarButtonGroup5, DevExpress.XtraBars.BarItem).Id = 312
        Me.BarButtonGroup5.ItemLinks.Add(Me.DecreaseIndentItem1)
        Me.BarButtonGroup5.ItemLinks.Add(Me.IncreaseIndentItem1)
        Me.BarButtonGroup5.ItemLinks.Add(Me.RtlDecreaseIndentItem1)
        Me.BarButtonGroup5.ItemLinks.Add(Me.RtlIncreaseIndentItem1)
        Me.BarButtonGroup5.ItemLinks.Add(Me.ToggleParagraphLeftToRightItem1)
        Me.BarButtonGroup5.ItemLinks.Add(Me.ToggleParagraphRightToLeftItem1)
        Me.BarButtonGroup5.ItemLinks.Add(Me.ToggleShowWhitespaceItem1)
        CType(Me.BarButtonGroup5, DevExpress.XtraBars.BarItem).Name = "BarButtonGroup5"
        CType(Me.BarButtonGroup5, DevExpress.XtraBars.BarItem).Tag = "{4747D5AB-2BEB-4ea6-9A1D-8E4FB36F1B40}"
        '
        'DecreaseIndentItem1
        '
        CType(Me.DecreaseIndentItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.DecreaseIndentItem1, DevExpress.XtraBars.BarItem).Id = 345
        CType(Me.DecreaseIndentItem1, DevExpress.XtraBars.BarItem).Name = "DecreaseIndentItem1"
        '
        'IncreaseIndentItem1
        '
        CType(Me.IncreaseIndentItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.IncreaseIndentItem1, DevExpress.XtraBars.BarItem).Id = 346
        CType(Me.IncreaseIndentItem1, DevExpress.XtraBars.BarItem).Name = "IncreaseIndentItem1"
        '
        'RtlDecreaseIndentItem1
        '
        CType(Me.RtlDecreaseIndentItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.RtlDecreaseIndentItem1, DevExpress.XtraBars.BarItem).Id = 350
        CType(Me.RtlDecreaseIndentItem1, DevExpress.XtraBars.BarItem).Name = "RtlDecreaseIndentItem1"
        '
        'RtlIncreaseIndentItem1
        '
        CType(Me.RtlIncreaseIndentItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.RtlIncreaseIndentItem1, DevExpress.XtraBars.BarItem).Id = 351
        CType(Me.RtlIncreaseIndentItem1, DevExpress.XtraBars.BarItem).Name = "RtlIncreaseIndentItem1"
        '
        'ToggleParagraphLeftToRightItem1
        '
        CType(Me.ToggleParagraphLeftToRightItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleParagraphLeftToRightItem1, DevExpress.XtraBars.BarItem).Id = 352
        CType(Me.ToggleParagraphLeftToRightItem1, DevExpress.XtraBars.BarItem).Name = "ToggleParagraphLeftToRightItem1"
        '
        'ToggleParagraphRightToLeftItem1
        '
        CType(Me.ToggleParagraphRightToLeftItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleParagraphRightToLeftItem1, DevExpress.XtraBars.BarItem).Id = 353
        CType(Me.ToggleParagraphRightToLeftItem1, DevExpress.XtraBars.BarItem).Name = "ToggleParagraphRightToLeftItem1"
        '
        'ToggleShowWhitespaceItem1
        '
        CType(Me.ToggleShowWhitespaceItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleShowWhitespaceItem1, DevExpress.XtraBars.BarItem).Id = 365
        CType(Me.ToggleShowWhitespaceItem1, DevExpress.XtraBars.BarItem).Name = "ToggleShowWhitespaceItem1"
        '
        'BarButtonGroup6
        '
        CType(Me.BarButtonGroup6, DevExpress.XtraBars.BarItem).Id = 313
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentLeftItem1)
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentCenterItem1)
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentRightItem1)
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentJustifyItem1)
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentArabicJustifyGroupItem1)
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentDistributeItem1)
        Me.BarButtonGroup6.ItemLinks.Add(Me.ToggleParagraphAlignmentThaiDistributeItem1)
        CType(Me.BarButtonGroup6, DevExpress.XtraBars.BarItem).Name = "BarButtonGroup6"
        CType(Me.BarButtonGroup6, DevExpress.XtraBars.BarItem).Tag = "{8E89E775-996E-49a0-AADA-DE338E34732E}"
        '
        'ToggleParagraphAlignmentLeftItem1
        '
        CType(Me.ToggleParagraphAlignmentLeftItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleParagraphAlignmentLeftItem1, DevExpress.XtraBars.BarItem).Id = 354
        CType(Me.ToggleParagraphAlignmentLeftItem1, DevExpress.XtraBars.BarItem).Name = "ToggleParagraphAlignmentLeftItem1"
        '
        'ToggleParagraphAlignmentCenterItem1
        '
        CType(Me.ToggleParagraphAlignmentCenterItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleParagraphAlignmentCenterItem1, DevExpress.XtraBars.BarItem).Id = 355
        CType(Me.ToggleParagraphAlignmentCenterItem1, DevExpress.XtraBars.BarItem).Name = "ToggleParagraphAlignmentCenterItem1"
        '
        'ToggleParagraphAlignmentRightItem1
        '
        CType(Me.ToggleParagraphAlignmentRightItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleParagraphAlignmentRightItem1, DevExpress.XtraBars.BarItem).Id = 356
        CType(Me.ToggleParagraphAlignmentRightItem1, DevExpress.XtraBars.BarItem).Name = "ToggleParagraphAlignmentRightItem1"
        '
        'ToggleParagraphAlignmentJustifyItem1
        '
        CType(Me.ToggleParagraphAlignmentJustifyItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleParagraphAlignmentJustifyItem1, DevExpress.XtraBars.BarItem).Id = 357
        CType(Me.ToggleParagraphAlignmentJustifyItem1, DevExpress.XtraBars.BarItem).Name = "ToggleParagraphAlignmentJustifyItem1"
        '
        'ToggleParagraphAlignmentArabicJustifyGroupItem1
        '
        CType(Me.ToggleParagraphAlignmentArabicJustifyGroupItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleParagraphAlignmentArabicJustifyGroupItem1, DevExpress.XtraBars.BarItem).Id = 358
        Me.ToggleParagraphAlignmentArabicJustifyGroupItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentArabicJustifyItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentJustifyLowItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentJustifyMediumItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleParagraphAlignmentJustifyHighItem1)})
        CType(Me.ToggleParagraphAlignmentArabicJustifyGroupItem1, DevExpress.XtraBars.BarItem).Name = "ToggleParagraphAlignmentArabicJustifyGroupItem1"
        '
        'ToggleParagraphAlignmentArabicJustifyItem1
        '
        CType(Me.ToggleParagraphAlignmentArabicJustifyItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleParagraphAlignmentArabicJustifyItem1, DevExpress.XtraBars.BarItem).Id = 359
        CType(Me.ToggleParagraphAlignmentArabicJustifyItem1, DevExpress.XtraBars.BarItem).Name = "ToggleParagraphAlignmentArabicJustifyItem1"
        '
        'ToggleParagraphAlignmentJustifyLowItem1
        '
        CType(Me.ToggleParagraphAlignmentJustifyLowItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleParagraphAlignmentJustifyLowItem1, DevExpress.XtraBars.BarItem).Id = 360
        CType(Me.ToggleParagraphAlignmentJustifyLowItem1, DevExpress.XtraBars.BarItem).Name = "ToggleParagraphAlignmentJustifyLowItem1"
        '
        'ToggleParagraphAlignmentJustifyMediumItem1
        '
        CType(Me.ToggleParagraphAlignmentJustifyMediumItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleParagraphAlignmentJustifyMediumItem1, DevExpress.XtraBars.BarItem).Id = 361
        CType(Me.ToggleParagraphAlignmentJustifyMediumItem1, DevExpress.XtraBars.BarItem).Name = "ToggleParagraphAlignmentJustifyMediumItem1"
        '
        'ToggleParagraphAlignmentJustifyHighItem1
        '
        CType(Me.ToggleParagraphAlignmentJustifyHighItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleParagraphAlignmentJustifyHighItem1, DevExpress.XtraBars.BarItem).Id = 362
        CType(Me.ToggleParagraphAlignmentJustifyHighItem1, DevExpress.XtraBars.BarItem).Name = "ToggleParagraphAlignmentJustifyHighItem1"
        '
        'ToggleParagraphAlignmentDistributeItem1
        '
        CType(Me.ToggleParagraphAlignmentDistributeItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleParagraphAlignmentDistributeItem1, DevExpress.XtraBars.BarItem).Id = 363
        CType(Me.ToggleParagraphAlignmentDistributeItem1, DevExpress.XtraBars.BarItem).Name = "ToggleParagraphAlignmentDistributeItem1"
        '
        'ToggleParagraphAlignmentThaiDistributeItem1
        '
        CType(Me.ToggleParagraphAlignmentThaiDistributeItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleParagraphAlignmentThaiDistributeItem1, DevExpress.XtraBars.BarItem).Id = 364
        CType(Me.ToggleParagraphAlignmentThaiDistributeItem1, DevExpress.XtraBars.BarItem).Name = "ToggleParagraphAlignmentThaiDistributeItem1"
        '
        'BarButtonGroup7
        '
        CType(Me.BarButtonGroup7, DevExpress.XtraBars.BarItem).Id = 314
        Me.BarButtonGroup7.ItemLinks.Add(Me.ChangeParagraphLineSpacingItem1)
        Me.BarButtonGroup7.ItemLinks.Add(Me.ChangeParagraphBackColorItem1)
        CType(Me.BarButtonGroup7, DevExpress.XtraBars.BarItem).Name = "BarButtonGroup7"
        CType(Me.BarButtonGroup7, DevExpress.XtraBars.BarItem).Tag = "{9A8DEAD8-3890-4857-A395-EC625FD02217}"
        '
        'ChangeParagraphLineSpacingItem1
        '
        CType(Me.ChangeParagraphLineSpacingItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ChangeParagraphLineSpacingItem1, DevExpress.XtraBars.BarItem).Id = 366
        Me.ChangeParagraphLineSpacingItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SetSingleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetSesquialteralParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SetDoubleParagraphSpacingItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ShowLineSpacingFormItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingBeforeParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.AddSpacingAfterParagraphItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.RemoveSpacingAfterParagraphItem1)})
        CType(Me.ChangeParagraphLineSpacingItem1, DevExpress.XtraBars.BarItem).Name = "ChangeParagraphLineSpacingItem1"
        '
        'SetSingleParagraphSpacingItem1
        '
        CType(Me.SetSingleParagraphSpacingItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.SetSingleParagraphSpacingItem1, DevExpress.XtraBars.BarItem).Id = 367
        CType(Me.SetSingleParagraphSpacingItem1, DevExpress.XtraBars.BarItem).Name = "SetSingleParagraphSpacingItem1"
        '
        'SetSesquialteralParagraphSpacingItem1
        '
        CType(Me.SetSesquialteralParagraphSpacingItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.SetSesquialteralParagraphSpacingItem1, DevExpress.XtraBars.BarItem).Id = 368
        CType(Me.SetSesquialteralParagraphSpacingItem1, DevExpress.XtraBars.BarItem).Name = "SetSesquialteralParagraphSpacingItem1"
        '
        'SetDoubleParagraphSpacingItem1
        '
        CType(Me.SetDoubleParagraphSpacingItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.SetDoubleParagraphSpacingItem1, DevExpress.XtraBars.BarItem).Id = 369
        CType(Me.SetDoubleParagraphSpacingItem1, DevExpress.XtraBars.BarItem).Name = "SetDoubleParagraphSpacingItem1"
        '
        'ShowLineSpacingFormItem1
        '
        CType(Me.ShowLineSpacingFormItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ShowLineSpacingFormItem1, DevExpress.XtraBars.BarItem).Id = 370
        CType(Me.ShowLineSpacingFormItem1, DevExpress.XtraBars.BarItem).Name = "ShowLineSpacingFormItem1"
        '
        'AddSpacingBeforeParagraphItem1
        '
        CType(Me.AddSpacingBeforeParagraphItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.AddSpacingBeforeParagraphItem1, DevExpress.XtraBars.BarItem).Id = 371
        CType(Me.AddSpacingBeforeParagraphItem1, DevExpress.XtraBars.BarItem).Name = "AddSpacingBeforeParagraphItem1"
        '
        'RemoveSpacingBeforeParagraphItem1
        '
        CType(Me.RemoveSpacingBeforeParagraphItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.RemoveSpacingBeforeParagraphItem1, DevExpress.XtraBars.BarItem).Id = 372
        CType(Me.RemoveSpacingBeforeParagraphItem1, DevExpress.XtraBars.BarItem).Name = "RemoveSpacingBeforeParagraphItem1"
        '
        'AddSpacingAfterParagraphItem1
        '
        CType(Me.AddSpacingAfterParagraphItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.AddSpacingAfterParagraphItem1, DevExpress.XtraBars.BarItem).Id = 373
        CType(Me.AddSpacingAfterParagraphItem1, DevExpress.XtraBars.BarItem).Name = "AddSpacingAfterParagraphItem1"
        '
        'RemoveSpacingAfterParagraphItem1
        '
        CType(Me.RemoveSpacingAfterParagraphItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.RemoveSpacingAfterParagraphItem1, DevExpress.XtraBars.BarItem).Id = 374
        CType(Me.RemoveSpacingAfterParagraphItem1, DevExpress.XtraBars.BarItem).Name = "RemoveSpacingAfterParagraphItem1"
        '
        'ChangeParagraphBackColorItem1
        '
        CType(Me.ChangeParagraphBackColorItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ChangeParagraphBackColorItem1, DevExpress.XtraBars.BarItem).Id = 375
        CType(Me.ChangeParagraphBackColorItem1, DevExpress.XtraBars.BarItem).Name = "ChangeParagraphBackColorItem1"
        '
        'GalleryChangeStyleItem1
        '
        CType(Me.GalleryChangeStyleItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.GalleryChangeStyleItem1, DevExpress.XtraBars.RibbonGalleryBarItem).Gallery.ColumnCount = 10
        CType(Me.GalleryChangeStyleItem1, DevExpress.XtraBars.RibbonGalleryBarItem).Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {galleryItemGroup2})
        CType(Me.GalleryChangeStyleItem1, DevExpress.XtraBars.RibbonGalleryBarItem).Gallery.ImageSize = New System.Drawing.Size(65, 46)
        CType(Me.GalleryChangeStyleItem1, DevExpress.XtraBars.BarItem).Id = 376
        CType(Me.GalleryChangeStyleItem1, DevExpress.XtraBars.BarItem).Name = "GalleryChangeStyleItem1"
        '
        'FindItem1
        '
        CType(Me.FindItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.FindItem1, DevExpress.XtraBars.BarItem).Id = 377
        CType(Me.FindItem1, DevExpress.XtraBars.BarItem).Name = "FindItem1"
        '
        'ReplaceItem1
        '
        CType(Me.ReplaceItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ReplaceItem1, DevExpress.XtraBars.BarItem).Id = 378
        CType(Me.ReplaceItem1, DevExpress.XtraBars.BarItem).Name = "ReplaceItem1"
        '
        'InsertTableItem1
        '
        CType(Me.InsertTableItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.InsertTableItem1, DevExpress.XtraBars.BarItem).Id = 379
        CType(Me.InsertTableItem1, DevExpress.XtraBars.BarItem).Name = "InsertTableItem1"
        '
        'InsertFloatingPictureItem1
        '
        CType(Me.InsertFloatingPictureItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.InsertFloatingPictureItem1, DevExpress.XtraBars.BarItem).Id = 380
        CType(Me.InsertFloatingPictureItem1, DevExpress.XtraBars.BarItem).Name = "InsertFloatingPictureItem1"
        '
        'InsertBookmarkItem1
        '
        CType(Me.InsertBookmarkItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.InsertBookmarkItem1, DevExpress.XtraBars.BarItem).Id = 381
        CType(Me.InsertBookmarkItem1, DevExpress.XtraBars.BarItem).Name = "InsertBookmarkItem1"
        '
        'InsertHyperlinkItem1
        '
        CType(Me.InsertHyperlinkItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.InsertHyperlinkItem1, DevExpress.XtraBars.BarItem).Id = 382
        CType(Me.InsertHyperlinkItem1, DevExpress.XtraBars.BarItem).Name = "InsertHyperlinkItem1"
        '
        'InsertSymbolItem1
        '
        CType(Me.InsertSymbolItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.InsertSymbolItem1, DevExpress.XtraBars.BarItem).Id = 383
        CType(Me.InsertSymbolItem1, DevExpress.XtraBars.BarItem).Name = "InsertSymbolItem1"
        '
        'ChangePageColorItem1
        '
        CType(Me.ChangePageColorItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ChangePageColorItem1, DevExpress.XtraBars.BarItem).Id = 384
        CType(Me.ChangePageColorItem1, DevExpress.XtraBars.BarItem).Name = "ChangePageColorItem1"
        '
        'WatermarkItem1
        '
        CType(Me.WatermarkItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.WatermarkItem1, DevExpress.XtraBars.BarItem).Id = 385
        CType(Me.WatermarkItem1, DevExpress.XtraBars.BarItem).Name = "WatermarkItem1"
        '
        'DeleteWatermarkItem1
        '
        CType(Me.DeleteWatermarkItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.DeleteWatermarkItem1, DevExpress.XtraBars.BarItem).Id = 386
        CType(Me.DeleteWatermarkItem1, DevExpress.XtraBars.BarItem).Name = "DeleteWatermarkItem1"
        '
        'ToggleFirstRowItem1
        '
        CType(Me.ToggleFirstRowItem1, DevExpress.XtraBars.BarCheckItem).CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        CType(Me.ToggleFirstRowItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleFirstRowItem1, DevExpress.XtraBars.BarItem).Id = 387
        CType(Me.ToggleFirstRowItem1, DevExpress.XtraBars.BarItem).Name = "ToggleFirstRowItem1"
        '
        'ToggleLastRowItem1
        '
        CType(Me.ToggleLastRowItem1, DevExpress.XtraBars.BarCheckItem).CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        CType(Me.ToggleLastRowItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleLastRowItem1, DevExpress.XtraBars.BarItem).Id = 388
        CType(Me.ToggleLastRowItem1, DevExpress.XtraBars.BarItem).Name = "ToggleLastRowItem1"
        '
        'ToggleBandedRowsItem1
        '
        CType(Me.ToggleBandedRowsItem1, DevExpress.XtraBars.BarCheckItem).CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        CType(Me.ToggleBandedRowsItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleBandedRowsItem1, DevExpress.XtraBars.BarItem).Id = 389
        CType(Me.ToggleBandedRowsItem1, DevExpress.XtraBars.BarItem).Name = "ToggleBandedRowsItem1"
        '
        'ToggleFirstColumnItem1
        '
        CType(Me.ToggleFirstColumnItem1, DevExpress.XtraBars.BarCheckItem).CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        CType(Me.ToggleFirstColumnItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleFirstColumnItem1, DevExpress.XtraBars.BarItem).Id = 390
        CType(Me.ToggleFirstColumnItem1, DevExpress.XtraBars.BarItem).Name = "ToggleFirstColumnItem1"
        '
        'ToggleLastColumnItem1
        '
        CType(Me.ToggleLastColumnItem1, DevExpress.XtraBars.BarCheckItem).CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        CType(Me.ToggleLastColumnItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleLastColumnItem1, DevExpress.XtraBars.BarItem).Id = 391
        CType(Me.ToggleLastColumnItem1, DevExpress.XtraBars.BarItem).Name = "ToggleLastColumnItem1"
        '
        'ToggleBandedColumnsItem1
        '
        CType(Me.ToggleBandedColumnsItem1, DevExpress.XtraBars.BarCheckItem).CheckBoxVisibility = DevExpress.XtraBars.CheckBoxVisibility.BeforeText
        CType(Me.ToggleBandedColumnsItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleBandedColumnsItem1, DevExpress.XtraBars.BarItem).Id = 392
        CType(Me.ToggleBandedColumnsItem1, DevExpress.XtraBars.BarItem).Name = "ToggleBandedColumnsItem1"
        '
        'GalleryChangeTableStyleItem1
        '
        CType(Me.GalleryChangeTableStyleItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.GalleryChangeTableStyleItem1, DevExpress.XtraBars.RibbonGalleryBarItem).Gallery.ColumnCount = 3
        CType(Me.GalleryChangeTableStyleItem1, DevExpress.XtraBars.RibbonGalleryBarItem).Gallery.Groups.AddRange(New DevExpress.XtraBars.Ribbon.GalleryItemGroup() {galleryItemGroup3})
        CType(Me.GalleryChangeTableStyleItem1, DevExpress.XtraBars.RibbonGalleryBarItem).Gallery.ImageSize = New System.Drawing.Size(65, 46)
        CType(Me.GalleryChangeTableStyleItem1, DevExpress.XtraBars.BarItem).Id = 393
        CType(Me.GalleryChangeTableStyleItem1, DevExpress.XtraBars.BarItem).Name = "GalleryChangeTableStyleItem1"
        '
        'ChangeTableBorderLineStyleItem1
        '
        CType(Me.ChangeTableBorderLineStyleItem1, DevExpress.XtraBars.BarEditItem).Edit = Me.RepositoryItemBorderLineStyle1
        CType(Me.ChangeTableBorderLineStyleItem1, DevExpress.XtraBars.BarEditItem).EditWidth = 130
        CType(Me.ChangeTableBorderLineStyleItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ChangeTableBorderLineStyleItem1, DevExpress.XtraBars.BarItem).Id = 394
        CType(Me.ChangeTableBorderLineStyleItem1, DevExpress.XtraBars.BarItem).Name = "ChangeTableBorderLineStyleItem1"
        '
        'RepositoryItemBorderLineStyle1
        '
        Me.RepositoryItemBorderLineStyle1.AutoHeight = False
        Me.RepositoryItemBorderLineStyle1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemBorderLineStyle1.Name = "RepositoryItemBorderLineStyle1"
        '
        'ChangeTableBorderLineWeightItem1
        '
        CType(Me.ChangeTableBorderLineWeightItem1, DevExpress.XtraBars.BarEditItem).Edit = Me.RepositoryItemBorderLineWeight1
        CType(Me.ChangeTableBorderLineWeightItem1, DevExpress.XtraBars.BarEditItem).EditWidth = 130
        CType(Me.ChangeTableBorderLineWeightItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ChangeTableBorderLineWeightItem1, DevExpress.XtraBars.BarItem).Id = 395
        CType(Me.ChangeTableBorderLineWeightItem1, DevExpress.XtraBars.BarItem).Name = "ChangeTableBorderLineWeightItem1"
        '
        'RepositoryItemBorderLineWeight1
        '
        Me.RepositoryItemBorderLineWeight1.AutoHeight = False
        Me.RepositoryItemBorderLineWeight1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemBorderLineWeight1.Name = "RepositoryItemBorderLineWeight1"
        '
        'ChangeTableBorderColorItem1
        '
        CType(Me.ChangeTableBorderColorItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ChangeTableBorderColorItem1, DevExpress.XtraBars.BarItem).Id = 396
        CType(Me.ChangeTableBorderColorItem1, DevExpress.XtraBars.BarItem).Name = "ChangeTableBorderColorItem1"
        '
        'ChangeTableBordersItem1
        '
        CType(Me.ChangeTableBordersItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ChangeTableBordersItem1, DevExpress.XtraBars.BarItem).Id = 397
        Me.ChangeTableBordersItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsBottomBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsTopBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsLeftBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsRightBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ResetTableCellsAllBordersItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsAllBordersItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsOutsideBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideHorizontalBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleTableCellsInsideVerticalBorderItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.ToggleShowTableGridLinesItem1)})
        CType(Me.ChangeTableBordersItem1, DevExpress.XtraBars.BarItem).Name = "ChangeTableBordersItem1"
        '
        'ToggleTableCellsBottomBorderItem1
        '
        CType(Me.ToggleTableCellsBottomBorderItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleTableCellsBottomBorderItem1, DevExpress.XtraBars.BarItem).Id = 398
        CType(Me.ToggleTableCellsBottomBorderItem1, DevExpress.XtraBars.BarItem).Name = "ToggleTableCellsBottomBorderItem1"
        '
        'ToggleTableCellsTopBorderItem1
        '
        CType(Me.ToggleTableCellsTopBorderItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleTableCellsTopBorderItem1, DevExpress.XtraBars.BarItem).Id = 399
        CType(Me.ToggleTableCellsTopBorderItem1, DevExpress.XtraBars.BarItem).Name = "ToggleTableCellsTopBorderItem1"
        '
        'ToggleTableCellsLeftBorderItem1
        '
        CType(Me.ToggleTableCellsLeftBorderItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleTableCellsLeftBorderItem1, DevExpress.XtraBars.BarItem).Id = 400
        CType(Me.ToggleTableCellsLeftBorderItem1, DevExpress.XtraBars.BarItem).Name = "ToggleTableCellsLeftBorderItem1"
        '
        'ToggleTableCellsRightBorderItem1
        '
        CType(Me.ToggleTableCellsRightBorderItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleTableCellsRightBorderItem1, DevExpress.XtraBars.BarItem).Id = 401
        CType(Me.ToggleTableCellsRightBorderItem1, DevExpress.XtraBars.BarItem).Name = "ToggleTableCellsRightBorderItem1"
        '
        'ResetTableCellsAllBordersItem1
        '
        CType(Me.ResetTableCellsAllBordersItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ResetTableCellsAllBordersItem1, DevExpress.XtraBars.BarItem).Id = 402
        CType(Me.ResetTableCellsAllBordersItem1, DevExpress.XtraBars.BarItem).Name = "ResetTableCellsAllBordersItem1"
        '
        'ToggleTableCellsAllBordersItem1
        '
        CType(Me.ToggleTableCellsAllBordersItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleTableCellsAllBordersItem1, DevExpress.XtraBars.BarItem).Id = 403
        CType(Me.ToggleTableCellsAllBordersItem1, DevExpress.XtraBars.BarItem).Name = "ToggleTableCellsAllBordersItem1"
        '
        'ToggleTableCellsOutsideBorderItem1
        '
        CType(Me.ToggleTableCellsOutsideBorderItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleTableCellsOutsideBorderItem1, DevExpress.XtraBars.BarItem).Id = 404
        CType(Me.ToggleTableCellsOutsideBorderItem1, DevExpress.XtraBars.BarItem).Name = "ToggleTableCellsOutsideBorderItem1"
        '
        'ToggleTableCellsInsideBorderItem1
        '
        CType(Me.ToggleTableCellsInsideBorderItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleTableCellsInsideBorderItem1, DevExpress.XtraBars.BarItem).Id = 405
        CType(Me.ToggleTableCellsInsideBorderItem1, DevExpress.XtraBars.BarItem).Name = "ToggleTableCellsInsideBorderItem1"
        '
        'ToggleTableCellsInsideHorizontalBorderItem1
        '
        CType(Me.ToggleTableCellsInsideHorizontalBorderItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleTableCellsInsideHorizontalBorderItem1, DevExpress.XtraBars.BarItem).Id = 406
        CType(Me.ToggleTableCellsInsideHorizontalBorderItem1, DevExpress.XtraBars.BarItem).Name = "ToggleTableCellsInsideHorizontalBorderItem1"
        '
        'ToggleTableCellsInsideVerticalBorderItem1
        '
        CType(Me.ToggleTableCellsInsideVerticalBorderItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleTableCellsInsideVerticalBorderItem1, DevExpress.XtraBars.BarItem).Id = 407
        CType(Me.ToggleTableCellsInsideVerticalBorderItem1, DevExpress.XtraBars.BarItem).Name = "ToggleTableCellsInsideVerticalBorderItem1"
        '
        'ToggleShowTableGridLinesItem1
        '
        CType(Me.ToggleShowTableGridLinesItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ToggleShowTableGridLinesItem1, DevExpress.XtraBars.BarItem).Id = 408
        CType(Me.ToggleShowTableGridLinesItem1, DevExpress.XtraBars.BarItem).Name = "ToggleShowTableGridLinesItem1"
        '
        'ChangeTableCellsShadingItem1
        '
        CType(Me.ChangeTableCellsShadingItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ChangeTableCellsShadingItem1, DevExpress.XtraBars.BarItem).Id = 409
        CType(Me.ChangeTableCellsShadingItem1, DevExpress.XtraBars.BarItem).Name = "ChangeTableCellsShadingItem1"
        '
        'SelectTableElementsItem1
        '
        CType(Me.SelectTableElementsItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.SelectTableElementsItem1, DevExpress.XtraBars.BarItem).Id = 410
        Me.SelectTableElementsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableCellItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableColumnItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableRowItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.SelectTableItem1)})
        CType(Me.SelectTableElementsItem1, DevExpress.XtraBars.BarItem).Name = "SelectTableElementsItem1"
        '
        'SelectTableCellItem1
        '
        CType(Me.SelectTableCellItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.SelectTableCellItem1, DevExpress.XtraBars.BarItem).Id = 411
        CType(Me.SelectTableCellItem1, DevExpress.XtraBars.BarItem).Name = "SelectTableCellItem1"
        '
        'SelectTableColumnItem1
        '
        CType(Me.SelectTableColumnItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.SelectTableColumnItem1, DevExpress.XtraBars.BarItem).Id = 412
        CType(Me.SelectTableColumnItem1, DevExpress.XtraBars.BarItem).Name = "SelectTableColumnItem1"
        '
        'SelectTableRowItem1
        '
        CType(Me.SelectTableRowItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.SelectTableRowItem1, DevExpress.XtraBars.BarItem).Id = 413
        CType(Me.SelectTableRowItem1, DevExpress.XtraBars.BarItem).Name = "SelectTableRowItem1"
        '
        'SelectTableItem1
        '
        CType(Me.SelectTableItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.SelectTableItem1, DevExpress.XtraBars.BarItem).Id = 414
        CType(Me.SelectTableItem1, DevExpress.XtraBars.BarItem).Name = "SelectTableItem1"
        '
        'ShowTablePropertiesFormItem1
        '
        CType(Me.ShowTablePropertiesFormItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ShowTablePropertiesFormItem1, DevExpress.XtraBars.BarItem).Id = 415
        CType(Me.ShowTablePropertiesFormItem1, DevExpress.XtraBars.BarItem).Name = "ShowTablePropertiesFormItem1"
        '
        'DeleteTableElementsItem1
        '
        CType(Me.DeleteTableElementsItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.DeleteTableElementsItem1, DevExpress.XtraBars.BarItem).Id = 416
        Me.DeleteTableElementsItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.ShowDeleteTableCellsFormItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteTableColumnsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteTableRowsItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.DeleteTableItem1)})
        CType(Me.DeleteTableElementsItem1, DevExpress.XtraBars.BarItem).Name = "DeleteTableElementsItem1"
        '
        'ShowDeleteTableCellsFormItem1
        '
        CType(Me.ShowDeleteTableCellsFormItem1, DevExpress.XtraBars.BarItem).Enabled = False
        CType(Me.ShowDeleteTableCellsFormItem1, DevExpress.XtraBars.BarItem).Id = 417
    End Sub

End Class
